' Edits one pay item and its cost model. On load it reads the pay item, its cost items and
' resources, the owning project and, for a change order, the change order row. It then binds them
' so that cost items act as master rows for resources. An edit in the cost item, resource or pay
' item grid is saved through the matching table adapter, the shared project recalculation runs,
' and FillPayItem reloads the three tables so derived values appear. PayItemId and ChangeOrderId
' must be set before Load, because every query depends on them.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Security.Cryptography
Imports System.Reflection.Emit
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraPivotGrid
Imports CaltaBex

Partial Public Class frmEditPayItem
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The pay item loads first because the project id comes from its PrjMaId column, and every
    ''' table loads inside the Using block while the connection is open.
    ''' </summary>
    Private Sub frmEditPayItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strProjectSQL As String = "SELECT * FROM prjma WHERE PrjMaId=@Project"
        Dim strChangeOrderSQL As String = "SELECT * FROM corma WHERE CorMaId=@ChangeOrder"
        ' InstallUnit is the sum of the labour and equipment unit columns, so 12.50 and 3.25 give
        ' 15.75; if either is NULL in MySQL the sum is NULL.
        Dim strPayItemSQL As String = "SELECT pay.*,(pay.CmoPayCostDetailLabUp + pay.CmoPayCostDetailEqpUp) AS InstallUnit FROM cmopayma pay WHERE CmoPayId=@PayItem"
        Dim strCostItemSQL As String = "SELECT * FROM cmocosma WHERE CmoPayId=@PayItem"
        Dim strResourceSQL As String = "SELECT * FROM cmoresma WHERE CmoPayId=@PayItem"

        Using PrirolioCon As New MySqlConnector.MySqlConnection(modPrirolio.csPrirolioMySqlAdmin)
            PrirolioCon.Open()
            cmdProject = New MySqlConnector.MySqlCommand(strProjectSQL, PrirolioCon)
            cmdPayItem = New MySqlConnector.MySqlCommand(strPayItemSQL, PrirolioCon)
            cmdCostItem = New MySqlConnector.MySqlCommand(strCostItemSQL, PrirolioCon)
            cmdResource = New MySqlConnector.MySqlCommand(strResourceSQL, PrirolioCon)

            cmdPayItem.Parameters.AddWithValue("@PayItem", PayItemId)
            cmdCostItem.Parameters.AddWithValue("@PayItem", PayItemId)
            cmdResource.Parameters.AddWithValue("@PayItem", PayItemId)

            ' Each table is loaded through its adapter and then passes its own key column name to
            ' SetupAutoIncrement, so each adapter is paired with the right id column.
            modPrirolio.LoadDataTableCmdPar(dtPayItem, taPayItem, cmdPayItem, True)
            modPrirolio.SetupAutoIncrement(taPayItem, "CmoPayId")
            modPrirolio.LoadDataTableCmdPar(dtCostItem, taCostItem, cmdCostItem, True)
            modPrirolio.SetupAutoIncrement(taCostItem, "CmoCosMaId")
            modPrirolio.LoadDataTableCmdPar(dtResource, taResource, cmdResource, True)
            modPrirolio.SetupAutoIncrement(taResource, "CmoResMaId")

            ' Rows(0) throws if no pay item matches PayItemId, so the id must exist before the
            ' form loads.
            drPayItem = dtPayItem.Rows(0)
            ProjectId = drPayItem("PrjMaId")

            cmdProject.Parameters.AddWithValue("@Project", ProjectId)
            modPrirolio.LoadDataTableCmdPar(dtProject, taProject, cmdProject, True)
            drPrjInfo = dtProject.Rows(0)

            ' For the base bid the markup comes from the project's PrjMaTarget; otherwise the
            ' change order row supplies PrjMaTarget, and DefaultCmoValues gets the change order id
            ' with 2, 2 in place of 0, 1, 1.
            Select Case ChangeOrderId
                Case = 0    '0=BaseBid
                    Markup = drPrjInfo("PrjMaTarget")
                    CostModel.DefaultCmoValues(dtPayItem, dtCostItem, dtResource, ProjectId, ShiftHours, Markup, 0, 1, 1)
                Case Else
                    cmdChangeOrder = New MySqlConnector.MySqlCommand(strChangeOrderSQL, PrirolioCon)
                    cmdChangeOrder.Parameters.AddWithValue("@ChangeOrder", ChangeOrderId)
                    modPrirolio.LoadDataTableCmdPar(dtChangeOrder, taChangeOrder, cmdChangeOrder, True)
                    drChangeOrder = dtChangeOrder.Rows(0)
                    Markup = drChangeOrder("PrjMaTarget")
                    CostModel.DefaultCmoValues(dtPayItem, dtCostItem, dtResource, ProjectId, ShiftHours, Markup, ChangeOrderId, 2, 2)
            End Select
        End Using

        Dim strTitle As String = ProjectId.ToString & " Pay Item - " & PayItemId.ToString & " " & drPayItem("CmoPayDe")
        Dim stkey As String = ProjectId & "PayItem-" & PayItemId.ToString

        ' Both tables must sit in dsPayItem before the relation can be added, and the relation
        ' pairs each cost item with the resources that carry the same CmoCosMaId.
        dsPayItem.Tables.Add(dtCostItem)
        dsPayItem.Tables.Add(dtResource)
        dsPayItem.Relations.Add("Resource", dtCostItem.Columns("CmoCosMaId"), dtResource.Columns("CmoCosMaId"))

        bsCostItem.DataSource = dtCostItem
        ' Because it binds through bsCostItem with the Resource relation, the resource grid shows
        ' only the resources of the focused cost item.
        bsResource.DataSource = bsCostItem
        bsResource.DataMember = "Resource"

        ' All of these controls share dtPayItem, so one refill of that table updates each of them.
        grcPayItemDetail.DataSource = dtPayItem
        grcCostItem.DataSource = bsCostItem
        grcResource.DataSource = bsResource

        colCostSource.ColumnEdit = DropDowns.rilCostSource
        colPayItemCostSource.ColumnEdit = DropDowns.rilCostSource
        colPayItemUm.ColumnEdit = DropDowns.rilUm
        vgcProduction.DataSource = dtPayItem
        vgcPlugValues.DataSource = dtPayItem
        vgcQuoteValues.DataSource = dtPayItem
        vgcResource.DataSource = dtPayItem
        grcScope.DataSource = dtPayItem

        rowAwardedVendor.Properties.RowEdit = DropDowns.rilAddCompany

        With dgvCostItem
            .OptionsView.ShowViewCaption = False
            .OptionsDetail.EnableMasterViewMode = False
        End With

        ' dtPrjQuantity is later passed to CalcPayItemDataRow when a pay item cell changes.
        CostModel.LoadPrjQuantity(ProjectId, dtPrjQuantity, taPrjQuantity)

        colResourceType.ColumnEdit = DropDowns.rilResType
        colResourceDesc.ColumnEdit = DropDowns.rilResLibCodeDesc
        colCmoCosMaQ1Um.ColumnEdit = DropDowns.rilUm

        'Set default gridlayout
        modDevGrid.SystemGridLayout(dgvResource, GridLayoutId)
        dgvResource.ExpandAllGroups()

        'Temp Grid
        dgvPayItemDetail.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12, FontStyle.Bold)
        dgvPayItemDetail.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 12, FontStyle.Bold)

        ' The caption is cut to 50 characters, and Tag holds a key such as "12PayItem-345" for
        ' project 12 and pay item 345.
        Me.Text = TruncateString(strTitle, 50)
        Me.Tag = stkey

        mainForm.documentManager.View.AddDocument(Me)

        StopWaitForm()
    End Sub

    ''' <summary>
    ''' Only a left double-click on a data cell opens the document. Right clicks, group rows and row
    ''' hits outside a cell are ignored.
    ''' </summary>
    Private Sub dgvDocPayItems_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvDocPayItems.RowClick
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Exit Sub
        End If

        If e.Clicks = 2 Then
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim hi As GridHitInfo = view.CalcHitInfo(view.GridControl.PointToClient(System.Windows.Forms.Cursor.Position))

            If hi.InGroupRow Then
                Exit Sub
            End If

            Select Case hi.HitTest
                Case GridHitTest.Row
                    Exit Sub

                Case GridHitTest.RowCell
                    Dim dgvDocMaId As Integer = view.GetFocusedRowCellValue(colDocMaId)
                    StartWaitForm("Opening Image", "Loading...")
                    OpenDoc(dgvDocMaId, False)
                    StopWaitForm()
            End Select
        End If
    End Sub


    Private Sub btnBarImageDelete_ItemClick(sender As Object, e As ItemClickEventArgs)
        dgvDocPayItems.DeleteSelectedRows()
    End Sub


    ''' <summary>
    ''' The focused document opens with True as OpenDoc's second argument, while a double-click
    ''' passes False.
    ''' </summary>
    Private Sub btnBarShowImage_ItemClick(sender As Object, e As ItemClickEventArgs)
        With dgvDocPayItems
            Dim intDocMaId As Integer = .GetFocusedRowCellValue(colDocMaId)
            StartWaitForm("Opening Image", "Loading...")
            OpenDoc(intDocMaId, True)
            StopWaitForm()
        End With
    End Sub

    ''' <summary>
    ''' Pending edits and data are saved before the form closes.
    ''' </summary>
    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        SaveAndContinue()
        Me.Close()
    End Sub

    ''' <summary>
    ''' For each view, PostEditor pushes the open editor's value, UpdateCurrentRow commits the row
    ''' to its source and CloseEditor ends editing. Without this, a value still in an open cell
    ''' would be missed by SaveData.
    ''' </summary>
    Private Sub SaveAndContinue()
        dgvPayItemDetail.PostEditor()
        dgvPayItemDetail.UpdateCurrentRow()
        dgvPayItemDetail.CloseEditor()

        dgvCostItem.PostEditor()
        dgvCostItem.UpdateCurrentRow()
        dgvCostItem.CloseEditor()

        dgvPayItemQuotes.PostEditor()
        dgvPayItemQuotes.UpdateCurrentRow()
        dgvPayItemQuotes.CloseEditor()

        dgvCostItemQuotes.PostEditor()
        dgvCostItemQuotes.UpdateCurrentRow()
        dgvCostItemQuotes.CloseEditor()

        dgvDocPayItems.PostEditor()
        dgvDocPayItems.UpdateCurrentRow()
        dgvDocPayItems.CloseEditor()

        dgvResource.PostEditor()
        dgvResource.UpdateCurrentRow()
        dgvResource.CloseEditor()

        dgvScope.PostEditor()
        dgvScope.UpdateCurrentRow()
        dgvScope.CloseEditor()

        SaveData()
    End Sub
    ''' <summary>
    ''' The edit stops when ValidateGridRow returns False; otherwise the focused cost item's id goes
    ''' to EditCostItem.
    ''' </summary>
    Private Sub btnEditTask_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditTask.ItemClick
        If Not ValidateGridRow(dgvCostItem, "Edit Cost Item", True) Then Exit Sub
        Dim intCmoCosMaId As Integer = dgvCostItem.GetFocusedRowCellValue(colCmoCosMaId)
        CostModel.EditCostItem(intCmoCosMaId)
    End Sub

    ''' <summary>
    ''' The cost item table is saved before anything is recalculated, so the calculations run on
    ''' stored values. A change to the Q1 column also runs the quantity change for that cost item.
    ''' </summary>
    Private Sub dgvCostItem_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvCostItem.CellValueChanged
        dgvCostItem.PostEditor()
        dgvCostItem.UpdateCurrentRow()

        UpdateCostItem()

        Dim intCmoCosMaId As Integer = dgvCostItem.GetFocusedRowCellValue(colCmoCosMaId)
        Select Case e.Column.Name

            Case colCmoCosMaQ1.Name
                clsCostModel.ExecuteCostQtyChange(intCmoCosMaId)
        End Select

        ' Only columns tagged "Calc" start the project-wide recalculation and reload; other edits
        ' are just saved.
        If e.Column.Tag = "Calc" Then
            clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
            FillPayItem()
        End If
    End Sub

    ''' <summary>
    ''' When ClearData is True, tables are cleared child-first, resources before cost items before
    ''' the pay item, following the Resource relation and the pay item link.
    ''' </summary>
    Private Sub FillPayItem(Optional ByVal ClearData As Boolean = False)

        Try
            If ClearData Then
                dtResource.Clear()
                dtCostItem.Clear()
                dtPayItem.Clear()
            End If

            modPrirolio.FillDatatable(dtPayItem, taPayItem, False)
            modPrirolio.FillDatatable(dtCostItem, taCostItem, False)
            modPrirolio.FillDatatable(dtResource, taResource, False)

            ' drPayItem is reassigned after every fill so later calculations use the reloaded row;
            ' a failure is shown in a message box, not rethrown.
            drPayItem = dtPayItem.Rows(0)

        Catch ex As Exception
            XtraMessageBox.Show("Error filling Pay Item: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Errors are shown but not rethrown, so the cell-change handler still goes on to its
    ''' recalculation.
    ''' </summary>
    Private Sub UpdateCostItem()

        Try
            modPrirolio.UpdateDatatable(dtCostItem, taCostItem, "")
        Catch ex As Exception
            XtraMessageBox.Show("Error updating Cost Item: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub UpdateResource()

        Try
            modPrirolio.UpdateDatatable(dtResource, taResource, "")
        Catch ex As Exception
            XtraMessageBox.Show("Error updating Resource: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The edited row is taken before posting and saving, then handed with the event args to
    ''' UpdateResourceFromGrid. After that the project is recalculated and the tables reloaded.
    ''' </summary>
    Private Sub dgvResource_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvResource.CellValueChanged
        Dim drResource As DataRow = Me.dgvResource.GetDataRow(e.RowHandle)

        dgvResource.PostEditor()
        dgvResource.UpdateCurrentRow()

        UpdateResource()

        CostModel.UpdateResourceFromGrid(drResource, e)

        clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")

        StopWaitForm()

        FillPayItem()
    End Sub

    ''' <summary>
    ''' A description change rebuilds the caption and Tag with the same format used in Load.
    ''' </summary>
    Private Sub dgvPayItemDetail_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvPayItemDetail.CellValueChanged
        If e.Column.FieldName = "CmoPayDe" Then
            Dim strTitle As String = ProjectId.ToString & " Pay Item - " & PayItemId.ToString & " " & drPayItem("CmoPayDe")

            strTitle = TruncateString(strTitle, 50)

            Me.Text = strTitle
            Me.Tag = ProjectId & "PayItem-" & PayItemId.ToString

        End If

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim colInsured As DevExpress.XtraGrid.Columns.GridColumn = e.Column

        StartWaitForm("Updating Pay Items", "Loading...")

        ' The row is committed only when PostEditor reports success.
        If view.PostEditor Then
            view.UpdateCurrentRow()
        End If

        ' The pay item is saved before CalcPayItemDataRow, which gets the edited column's field
        ' name and Tag along with the project quantities.
        modPrirolio.UpdateDatatable(dtPayItem, taPayItem, "")

        CostModel.CalcPayItemDataRow(drPayItem, e.Column.FieldName, e.Column.Tag, dtPayItem, taPayItem, dtPrjQuantity)

        clsCostModel.ExecuteCalcProjectDetails(ProjectId, ChangeOrderId, "%")
        ' The reload replaces drPayItem, so CostSourceHighlight runs afterwards on the
        ' recalculated values.
        FillPayItem()

        CostSourceHighlight()

        StopWaitForm()
    End Sub

    ''' <summary>
    ''' Pending cost item edits are committed before InsertCostItems adds a row from the pay item
    ''' and project rows, and the reload then shows the new cost item.
    ''' </summary>
    Private Sub btnAddTask_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddTask.ItemClick
        dgvCostItem.PostEditor()
        dgvCostItem.UpdateCurrentRow()

        Dim drCostItem As DataRow
        drCostItem = dtCostItem.NewRow

        Dim intCostItemId As Integer = 0
        CostModel.InsertCostItems(dtCostItem, taCostItem, drPayItem, drPrjInfo, intCostItemId, "", False)

        FillPayItem()

    End Sub

End Class
