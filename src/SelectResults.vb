''' <summary>
''' The secondary results display that Form1 names; no menu item opens it.
''' </summary>
Public Class SelectResults
    Inherits System.Windows.Forms.Form
End Class
