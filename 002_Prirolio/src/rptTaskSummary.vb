''' <summary>
''' Tasks (vwtasksummary rows handed as DataSource) grouped by status; also the body of the task
''' notification e-mail (rptTaskEmailSummary).
''' </summary>
Public Class rptTaskSummary

End Class

''' <summary>
''' The task summary as sent by e-mail: the same report.
''' </summary>
Public Class rptTaskEmailSummary
    Inherits rptTaskSummary
End Class
