''' <summary>
''' Project header: number, name, owner and location of the project in the hidden Project
''' parameter. PrjHdrReport sets the connection and the parameter; prjNumber does both.
''' </summary>
Public Class rptPrjHdr
    Public Property prjNumber As Integer
        Get
            Return CInt(Project.Value)
        End Get
        Set(value As Integer)
            rptDataSource.ConnectionParameters = connParReports
            Project.Value = value
        End Set
    End Property
End Class
