Imports System.Text

''' <summary>
''' Builds a map search address from the four text boxes and loads it in the embedded browser when
''' the button is clicked. Filled fields are appended in street, city, state, zip order, and empty
''' ones are skipped.
''' </summary>
Public Class Form6
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim street As String = Me.TextBox_street.Text
        Dim city As String = Me.TextBox_city.Text
        Dim state As String = Me.TextBox_state.Text
        Dim zip As String = Me.TextBox_zip.Text
        Try
            Dim mapUrl As New StringBuilder
            mapUrl.Append("http://maps.google.com/maps?q=")
            If Me.TextBox_street.Text <> String.Empty Then
                ' Each part is URL-encoded and ends with ",+", so street "1 Main St" and city "Austin"
                ' give q=1+Main+St,+Austin,+ with a trailing separator.
                mapUrl.Append(Net.WebUtility.UrlEncode(street) & ",+")
            End If
            If Me.TextBox_city.Text <> String.Empty Then
                mapUrl.Append(Net.WebUtility.UrlEncode(city) & ",+")
            End If
            If Me.TextBox_state.Text <> String.Empty Then
                mapUrl.Append(Net.WebUtility.UrlEncode(state) & ",+")
            End If
            If Me.TextBox_zip.Text <> String.Empty Then
                mapUrl.Append(Net.WebUtility.UrlEncode(zip) & ",+")
            End If
            Me.WebBrowser1.Navigate(mapUrl.ToString())
        Catch ex As Exception
            ' Any exception from building or navigating shows only this message.
            MessageBox.Show("Unable to recieve Date")

        End Try
    End Sub

End Class
