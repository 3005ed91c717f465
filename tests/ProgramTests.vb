Imports System.Threading
Imports Xunit

Public Class ProgramTests

    ' Runs the program's own Sub Main with the command line given, on a thread of its own, and
    ' closes the window it opened once that window is shown and the program is idle.
    Private Shared Function Start(ParamArray args As String()) As Form
        ' Idle fires over and over, so opened stays Nothing until the first visible form is seen,
        ' and the check on Nothing means it is closed only once.
        Dim opened As Form = Nothing
        Dim onIdle As EventHandler = Sub()
                                         If opened Is Nothing AndAlso Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).Visible Then
                                             opened = Application.OpenForms(0)
                                             opened.Close()
                                         End If
                                     End Sub
        ' Sub Main blocks in its message loop until the window closes, so it runs on its own
        ' thread, and Idle is raised per thread, so the handler is added there.
        Dim program As New Thread(Sub()
                                      AddHandler Application.Idle, onIdle
                                      GetType(SPLBox_V2.Form6).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
                                      RemoveHandler Application.Idle, onIdle
                                  End Sub)
        ' WinForms and the WebBrowser control need a single-threaded apartment.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        ' Fails the test instead of hanging when no window appears within thirty seconds.
        Assert.True(program.Join(30000), "the program's window was not shown and closed")
        Return opened
    End Function

    <Fact>
    Public Sub ProgramOpensLocationTrackerOrForm7()
        ' With no argument the program opens Form6; with "Form7" it opens Form7.
        Dim tracker As SPLBox_V2.Form6 = Start()
        Dim form7 As Form = Start("Form7")
        Assert.Equal("Location Tracker", tracker.Text)
        Assert.Equal(New Size(16, 16), tracker.BackgroundImage.Size)
        Assert.Equal(New Size(16, 16), tracker.SplitContainer1.Panel1.BackgroundImage.Size)
        Assert.NotSame(form7.Icon, tracker.Icon)
        Assert.IsType(Of SPLBox_V2.Form7)(form7)
        Assert.Equal("Form7", form7.Text)
    End Sub

    <Fact>
    Public Sub FindItLoadsTheFilledFieldsInOrder()
        ' The form is shown on the test thread, so each PerformClick navigates at once and Url is
        ' set before the Assert.
        Using tracker As New SPLBox_V2.Form6
            tracker.Show()
            tracker.TextBox_street.Text = "1 Main St"
            tracker.TextBox_city.Text = "Austin"
            tracker.Button1.PerformClick()
            ' The expected query puts each filled field followed by ",+", turns spaces into "+"
            ' and skips empty fields, so "1 Main St" becomes "1+Main+St,+".
            Assert.Equal("http://maps.google.com/maps?q=1+Main+St,+Austin,+", tracker.WebBrowser1.Url.OriginalString)

            tracker.TextBox_street.Text = ""
            tracker.TextBox_city.Text = ""
            tracker.TextBox_state.Text = "TX"
            tracker.TextBox_zip.Text = "78701"
            tracker.Button1.PerformClick()
            Assert.Equal("http://maps.google.com/maps?q=TX,+78701,+", tracker.WebBrowser1.Url.OriginalString)

            tracker.TextBox_street.Text = "12 Oak St #4"
            tracker.TextBox_city.Text = "Ben & Jerry Town"
            tracker.Button1.PerformClick()
            ' "#" and "&" are expected escaped as %23 and %26 so they stay inside the query.
            Assert.Equal("http://maps.google.com/maps?q=12+Oak+St+%234,+Ben+%26+Jerry+Town,+TX,+78701,+", tracker.WebBrowser1.Url.OriginalString)
        End Using
    End Sub
End Class
