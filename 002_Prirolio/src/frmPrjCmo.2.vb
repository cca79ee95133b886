' Loads the cost model form and formats unit-based amounts in its pay item and cost item grids. On
' load, a cost model object is created for the current project or work order, and the grids,
' lookup editors, ribbon report items and grid event handlers are wired to its tables, with row
' edits and deletions passed back to that object. The pay item grid is bound through a chain of
' binding sources, so cost items, resources, documents and quotes follow the selected parent row
' through named data relations. One display-text handler, shared by the pay and cost grids, shows
' selected numeric columns with the unit read from the row and, for ratio columns, from the parent
' pay item row.
Imports System.Data.OleDb
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Localization
Imports DevExpress.Pdf.Native
Imports DevExpress.Data.Summary
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports System.IO
Imports DevExpress.Utils.StructuredStorage.Internal
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Metadata
Imports System.Dynamic
Imports DevExpress.DataAccess.Native.Sql.ConvertToParameter
Imports System.Numerics
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The order of steps matters: the cost model object must exist before anything reads its
    ''' tables, lookups or handlers, and the default layouts are captured before any user layout is
    ''' applied.
    ''' </summary>
    Private Sub frmPrjCmo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This form is called in either project or work order mode. When in work order mode, data with table columns prefaced with "prj" need to be changed to "Wo" I.e. "PrjCode" will be "WoCode"
        Dim f As String
        ' Get custom grid layouts for user
        f = "SELECT * FROM vwgrids WHERE AlvariaGridName='Cost Model' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
        ' Fills the shared layout table and lookup with the cost model layouts that are global or
        ' belong to the current user; the call at 78 fills the same table and lookup again.
        SetupGridLayouts(dtCmoLayoutDevGrid, rilCmoGridLayouts, f, taCmoLayoutDevGrid)
        ' PrjCmo class handles all the project specific tasks. 
        clsCostModel = New ClsPrjCmo(curProject, costModelType, woId)
        ' Both paths end with a separator, as the file names are appended to them directly.
        If defFolderCmo = "" Then CostModelDirectoryPath = clsCostModel.prjDirectory Else CostModelDirectoryPath = clsCostModel.prjDirectory & defFolderCmo & "\"

        ' Assigning repository editors makes these cells show looked-up text instead of raw ids.
        colRfqMaCnStatus.ColumnEdit = rilRfqStatus
        colQteTdeId_Pay.ColumnEdit = rilTrades
        colQteTdeId_Res.ColumnEdit = rilTrades

        ' Get custom reports for user
        SetupCustomReports(RibbonControl1, "Cost Model")
        ' Add event handlers to custom reports
        Dim il As BarItemLink
        Dim di As BarItem
        Dim dx As Dictionary(Of String, Object)
        ' Only report items whose Tag holds a string-to-object dictionary get the click handler;
        ' other links in the page group are left alone.
        For Each il In pgrReports.ItemLinks
            di = il.Item
            dx = TryCast(di.Tag, Dictionary(Of String, Object))
            If dx IsNot Nothing Then AddHandler di.ItemClick, AddressOf ReportItemClick
        Next

        ' Record the active cost model object and active form
        mainForm.ActiveClsCostModel = clsCostModel
        mainForm.ActiveCostModel = Me
        ' For some reason the project quantity is not being summed.  Recalc the project quantity
        SetupPrjQuantity()

        ' Any row update or deletion in the phase grid runs UpdatePrjPhases, and the Delete key
        ' handler is attached for keyboard deletes.
        grcPrjPhases.DataSource = clsCostModel.dtPhase
        AddHandler dgvPrjPhases.RowUpdated, AddressOf UpdatePrjPhases
        ' A lambda is needed because UpdatePrjPhases is called without the event's sender and
        ' arguments.
        AddHandler dgvPrjPhases.RowDeleted, Sub(sender2, e2)
                                                UpdatePrjPhases()
                                            End Sub
        AddHandler dgvPrjPhases.KeyDown, AddressOf devGridDeleteKey

        ' Save the created/passed layouts to streams for default view
        strLayoutDefaultPay = New MemoryStream()
        ' Each view's current layout is saved to its own memory stream and rewound to position 0,
        ' so a later restore reads the whole layout from the start.
        dgvCmoPayMa.SaveLayoutToStream(strLayoutDefaultPay)
        strLayoutDefaultPay.Seek(0, SeekOrigin.Begin)
        strLayoutDefaultCos = New MemoryStream()
        dgvCmoCosMa.SaveLayoutToStream(strLayoutDefaultCos)
        strLayoutDefaultCos.Seek(0, SeekOrigin.Begin)
        strLayoutDefaultRes = New MemoryStream()
        dgvCmoResMa.SaveLayoutToStream(strLayoutDefaultRes)
        strLayoutDefaultRes.Seek(0, SeekOrigin.Begin)
        ' ViewCaption is read here, before it is set to "Pay Items" at 240, so the query uses the
        ' caption the view was created with.
        f = "SELECT * FROM vwgrids WHERE AlvariaGridName='" & dgvCmoPayMa.ViewCaption & "' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
        SetupGridLayouts(dtCmoLayoutDevGrid, rilCmoGridLayouts, f, taCmoLayoutDevGrid)
        beiDevGridLayouts.Edit = rilCmoGridLayouts
        beiCostSource.Edit = rilCostSource
        beiCostItemSource.Edit = rilCostSource
        ' Setup dtCostTotals based on costmodeltype
        Select Case costModelType
            ' Both modes point dtCostTotals and taCostTotals at a single row source; with any
            ' other costModelType they keep whatever values they already had.
            Case CostModelEnums.Project
                dtCostTotals = clsCostModel.DT_prjma
                taCostTotals = clsCostModel.TA_prjma
            Case CostModelEnums.WorkOrder
                ' Must be set before clsWo's table and adapter are read on the next two lines.
                clsCostModel.WoId = woId   ' sets the woId in the cmo class (not clsCmo.wo though)
                dtCostTotals = clsCostModel.clsWo.dt_Wo
                taCostTotals = clsCostModel.clsWo.ta_Wo
        End Select
        ' The project grid and the vertical cost category grid share one table, so both always
        ' show the same totals rows.
        grcProject.DataSource = dtCostTotals
        vgrCostCategories.DataSource = dtCostTotals
        grcQuotes.DataSource = clsCostModel.dtPrjRfq
        FormatDevGrid()
        SetupEntity(25, dtFiscalCycles, taFiscalCycles, rilFiscalCycles, "")
        colCmoPayFiscal.ColumnEdit = rilFiscalCycles
        colCmoPaySuId.ColumnEdit = clsCostModel.rilPhase

        AddHandler RibbonControl1.SelectedPageChanged, AddressOf RibbonControl_SelectedPageChanged

        AddHandler dgvQteMa.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvRfqMa.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvRfqMaCn.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvRfqMaAtt.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvRfqTdeSel.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvQteMaPay.KeyDown, AddressOf devGridDeleteKey

        ' Row updates and deletions in the quote and request grids are handled by the cost model
        ' object, which owns those tables.
        AddHandler dgvQteMa.RowUpdated, AddressOf clsCostModel.dgvQteMa_RowUpdated
        AddHandler dgvQteMa.RowDeleted, AddressOf clsCostModel.dgvQteMa_RowDeleted
        AddHandler dgvQteMaPay.RowUpdated, AddressOf clsCostModel.dgvQteMaPay_RowUpdated
        AddHandler dgvRfqMaAtt.RowUpdated, AddressOf clsCostModel.dgvRfqMaAtt_RowUpdated
        AddHandler dgvRfqMa.RowUpdated, AddressOf clsCostModel.dgvRfqMa_RowUpdated
        AddHandler dgvRfqMaCn.RowUpdated, AddressOf clsCostModel.dgvRfqMaCn_RowUpdated
        AddHandler dgvRfqTdeSel.RowUpdated, AddressOf clsCostModel.dgvRfqTdeSel_RowUpdated

        ' Lambdas drop the event arguments, since the delete routines take no parameters.
        AddHandler dgvRfqMa.RowDeleted, Sub(sender2, e2)
                                            DeleteRfqMa()
                                        End Sub
        AddHandler dgvRfqMaCn.RowDeleted, Sub(sender2, e2)
                                              DeleteRfqMaCn()
                                          End Sub

        AddHandler dgvRfqMaAtt.RowDeleted, AddressOf clsCostModel.dgvRfqMaAtt_RowDeleted
        colCmoPayRvwStatus.ColumnEdit = rilCmoPayRvw
        colCmoPayType.ColumnEdit = rilCmoPayType
        colPayItemType.ColumnEdit = rilPayItemType
        gluPayItemStatus.Assign(rilCmoPayStatus)
        colAddCoCnId_RfqCn.ColumnEdit = rilAddFnLnCo
        gluAddCoCnIdAddCoFnLn.Assign(gluAddCoFnLn)
        colLocationId.ColumnEdit = rilAddCompany
        colRfqEntityId.ColumnEdit = rilRfqType
        colAddCoCnId_CmoCos.ColumnEdit = gluAddCoFnLn
        colAddCoCnId_CmoPay.ColumnEdit = gluAddCoFnLn
        colRfqMaCnId_CmoRes.ColumnEdit = gluAddCoFnLn
        colCmoCosAccId.ColumnEdit = clsCostModel.rilCmoCosAcc
        colLeadEstimator.ColumnEdit = rilAddUsers
        colCmoCosAccId_Cos.ColumnEdit = clsCostModel.rilCmoCosAcc
        colCmoCosAccId_Res.ColumnEdit = clsCostModel.rilCmoCosAcc
        SetupRfqDropDown(rilPrjRfqItem, clsCostModel.dtQuoteRequest, clsCostModel.taQuoteRequest)
        colPrjPhId_Qte.ColumnEdit = clsCostModel.rilPhase
        colTdeId_Pay.ColumnEdit = rilTrades
        colTdeId_Cos.ColumnEdit = rilTrades
        colTakItUm.ColumnEdit = rilUm
        colPrjPhQtyUm.ColumnEdit = rilUm

        colQteItemType.ColumnEdit = rilQteItemType

        ' Add the AddNew and Delete commands to the qat
        Dim key(1) As Object
        ' key(0) is table number from PrirolioPermTables
        key(0) = 11
        ' The key pairs a permission table number with the current user, matching a two-column
        ' primary key on dtCurUserPermissions for Rows.Find.
        key(1) = curUser
        LoadQatLayout(RibbonControl1, "AlvariaUserCmoRibbonQat")

        ' Restores the user's saved cost source choices for cost items and pay items into the
        ' ribbon editors.
        beiCostItemSource.EditValue = UserCostItemCostSource

        beiCostSource.EditValue = UserPayItemCostSource

        If UserAdmin = True Then
            ' Can access all areas. Synchronize at will.
        Else
            ' Get user permissions
            If IsNothing(dtCurUserPermissions.Rows.Find(key)) Then
            Else
            End If
        End If

        AddHandler dgvCmoPayMa.GotFocus, AddressOf dgv_GotFocus

        Dim CmoCurrentVersion As String
        ' A null stored version counts as current, so a cost model that has never been stamped is
        ' not recalculated here.
        If IsDBNull(clsCostModel.DR_PrjInfo.Item("PrjCostVersion")) Then
            CmoCurrentVersion = CurrentVersion
        Else
            CmoCurrentVersion = clsCostModel.DR_PrjInfo.Item("PrjCostVersion")
        End If
        ' With a debugger attached the version check and recalculation are skipped altogether.
        If Debugger.IsAttached Then
        Else
            If CmoCurrentVersion = CurrentVersion Then
            Else
                ' there's been an update
                Try
                    ' The new version is stamped only after CalcPrjMaster returns, so if the
                    ' recalculation throws, the stored version stays old and the check runs again
                    ' on the next load.
                    clsCostModel.CalcPrjMaster(False, "", False)
                    clsCostModel.DR_PrjInfo.Item("PrjCostVersion") = CurrentVersion
                    UpdateCostTotals()
                Catch ex As Exception

                End Try
            End If
        End If

        ' Check to see if any costs have been modified and remodel the costs and update the underlying table if changes were made
        SetupSoftCosts()
        SetupPrjQuantity()
        AddCustomSummary()

        ' bsPayItems is bound to the whole data set with the table name as member, so the child
        ' sources below can name relations of that table.
        bsPayItems.DataSource = clsCostModel.DS_Prj
        bsPayItems.DataMember = clsCostModel.DT_CmoPayMa.TableName
        ' Child sources bind to their parent binding source and a relation name, so their rows
        ' follow the current parent row: pay item to cost items, documents and quotes, and cost
        ' item to resources and quotes.
        bsCostItems.DataSource = bsPayItems
        bsCostItems.DataMember = "cmopayma_cmocosma"
        bsPayItemDocuments.DataSource = bsPayItems
        bsPayItemDocuments.DataMember = "cmopayma_document"
        bsResources.DataSource = bsCostItems
        Try
            ' An ArgumentException from setting this relation member is caught, so loading goes
            ' on.
            bsResources.DataMember = "cmocosma_cmoresma"
        Catch ex As ArgumentException
            ' (Mono: under a project with no pay items the cost items list has no relations; the member stays set)
        End Try
        bsPayItemQuotes.DataSource = bsPayItems
        bsPayItemQuotes.DataMember = "cmopayma_qtemapay"
        bsCostItemQuotes.DataSource = bsCostItems
        Try
            bsCostItemQuotes.DataMember = "cmocosma_qtemacos"
        Catch ex As ArgumentException
        End Try

        ' Reset the layouts to the user defaults
        If UserCostModelLayout = 0 Then
            ' Do nothing. Layout has already been set

        Else
            CostModelLayout = UserCostModelLayout
            beiDevGridLayouts.EditValue = CostModelLayout
        End If

        ' The main grid is bound only after the binding chain is complete, so its detail levels
        ' can resolve the relations.
        grcPrjCmo.DataSource = bsPayItems

        SetRowsOnGridOpen(dgvCmoPayMa)

        mainForm.ActiveCostModel = Me
        mainForm.ActiveClsCostModel = clsCostModel

        HighlightPayItemRules()
        ' Quote requests are reloaded from the database for the current project only.
        sqlQuoteRequest = "SELECT * FROM quote_request WHERE ProjectId=" & curProject
        LoadDataTable(dtQuoteRequest, taQuoteRequest, sqlQuoteRequest, True)
        grcQuoteRequests.DataSource = dtQuoteRequest

        ' Both grids share one display-text handler, which chooses the unit field by view name.
        AddHandler dgvCmoPayMa.CustomColumnDisplayText, AddressOf dgv_CustomColumnDisplayText
        AddHandler dgvCmoCosMa.CustomColumnDisplayText, AddressOf dgv_CustomColumnDisplayText
        dgvCmoPayMa.ViewCaption = "Pay Items"

        StopWaitForm()
        ' The folders button is shown only when the instance setting is exactly "1".
        If GetInstanceSetting("Project Folders") = "1" Then
            btnFolders.Visibility = BarItemVisibility.Always
        Else
            btnFolders.Visibility = BarItemVisibility.Never
        End If

        CostModelColumnSettings()
    End Sub

    ''' <summary>
    ''' Sets minimum column widths scaled to the form's DPI, with 96 DPI as the 100% baseline.
    ''' </summary>
    Public Sub CostModelColumnSettings()
        Dim scaleSize As Double

        ' Example: at 144 DPI scaleSize is 1.5, so general columns get a minimum of 75 pixels,
        ' description columns 300 and notes columns 450.
        scaleSize = Me.DeviceDpi / 96.0
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In dgvCmoPayMa.Columns
            column.MinWidth = 50 * scaleSize
        Next

        For Each column As DevExpress.XtraGrid.Columns.GridColumn In dgvCmoCosMa.Columns
            column.MinWidth = 50 * scaleSize
        Next

        For Each column As DevExpress.XtraGrid.Columns.GridColumn In dgvCmoResMa.Columns
            column.MinWidth = 50 * scaleSize
        Next

        ' Set after the loops, so description and notes columns keep these wider minimums instead
        ' of the general one.
        colCmoPayDe.MinWidth = 200 * scaleSize
        colCmoCosMaDe.MinWidth = 200 * scaleSize
        colCmoResLiDe.MinWidth = 200 * scaleSize
        colCmoPayNotes.MinWidth = 300 * scaleSize
        colCmoCosMaNo.MinWidth = 300 * scaleSize
        colCmoResMaNotes.MinWidth = 300 * scaleSize
    End Sub
#Region "Display binding code"
    ' Generic devexpress display text binding to multiple unit bids
    Private Sub dgv_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs)
        ' Only GridView senders are handled; any other view keeps its default display text.
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If gridView Is Nothing Then
            Exit Sub
        End If

        ' A negative list source index means a row with no data source row behind it, such as a
        ' group row; those rows and empty values keep the default text.
        If e.ListSourceRowIndex < 0 OrElse e.Value Is Nothing Then
            Exit Sub
        End If

        ' Views other than the pay and cost item grids get no unit field and are left unchanged.
        Dim unitFieldName As String = GetUnitFieldName(gridView.Name)
        If String.IsNullOrWhiteSpace(unitFieldName) Then
            Exit Sub
        End If

        ' Columns are matched by Name, which lets one handler serve both grids, because each
        ' column name belongs to only one of them.
        Dim colName As String = e.Column.Name
        If colName = colMarkupUnitAmount.Name _
       OrElse colName = colCmoPayUnitBal.Name _
       OrElse colName = colPriceUnit.Name _
       OrElse colName = colCostUnit.Name _
       OrElse colName = colCmoCostPlugLabUp.Name Then
            e.DisplayText = FormatRowDisplayText(gridView, e.ListSourceRowIndex, e.Value, unitFieldName, "c2")
            Exit Sub
        End If

        If colName = colWorkMinutesPerQty.Name _
       OrElse colName = colWorkHoursPerQty.Name Then
            e.DisplayText = FormatRowDisplayText(gridView, e.ListSourceRowIndex, e.Value, unitFieldName, "n2")
            Exit Sub
        End If

        ' The parent ratio column puts the row unit before the parent unit; the child ratio column
        ' reverses that order.
        If colName = colParentQtyRatio.Name Then
            e.DisplayText = FormatParentCostRowDisplayText(gridView, e.ListSourceRowIndex, e.Value, unitFieldName)
            Exit Sub
        End If
        If colName = colChildQtyRatio.Name Then
            e.DisplayText = FormatChildCostRowDisplayText(gridView, e.ListSourceRowIndex, e.Value, unitFieldName)
            Exit Sub
        End If
    End Sub
    ' Return the linked unit field for a view
    Private Function GetUnitFieldName(ByVal viewName As String) As String
        ' Maps a view name to the field holding that view's unit of measure; an empty result tells
        ' the caller to skip formatting.
        Select Case viewName
            Case dgvCmoPayMa.Name
                Return colCmoPayUm.FieldName
            Case dgvCmoCosMa.Name
                Return colCmoCosMaQ1Um.FieldName
            Case Else
                Return String.Empty
        End Select
    End Function
    ' Format display of combined $ amount with unit type
    Private Function FormatRowDisplayText(view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal listSourceRowIndex As Integer, ByVal value As Object, ByVal unitFieldName As String, ByVal numberFormat As String) As String
        ' Reads the unit from the data source row, not the visible row, so sorting and filtering
        ' do not pair an amount with another row's unit.
        Dim unit As String = System.Convert.ToString(view.GetListSourceRowCellValue(listSourceRowIndex, unitFieldName))
        Dim amount As Decimal = ToDecimal(value)

        If String.IsNullOrWhiteSpace(unit) Then
            Return amount.ToString(numberFormat)
        End If

        ' Example: value 12.5, unit "SF", format "c2" gives 12.50 as currency followed by "/SF";
        ' with a blank unit the amount alone is returned.
        Return String.Format("{0:" & numberFormat & "}/{1}", amount, unit)
    End Function
    ' Formats the amount of parent divided by quantity 
    Private Function FormatChildCostRowDisplayText(view As DevExpress.XtraGrid.Views.Grid.GridView, listSourceRowIndex As Integer, value As Object, unitFieldName As String) As String
        ' value here is a piece of grid data (a single ratio field unit cost). Only applied to the grid used to set the value (payma or cosma)
        Dim parentUnit As String = GetParentUnit(view)
        Dim unit As String = System.Convert.ToString(view.GetListSourceRowCellValue(listSourceRowIndex, unitFieldName))
        Dim amount As Decimal = ToDecimal(value)

        If String.IsNullOrWhiteSpace(unit) Then
            Return amount.ToString("c2")
        End If

        If String.IsNullOrWhiteSpace(parentUnit) Then
            Return String.Format("{0:n2} {1}", amount, unit)
        End If

        Return String.Format("{0:n2} {1}/{2}", amount, parentUnit, unit)
    End Function
    ''' <summary>
    ''' Example: amount 3, row unit "HR", parent unit "EA" gives "3.00 HR/EA", the reverse order of
    ''' the child formatter.
    ''' </summary>
    Private Function FormatParentCostRowDisplayText(view As DevExpress.XtraGrid.Views.Grid.GridView, listSourceRowIndex As Integer, value As Object, unitFieldName As String) As String
        ' value here is a piece of grid data (a single ratio field unit cost). Only applied to the grid used to set the value (payma or cosma)
        Dim parentUnit As String = GetParentUnit(view)
        Dim unit As String = System.Convert.ToString(view.GetListSourceRowCellValue(listSourceRowIndex, unitFieldName))
        Dim amount As Decimal = ToDecimal(value)

        If String.IsNullOrWhiteSpace(unit) Then
            Return amount.ToString("c2")
        End If

        If String.IsNullOrWhiteSpace(parentUnit) Then
            Return String.Format("{0:n2} {1}", amount, unit)
        End If

        Return String.Format("{0:n2} {1}/{2}", amount, unit, parentUnit)
    End Function

    ''' <summary>
    ''' Returns an empty string for a top-level view, because it has no parent view.
    ''' </summary>
    Private Function GetParentUnit(view As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Dim parentView As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(view.ParentView, DevExpress.XtraGrid.Views.Grid.GridView)
        If parentView Is Nothing Then
            Return String.Empty
        End If

        ' For a detail view, SourceRowHandle is the handle of the master row that owns it, so the
        ' unit comes from the pay item row above this detail.
        Dim parentRowHandle As Integer = view.SourceRowHandle
        ' Always reads the pay item unit field, whichever view is the parent.
        Return System.Convert.ToString(parentView.GetRowCellValue(parentRowHandle, colCmoPayUm.FieldName))
    End Function
    ' Used by the formatters
    Private Function ToDecimal(ByVal value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D
        End If
        Dim result As Decimal
        If Decimal.TryParse(value.ToString(), result) Then
            Return result
        End If
        Return 0D
    End Function

    ''' <summary>
    ''' Gives the same mapping as the name-based overload, keyed by the view object.
    ''' </summary>
    Private Function GetUnitFieldName(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Select Case view.Name
            Case dgvCmoPayMa.Name
                Return colCmoPayUm.FieldName
            Case dgvCmoCosMa.Name
                Return colCmoCosMaQ1Um.FieldName
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Groups columns by how their display text is built: not at all, amount with the row unit, or
    ''' a ratio with parent and row units.
    ''' </summary>
    Private Enum FormatKind
        None
        Row
        ParentCostRow
    End Enum
    ''' <summary>
    ''' Uses the same column list as the handler's first two branches for Row; only the child ratio
    ''' column maps to ParentCostRow.
    ''' </summary>
    Private Function GetFormatKind(ByVal columnName As String) As FormatKind
        Select Case columnName
            Case colMarkupUnitAmount.Name, colCmoPayUnitBal.Name,
                colPriceUnit.Name, colCostUnit.Name,
                 colCmoCostPlugLabUp.Name, colWorkMinutesPerQty.Name,
                 colWorkHoursPerQty.Name
                Return FormatKind.Row
            Case colChildQtyRatio.Name
                Return FormatKind.ParentCostRow
            Case Else
                Return FormatKind.None
        End Select
    End Function

    ''' <summary>
    ''' Only the work time columns use plain numbers; every other column, including ones never
    ''' formatted, defaults to currency.
    ''' </summary>
    Private Function GetNumberFormat(ByVal columnName As String) As String
        Select Case columnName
            Case colWorkMinutesPerQty.Name, colWorkHoursPerQty.Name
                Return "n2"
            Case Else
                Return "c2"
        End Select
    End Function

    ''' <summary>
    ''' Produces the same result as FormatRowDisplayText, with the decimal parse done inline: any
    ''' unreadable value shows as 0 with the unit, if there is one.
    ''' </summary>
    Private Function FormatRowValue(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal listSourceRowIndex As Integer, ByVal value As Object, ByVal unitFieldName As String, ByVal formatString As String) As String
        Dim unit As String = System.Convert.ToString(view.GetListSourceRowCellValue(listSourceRowIndex, unitFieldName))
        Dim amount As Decimal
        ' TryParse sets amount to 0 on failure, and the assignment also covers the null and DBNull
        ' cases, which skip the parse.
        If value Is Nothing OrElse IsDBNull(value) OrElse Not Decimal.TryParse(value.ToString(), amount) Then
            amount = 0D
        End If
        If String.IsNullOrWhiteSpace(unit) Then
            Return amount.ToString(formatString)
        End If
        Return String.Format("{0:" & formatString & "}/{1}", amount, unit)
    End Function
#End Region
End Class
