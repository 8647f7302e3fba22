''' <summary>
''' Declares an empty form class with no members or event handlers here.
''' </summary>
Public Class frmView

End Class
