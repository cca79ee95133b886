' A user control that lists rows from seiexceptions with a chosen status, shows them in a grid
' with a status lookup, and saves grid edits and deletions back to the database. The constructor
' builds a select command around one shared status parameter, adding a company filter for "Local",
' then refills the table and wires the grid events. Refresh repeats the same fill. Moving the
' focused row copies that row's detail text into the memo editor.
Imports DevExpress.XtraEditors.Repository
Imports MySqlConnector
Imports CaltaBex

Public Class xucExceptions
    Dim ds_exceptions As New DataSet
    Dim dt_exceptions As New DataTable
    Dim ta_exceptions As New MySqlDataAdapter
    ''' <summary>
    ''' This one parameter object is bound into the select command, so FillExceptions can change its
    ''' Value and refill without building a new command.
    ''' </summary>
    Dim parExcStatusId As New MySqlParameter
    Dim dt_exceptionsStatus As New DataTable
    Dim ta_exceptionsStatus As New MySqlDataAdapter


    Public Sub New(PrirolioSystem As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        With parExcStatusId
            .Direction = ParameterDirection.Input
            .ParameterName = "@StatusId"
            .MySqlDbType = MySqlDbType.VarChar
            .Value = curStatusId
        End With

        Using strPrirolioCon As New MySqlConnection(csPrirolioSystem)
            strPrirolioCon.Open()

            ' Any other value of PrirolioSystem builds no select command here.
            Select Case PrirolioSystem
                Case "Prirolio"
                    Dim strSQL = "SELECT * FROM seiexceptions WHERE AlvariaExceptionsStatusId=@StatusId"

                    Dim strCmd As MySqlCommand

                    strCmd = New MySqlCommand(strSQL, strPrirolioCon)
                    strCmd.Parameters.Add(parExcStatusId)

                    LoadDataTableCmd(ta_exceptions, strCmd, dt_exceptions, True)
                Case "Local"
                    Dim strSQL = "SELECT * FROM seiexceptions WHERE AddCoNu=@AddCoNu AND AlvariaExceptionsStatusId=@StatusId"
                    Dim strCmd As MySqlCommand

                    strCmd = New MySqlCommand(strSQL, strPrirolioCon)
                    strCmd.Parameters.Add(parExcStatusId)
                    strCmd.Parameters.AddWithValue("@AddCoNu", curCompany)

                    LoadDataTableCmd(ta_exceptions, strCmd, dt_exceptions, True)
            End Select
        End Using

        ' The refill runs through ta_exceptions, the adapter passed to LoadDataTableCmd above.
        FillExceptions()

        grcExceptions.DataSource = dt_exceptions

        Me.colInstance.ColumnEdit = rilAddCompany

        AddHandler Me.dgvExceptions.KeyDown, AddressOf modGridView.devGridDeleteKey
        ' Both edits and deletions go to UpdateExceptions, so each change is saved at once. VB
        ' allows a handler with no parameters for these events.
        AddHandler Me.dgvExceptions.RowUpdated, AddressOf UpdateExceptions
        AddHandler Me.dgvExceptions.RowDeleted, AddressOf UpdateExceptions

        Dim strSQL2 As String

        strSQL2 = "SELECT * FROM seiexceptionsstatus"
        LoadDataTableSystem(dt_exceptionsStatus, ta_exceptionsStatus, strSQL2, True)

        With rilExcSt
            .DataSource = dt_exceptionsStatus '<--Combobox datasource is the datatable 
            .ValueMember = "AlvariaExceptionsStatusId"
            .DisplayMember = "AlvariaExceptionsStatusDesc"
            DefaultRepositoryItemLookup(rilExcSt)
            ' This is set after the helper call, so the description column stays visible whatever
            ' the helper sets.
            .Columns("AlvariaExceptionsStatusDesc").Visible = True

        End With
        colAlvariaExceptionsStatusId.ColumnEdit = rilExcSt
    End Sub
    Public rilExcSt As New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' The integer 1 is stored as the string "1" and used as the default status filter.
    ''' </summary>
    Private curStatusId As String = 1


    Private Sub dgvExceptions_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvExceptions.FocusedRowChanged
        ' Convert.ToString gives an empty string for a null or DBNull cell, so the memo is cleared
        ' rather than failing.
        mdeException.Text = Convert.ToString(dgvExceptions.GetFocusedRowCellValue(colAlvariaExceptionsDetail))

    End Sub

    Private Sub UpdateExceptions()

        UpdateSystemDatatable(dt_exceptions, ta_exceptions, "")
    End Sub

    Private Sub btnExceptionRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExceptionRefresh.ItemClick

        FillExceptions()
    End Sub

    Private Sub FillExceptions()

        ' Clearing first keeps the table to just the rows of this query.
        dt_exceptions.Clear()
        parExcStatusId.Value = curStatusId
        FillSystemDatatable(dt_exceptions, ta_exceptions, False)
    End Sub
    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick

        ' Each removed row raises RowDeleted, which saves the deletion through UpdateExceptions.
        dgvExceptions.DeleteSelectedRows()
    End Sub
End Class
