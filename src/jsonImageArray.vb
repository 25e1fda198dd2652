''' <summary>
''' The Benzing Live reply: the number of winspeed files and the files themselves.
''' </summary>
Public Class jsonImageArray
    Public Property files_count As Integer
    Public Property files As List(Of jsonImage)
End Class

Public Class jsonImage
    Public Property content As String
End Class
