''' <summary>
''' Form class with no members of its own in this file.
''' </summary>
Public Class frmUserControl



End Class
