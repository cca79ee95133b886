''' <summary>
''' Shows the report handed in dvwReport.DocumentSource (a tab of the main window or a window).
''' </summary>
Public Class frmRptViewer

End Class
