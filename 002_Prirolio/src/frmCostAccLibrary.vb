' A dialog that shows the cost account library in a DevExpress grid, writes grid edits back to the
' database as rows change, and on OK imports each selected library row into the import table. The
' caller sets dtImport and taImport before showing it. The grid layout is restored on load and
' saved when the form closes.
Imports Prirolio.DropDowns
Imports Prirolio.modGridView
Imports Prirolio.modDevGrid
Imports Prirolio.modProjects
Imports Prirolio.modTrades
Imports Prirolio.MySqlConnections
Imports Prirolio.bidcrm
Imports CaltaBex.modPrirolio

Public Class frmCostAccLibrary

    ' Import table
    Public dtImport As DataTable
    ''' <summary>
    ''' Supplied by the caller. The import table and adapter receive the rows copied in
    ''' btnOK_ItemClick.
    ''' </summary>
    Public taImport As MySqlConnector.MySqlDataAdapter

    Private LastTrade As Integer

    Private GridLayoutId

    Private Sub frmCostAccLibrary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetupCostAccLib()
        grcCostAccLib.DataSource = dtCostAccLib

        With dgvCostAccLib
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            ' Every row update or delete writes the whole library table back at once. Edits
            ' therefore persist even if the dialog is cancelled.
            AddHandler .RowUpdated, Sub() UpdateCostAccLibrary()
            AddHandler .RowDeleted, Sub() UpdateCostAccLibrary()
        End With

        modTrades.SetupDropDownTrades()
        colCmoCosAccLibUm.ColumnEdit = rilUm
        tlcTradeId.ColumnEdit = rilTrades

        SystemGridLayout(dgvCostAccLib, GridLayoutId)

        dgvCostAccLib.ExpandAllGroups()

        ' Loads the quantity-source lookup into rilCosAccQtySource before it is bound to its
        ' column.
        SetupEntity(23, dtCosAccQtySource, taCosAccQtySource, rilCosAccQtySource, "cosaccqtysource")
        colCmoCosAccQtySource.ColumnEdit = rilCosAccQtySource

    End Sub

    Public Sub UpdateCostAccLibrary()

        UpdateDatatable(dtCostAccLib, taCostAccLib, "")

    End Sub

    Private Sub dgvCostAccLib_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvCostAccLib.ValidateRow

        With CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

            Dim R = .GetFocusedDataRow
            Dim dt = dtCostAccLib.TableName
            Dim field = colCmoCosAccLibId.FieldName

            If .IsNewItemRow(.FocusedRowHandle) = True Then

                ' Only new rows get an id, taken from GetMaxValue on the library table with 10000
                ' as its third argument. Existing rows keep theirs.
                R(field) = GetMaxValue(dt, field, 10000)

            Else

            End If

        End With

    End Sub
    Private Sub btnOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOK.ItemClick

        ' Set before the loop. With no rows selected nothing is imported, but the result is still
        ' OK.
        DialogResult = DialogResult.OK

        Dim gv = dgvCostAccLib
        Dim selectedRows = gv.GetSelectedRows

        For Each focus As Integer In selectedRows

            Dim R As DataRow
            R = gv.GetDataRow(focus)

            ' Line importing
            modTrades.ImportCostAccount(dtImport, taImport, R, 0)

        Next

        Me.Close()

    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick

        DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub frmCostAccLibrary_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Runs on every close, whether through OK, Cancel or the window itself.
        SaveGridLayout(dgvCostAccLib, GridLayoutId)

    End Sub

    Private Sub btnTrades_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTrades.ItemClick

        Using oFrm = New frmTdeSetup()

            oFrm.formType = "Dialog"
            ' Single selection means the focused row is the one chosen trade.
            oFrm.tlsTrades.OptionsSelection.MultiSelect = False

            oFrm.ShowDialog()

            If oFrm.DialogResult = DialogResult.OK Then

                Dim TdeId As Integer = oFrm.tlsTrades.GetFocusedRowCellValue(oFrm.tlcTradeId)

                StartWaitForm("Prirolio", "Loading...")

                StopWaitForm()

            Else

            End If

        End Using

    End Sub

End Class
