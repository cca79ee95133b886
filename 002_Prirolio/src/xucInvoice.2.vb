Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports MySqlConnector

Partial Public Class xucInvoice
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public prjNu As Integer = 0 'Project number
    Dim ds_Invoice As New DataSet
    Dim TA_prjma As New MySqlDataAdapter
    Dim DT_prjma As New DataTable

    ''' <summary>
    ''' Each DataTable is paired with the MySqlDataAdapter on the next line. Both are created per
    ''' control instance, so two invoice controls never share rows or adapters.
    ''' </summary>
    Dim dtInv As New DataTable
    Dim taInv As New MySqlDataAdapter

    Dim dt_CmoPayBilling As New DataTable
    Dim ta_CmoPayBilling As New MySqlDataAdapter

    Dim dt_ariitems As New DataTable
    Dim ta_ariitems As New MySqlDataAdapter

    Dim dt_PayItemBillingHistory As New DataTable
    Dim ta_PayItemBillingHistory As New MySqlDataAdapter

    Dim rilPrjPhase As New RepositoryItemGridLookUpEdit()
    Dim rilPrjWorkOrders As New RepositoryItemGridLookUpEdit()


    Public valid As Boolean = True 'A/R Report has the data to create an invoice
    ''' <summary>
    ''' Decimal rather than Double keeps currency sums exact, e.g. 0.1 + 0.2 stays 0.3 instead of
    ''' 0.30000000000000004.
    ''' </summary>
    Dim billedTotal As Decimal = 0 'Used to store current total billing from History Grid.
    Dim billedStoredMaterials As Decimal = 0 'Used to store current total Stored Material Billing from History Grid.
    Dim billedTotalRetention As Decimal = 0 'Used to store current total Retention Billing from History Grid.

    Private sqlPrjSelect As String = "Select * FROM prjma WHERE PrjMaId=" & prjNu

    Private gluCompanyContacts As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit

    ''' <summary>
    ''' Field initializers run before this body, so the tables, adapters and lookup editors already
    ''' exist when InitializeComponent creates the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
