''' <summary>
''' An empty window whose designer partial sets only its size and title.
''' </summary>
Public Class Form7

End Class
