' Supports a cost-model ribbon form. It formats child grid cells as quantities with units relative
' to the parent pay item, and it adds conditional-format rules that color pay-item unit prices and
' strike out rows whose status is 3. It binds the project quantity and phase grids so that every
' committed row change or deletion is saved at once. It restores the three cost-model grid layouts
' from embedded XML. It also lets the user pick a phase and write it to the selected pay items,
' their cost items and their resources. All of this goes through clsCostModel, which must be
' assigned before the setup, format or assign methods run.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Shared model that supplies the data tables, table adapter, phase editor and save methods
    ''' used below, so almost every method here dereferences it.
    ''' </summary>
    Public clsCostModel As ClsPrjCmo
    Private RowUpdated As DataRow

    ''' <summary>
    ''' Builds the display text for a child-grid cell by pairing the numeric value with the parent
    ''' pay item's unit and the child's own unit. For example, value 12.5, parent unit "SF" and own
    ''' unit "HR" give "12.50 SF/HR". With no parent unit the same value gives "12.50 HR". With no
    ''' own unit it gives currency text with two decimals.
    ''' </summary>
    Private Function FormatParentCostRowValue(view As DevExpress.XtraGrid.Views.Grid.GridView,
                                              listSourceRowIndex As Integer,
                                              value As Object,
                                              unitFieldName As String) As String

        Dim parentUnit As String = String.Empty

        ' /* Get Parent Grid - Retrieve Pay Item Unit */
        Dim pView As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(view.ParentView, DevExpress.XtraGrid.Views.Grid.GridView)
        ' The parent view is absent when the view is not a detail view. In that case parentUnit
        ' stays empty and the result falls back to "number own-unit".
        If pView IsNot Nothing Then
            ' SourceRowHandle is the handle of this detail view's row in the master view, so
            ' reading the pay-unit column there yields the pay item's unit.
            Dim pRowHandle As Integer = view.SourceRowHandle
            parentUnit = Convert.ToString(pView.GetRowCellValue(pRowHandle, colCmoPayUm.FieldName))
        End If

        ' /* Read child's own units */
        Dim ownUnit As String = Convert.ToString(view.GetListSourceRowCellValue(listSourceRowIndex, unitFieldName))

        ' /* Format number */
        Dim quantity As Decimal
        ' The empty Then branch is deliberate because TryParse has already stored the number.
        ' Nothing, DBNull and non-numeric text all fall to 0, so the cell shows 0.00 instead of
        ' raising an error.
        If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Decimal.TryParse(value.ToString(), quantity) Then
        Else
            quantity = 0D ' /* default value */
        End If

        ' /* Children: NO own unit -> "$<cost>" */
        If String.IsNullOrWhiteSpace(ownUnit) Then Return quantity.ToString("c2")

        ' /* Children: Own unit + parent unit */
        If String.IsNullOrWhiteSpace(parentUnit) Then Return String.Format("{0:n2} {1}", quantity, ownUnit)
        ' Parent unit comes first, then the child's unit after the slash.
        Return String.Format("{0:n2} {1}/{2}", quantity, parentUnit, ownUnit)
    End Function

    ''' <summary>
    ''' Adds four rules to the pay-item grid. Three color the CmoPayUp cell against CmoPayUnitBal,
    ''' and each of these skips status 3. With a balance of 100, an entry of 0 shows red, 80 shows
    ''' orange, 130 shows gold, and 100 to 120 gets no color. The fourth rule greys and strikes out
    ''' the whole row when the status is 3. Each call appends rules to FormatRules.
    ''' </summary>
    Private Sub HighlightPayItemRules()
        With dgvCmoPayMa
            Dim gfrRule As GridFormatRule = New GridFormatRule()
            Dim fcRule As FormatConditionRuleExpression = New FormatConditionRuleExpression()

            gfrRule.Column = .Columns("CmoPayUp")
            With fcRule
                ' Zero entries are flagged in red unless the row has status 3.
                .Expression = "[CmoPayUp] = 0 AND [CmoPaySt] <>3"
                .Appearance.ForeColor = Color.Red
                .Appearance.Options.UseForeColor = True
                ' The bold font is derived from the grid's row font so that the face and size
                ' match the other rows.
                .Appearance.Font = New Font(dgvCmoPayMa.Appearance.Row.Font, FontStyle.Bold)
                .Appearance.Options.UseFont = True
            End With

            gfrRule.Rule = fcRule
            .FormatRules.Add(gfrRule)

            gfrRule = New GridFormatRule()
            fcRule = New FormatConditionRuleExpression()
            gfrRule.Column = .Columns("CmoPayUp")
            With fcRule
                ' Non-zero entries below the balance are shown in orange.
                .Expression = "[CmoPayUp] <> 0 AND [CmoPayUp] <[CmoPayUnitBal] AND [CmoPaySt] <>3"
                .Appearance.ForeColor = Color.Orange
                .Appearance.Options.UseForeColor = True
                .Appearance.Font = New Font(dgvCmoPayMa.Appearance.Row.Font, FontStyle.Bold)
                .Appearance.Options.UseFont = True
            End With

            gfrRule.Rule = fcRule
            .FormatRules.Add(gfrRule)

            gfrRule = New GridFormatRule()
            fcRule = New FormatConditionRuleExpression()
            gfrRule.Column = .Columns("CmoPayUp")
            With fcRule
                ' Entries more than 20 percent above the balance (balance times 1.2) are shown in
                ' gold. Values between the balance and that limit match none of the color rules.
                .Expression = "[CmoPayUp] <> 0 AND [CmoPayUp] > ([CmoPayUnitBal]*1.2) AND [CmoPaySt] <>3"
                .Appearance.ForeColor = Color.Gold
                .Appearance.Options.UseForeColor = True
                .Appearance.Font = New Font(dgvCmoPayMa.Appearance.Row.Font, FontStyle.Bold)
                .Appearance.Options.UseFont = True
            End With

            gfrRule.Rule = fcRule
            .FormatRules.Add(gfrRule)

            gfrRule = New GridFormatRule()
            fcRule = New FormatConditionRuleExpression()
            ' ApplyToRow styles every cell in the row, not only the CmoPaySt cell the rule is
            ' attached to.
            gfrRule.ApplyToRow = True
            gfrRule.Column = .Columns("CmoPaySt")
            With fcRule
                .Expression = "[CmoPaySt] = 3"
                .Appearance.BackColor = Color.WhiteSmoke
                .Appearance.ForeColor = Color.Black
                .Appearance.Options.UseBackColor = True
                .Appearance.Options.UseForeColor = True
                .Appearance.Font = New Font(dgvCmoPayMa.Appearance.Row.Font, FontStyle.Strikeout)
                .Appearance.Options.UseFont = True
            End With

            gfrRule.Rule = fcRule
            .FormatRules.Add(gfrRule)
        End With
    End Sub

    ''' <summary>
    ''' Applies the same status-3 grey strikeout row style to the cost-item grid. This grid gets no
    ''' unit-price color rules.
    ''' </summary>
    Private Sub HighlightWorkTaskRules()
        With dgvCmoCosMa
            Dim gfrRule As GridFormatRule = New GridFormatRule()
            Dim fcRule As FormatConditionRuleExpression = New FormatConditionRuleExpression()
            gfrRule.ApplyToRow = True
            gfrRule.Column = .Columns("CmoPaySt")
            With fcRule
                .Expression = "[CmoPaySt] = 3"
                .Appearance.BackColor = Color.WhiteSmoke
                .Appearance.ForeColor = Color.Black
                .Appearance.Options.UseBackColor = True
                .Appearance.Options.UseForeColor = True
                .Appearance.Font = New Font(dgvCmoCosMa.Appearance.Row.Font, FontStyle.Strikeout)
                .Appearance.Options.UseFont = True
            End With

            gfrRule.Rule = fcRule
            .FormatRules.Add(gfrRule)
        End With
    End Sub

    Public Sub AddCustomSummary()
    End Sub

    ''' <summary>
    ''' Saves dtPrjQuantity through its table adapter and then recalculates. The grid's RowUpdated
    ''' and RowDeleted handlers call this, so each committed edit or deletion is written
    ''' immediately.
    ''' </summary>
    Public Sub UpdatePrjQuantity()
        modPrirolio.UpdateDatatable(clsCostModel.dtPrjQuantity, clsCostModel.taPrjQuantity, "")
        CalcPrjQuantity()
    End Sub

    Public Sub SetupPrjQuantity()
        ' The same table feeds both the lookup editor and the quantity grid, so rows edited in the
        ' grid appear in the lookup list.
        gluPrjQuantity.DataSource = clsCostModel.dtPrjQuantity

        DefaultRepGridItemLookup(gluPrjQuantity, False)
        With gluPrjQuantity
            ' The lookup stores Id but displays Description. SortIndex 0 on Description orders the
            ' dropdown by it.
            .ValueMember = "Id"
            .DisplayMember = "Description"
            With .View
                With .Columns("UM")
                    .Visible = True
                    .Width = 125
                End With

                With .Columns("Quantity")
                    .Visible = True
                    .Width = 125
                End With

                With .Columns("Description")
                    .Visible = True
                    .Width = 200
                    .SortIndex = 0
                End With
            End With
        End With

        grcPrjQuantity.DataSource = clsCostModel.dtPrjQuantity

        With dgvPrjQuantity
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            ' The lambdas ignore the event arguments, so any row update or delete triggers a full
            ' table save and recalculation.
            AddHandler .RowUpdated, Sub() UpdatePrjQuantity()
            AddHandler .RowDeleted, Sub() UpdatePrjQuantity()
        End With

        colUM.ColumnEdit = rilUm
    End Sub

    Public Sub UpdatePrjPhases()
        clsCostModel.UpdatePhases()
    End Sub

    ''' <summary>
    ''' Pending cell edits in the phases grid are posted first so the import does not run beside an
    ''' uncommitted edit.
    ''' </summary>
    Private Sub btnImportPhases_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportPhases.ItemClick
        ' /* Commit Cell Changes */
        CommitCellChanges(dgvPrjPhases)
        clsCostModel.ImportPhaseDefault()
    End Sub

    ''' <summary>
    ''' Fills the sort and id columns of a new phase row as soon as the row is created, from
    ''' GetMaxValueforGroup over the current project's phases and GetMaxValue over the phase ids.
    ''' </summary>
    Private Sub dgvPrjPhases_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvPrjPhases.InitNewRow
        Dim maxSort As Integer = GetMaxValueforGroup("prjph", "PrjPhSort", "PrjMaId", curProject, 10, 10)
        Dim maxId As Integer = GetMaxValue("prjph", "PrjPhId", 10000)

        Dim drSort As DataRow = dgvPrjPhases.GetDataRow(e.RowHandle)
        drSort("PrjPhSort") = maxSort
        drSort("PrjPhId") = maxId
    End Sub

    ''' <summary>
    ''' Shared KeyDown handler for the three cost-model grids. Delete removes rows through
    ''' DeleteCostModelRows. Enter moves focus down one row and wraps from the last visible row back
    ''' to the first. Any exception from moving focus is discarded.
    ''' </summary>
    Public Sub CostModelKeyDown(sender As Object, e As KeyEventArgs)
        ' The sender is converted implicitly. It is always a GridView because FormatDevGrid
        ' attaches this handler only to GridView KeyDown events.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender

        Select Case e.KeyCode
            Case Keys.Delete
                DeleteCostModelRows()
            Case Keys.Enter

                If view.IsLastVisibleRow Then

                    Try
                        view.MoveFirst()
                    Catch ex As Exception
                    End Try
                Else

                    Try
                        view.MoveNext()
                    Catch ex As Exception
                    End Try
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Reloads the pay-item, cost-item and resource grid layouts from XML resources embedded in the
    ''' executing assembly. It then adds the highlight rules again after all three views are
    ''' restored.
    ''' </summary>
    Public Sub ResetDevGridCmoLayout(grc As DevExpress.XtraGrid.GridControl)
        Dim _assembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
        Dim istmPayItem As System.IO.Stream = _assembly.GetManifestResourceStream("Prirolio.Layout_dgvCmoPayMa.xml")
        Dim istmCosItem As System.IO.Stream = _assembly.GetManifestResourceStream("Prirolio.Layout_dgvCmoCosMa.xml")
        Dim istmResItem As System.IO.Stream = _assembly.GetManifestResourceStream("Prirolio.Layout_dgvCmoResMa.xml")
        dgvCmoPayMa.RestoreLayoutFromStream(istmPayItem)
        dgvCmoCosMa.RestoreLayoutFromStream(istmCosItem)
        dgvCmoResMa.RestoreLayoutFromStream(istmResItem)

        HighlightPayItemRules()
        HighlightWorkTaskRules()

        Try

        Catch ex As Exception
            Dim _stack As New StackTrace(ex, True)
            SubmitException("modGridView", ex, "Layout could not be reset.  Please contact support.", "")
        End Try
    End Sub

    ''' <summary>
    ''' Assigns repository editors to columns and attaches CostModelKeyDown to all three cost-model
    ''' grids. The phase column uses clsCostModel.rilPhase, so the model must exist first.
    ''' </summary>
    Private Sub FormatDevGrid()
        colAlvariaCrBy_RfqMa.ColumnEdit = rilAddFnLnCo
        colAlvariaMoBy_RfqMa.ColumnEdit = rilAddFnLnCo
        colAlvariaCrBy1.ColumnEdit = rilAddFnLnCo
        colAlvariaMoBy1.ColumnEdit = rilAddFnLnCo
        colAlvariaCrBy_Res.ColumnEdit = rilAddFnLnCo
        colAlvariaMoBy_Res.ColumnEdit = rilAddFnLnCo
        colAlvariaCrBy_Cos.ColumnEdit = rilAddFnLnCo
        colAlvariaMoBy_Cos.ColumnEdit = rilAddFnLnCo
        colAlvariaCrBy_PayItem.ColumnEdit = rilAddFnLnCo
        colAlvariaMoBy_PayItem.ColumnEdit = rilAddFnLnCo
        colAlvariaCrByPrjPhase.ColumnEdit = rilAddFnLnCo
        colAlvariaMoByPrjPhase.ColumnEdit = rilAddFnLnCo

        colCmoPayRvwStatus.ColumnEdit = rilCmoPayRvw
        coltdeid_rfqcn.ColumnEdit = rilTrades
        With dgvCmoPayMa
            AddHandler .KeyDown, AddressOf CostModelKeyDown

            With .Columns("CmoPaySuId")
                .ColumnEdit = clsCostModel.rilPhase
            End With

            .Columns("CmoPayUm").ColumnEdit = rilUm
            .Columns("CmoPayCostSource").ColumnEdit = rilCostSource
        End With

        With dgvCmoCosMa
            AddHandler .KeyDown, AddressOf CostModelKeyDown

            colCmoCosMaQ1Um.ColumnEdit = rilUm
            colCmoCosMaQ2Um.ColumnEdit = rilUm
            colCmoCosMaQ3Um.ColumnEdit = rilUm
            colCmoCosSource.ColumnEdit = rilCostSource
            ' The library id cannot be edited in the cost-item grid.
            colCmoCosLibId.OptionsColumn.AllowEdit = False
        End With

        ' rilCmoResource is pointed at rilResLibCodeDesc, so the resource column below edits
        ' through that editor.
        rilCmoResource = rilResLibCodeDesc
        With dgvCmoResMa
            AddHandler .KeyDown, AddressOf CostModelKeyDown

            With .Columns("CmoResLiId")
                .ColumnEdit = rilCmoResource
            End With

            With .Columns("CmoResMaTy")
                .ColumnEdit = rilResType
                ' The resource type is shown through rilResType but cannot be edited.
                .OptionsColumn.AllowEdit = False
            End With
        End With
    End Sub

    ''' <summary>
    ''' Shows a modal phase editor. After it closes, the focused phase's id is written to every
    ''' selected pay item and cascaded to their cost items and resources, and then the three tables
    ''' are saved.
    ''' </summary>
    Private Sub AssignPhases()
        Using dia As New diaUserControl
            Dim ctlPhases As New xucPhases
            dia.Text = "Assign Phase"
            ctlPhases.Parent = dia.pnlMain
            ctlPhases.Dock = DockStyle.Fill

            ctlPhases.grcPrjPhases.DataSource = clsCostModel.dtPhase

            With ctlPhases.dgvPrjPhases
                ' Edits and deletions made inside the dialog are saved at once through
                ' UpdatePrjPhases.
                AddHandler .RowUpdated, Sub() UpdatePrjPhases()
                AddHandler .RowDeleted, Sub() UpdatePrjPhases()
                AddHandler .KeyDown, AddressOf devGridDeleteKey
            End With

            ctlPhases.dgvPrjPhases.OptionsSelection.MultiSelect = False

            Dim btnImportFromTemplate As DevExpress.XtraBars.BarButtonItem = RibbonControl1.Items.CreateButton("Import Phases")
            btnImportFromTemplate.ImageOptions.SvgImage = My.Resources.lowimportance
            ' The dialog's import button calls the model's ImportPhaseDefault directly as its
            ' click handler.
            AddHandler btnImportFromTemplate.ItemClick, AddressOf clsCostModel.ImportPhaseDefault

            dia.pgrDialog.ItemLinks.Add(btnImportFromTemplate)
            dia.ShowDialog()

            With ctlPhases.dgvPrjPhases
                ' The phase comes from the row focused when the dialog closed. A filter row or no
                ' focused row stops the method before any data changes.
                If .IsFilterRow(.FocusedRowHandle) Then
                    XtraMessageBox.Show("This is a Filter Row, please select a grid row and try again.", "Assign Phases")
                    Exit Sub

                ElseIf IsNothing(.GetFocusedDataRow) Then
                    XtraMessageBox.Show("No row is selected, please select a grid row and try again.", "Assign Phases")
                    Exit Sub
                End If

                ' The phase id is converted implicitly to Integer.
                Dim afvPhaseId As Integer = ctlPhases.dgvPrjPhases.GetFocusedDataRow("PrjPhId")
                StartWaitForm("Prirolio", "Loading...")

                ' /* Create arraylist of all DataRow objects for seleted rows */
                Dim alrows As ArrayList = New ArrayList()
                ' Selected rows are captured as DataRow objects before any value changes. This way
                ' the writes do not depend on row handles, which can shift when edited values
                ' re-sort or regroup the view.
                With dgvCmoPayMa
                    Dim selectedRowHandles() As Integer = .GetSelectedRows
                    Dim rHandle As Integer
                    For i As Integer = 0 To selectedRowHandles.Length - 1
                        rHandle = selectedRowHandles(i)
                        ' Negative handles, such as group rows, have no DataRow and are skipped.
                        If rHandle >= 0 Then
                            alrows.Add(.GetDataRow(rHandle))
                        End If
                    Next

                    ' /* Start Update. This will update all linked tables. */
                    Try
                        ' BeginUpdate suppresses redraws during the bulk writes. Finally makes
                        ' sure EndUpdate still runs if a write throws.
                        .BeginUpdate()
                        For i As Integer = 0 To alrows.Count - 1
                            Dim dr As DataRow = CType(alrows(i), DataRow)
                            dr("CmoPaySuId") = afvPhaseId

                            ' /* CmoCosMa */
                            For Each dr2 As DataRow In dr.GetChildRows("cmopayma_cmocosma")
                                ' The cost-item table names its phase column PrjPhaId, while the
                                ' resource table below uses PrjPhId.
                                dr2("PrjPhaId") = afvPhaseId

                                ' /* CmoResMa */
                                For Each dr3 As DataRow In dr2.GetChildRows("cmocosma_cmoresma")
                                    dr3("PrjPhId") = afvPhaseId

                                Next
                            Next
                        Next
                    Finally
                        .EndUpdate()
                    End Try
                End With

                ' /* Update Pay Item & Phases Datatable */
                clsCostModel.UpdatePayItems()
                ' Saves are issued in the order pay items, cost items, resources, matching the
                ' order of the parent-to-child relations changed above.
                clsCostModel.UpdateCostItems()
                clsCostModel.UpdateResources()
                StopWaitForm()
            End With
        End Using
    End Sub

End Class
