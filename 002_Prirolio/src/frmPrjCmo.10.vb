' Grid layout handling and pay-item recalculation for the cost-model form, which shows a pay-item
' master grid (dgvCmoPayMa) with two detail grids (dgvCmoCosMa and dgvCmoResMa). Layouts of all
' three views are serialized into one layout DataRow, or restored from three default streams that
' are rewound after each use. Cell edits in the master grid are first posted to the underlying
' DataRow and sent through UpdatePayItems. Only then is the row or its cost children recalculated,
' and the whole project is recalculated last. RowUpdated and ColumnUpdated carry the edited row
' and column from the event handler into those calculations.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex
Imports System.IO

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Default layouts for the three views, read by btnLayoutReset. Each is rewound to position 0
    ''' after a restore so the next reset reads it from the start.
    ''' </summary>
    Dim strLayoutDefaultPay As Stream
    Dim strLayoutDefaultCos As Stream
    Dim strLayoutDefaultRes As Stream

    ''' <summary>
    ''' gridLayoutId is ByRef so the caller receives the id of a newly created layout. When no
    ''' layout row exists, the user's LayoutCostModel is cleared and persisted before the user is
    ''' asked whether to create one. Any exception is reported with a message and not rethrown.
    ''' </summary>
    Public Sub SaveDevCmoGridLayout(ByVal grc As DevExpress.XtraGrid.GridControl, ByRef gridLayoutId As Integer)
        Try
            Dim drLayout As DataRow = bidcrm.GetLayoutRow(gridLayoutId)

            If IsNothing(drLayout) Then
                modPrirolio.drUser("LayoutCostModel") = DBNull.Value
                modPrirolio.UpdateUserProfile()
                Dim Dialog = XtraMessageBox.Show("No Grid Is selected, Do you want To create a New Layout For this Grid?",
                                                 "Save Grid", MessageBoxButtons.YesNo)
                If Dialog = DialogResult.Yes Then
                    ' The new id is written back into the ByRef parameter before the layout is
                    ' created, so the caller sees it even if creation fails.
                    gridLayoutId = MySqlConnections.GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000)
                    CreateNewCmoGridLayout(gridLayoutId)
                Else : Exit Sub
                End If
            Else
                ' Assign(..., False) copies view settings into throwaway views, so clearing
                ' filters, the auto-filter row and captions changes only what gets saved, not the
                ' grids on screen.
                Dim dgvLocal As New GridView
                Dim dgvLocalChildCos As New GridView
                Dim dgvLocalChildRes As New GridView
                dgvLocal.Assign(dgvCmoPayMa, False)
                dgvLocalChildCos.Assign(dgvCmoCosMa, False)
                dgvLocalChildRes.Assign(dgvCmoResMa, False)
                With dgvLocal
                    .ActiveFilter.Clear()
                    .OptionsDetail.EnableMasterViewMode = True
                    .OptionsView.ShowAutoFilterRow = False
                    .OptionsView.ShowViewCaption = False
                End With
                With dgvLocalChildCos
                    .ActiveFilter.Clear()
                    .OptionsDetail.EnableMasterViewMode = True
                    .OptionsView.ShowAutoFilterRow = False
                    .OptionsView.ShowViewCaption = False
                End With
                With dgvLocalChildRes
                    .ActiveFilter.Clear()
                    .OptionsDetail.EnableMasterViewMode = True
                    .OptionsView.ShowAutoFilterRow = False
                    .OptionsView.ShowViewCaption = False
                End With
                'Save Parent
                Dim MemoryStream = New MemoryStream()
                ' SaveLayoutToStream leaves the position at the end of the stream, so the Seek to
                ' 0 below is needed or ReadToEnd would return an empty string.
                dgvLocal.SaveLayoutToStream(MemoryStream)
                Dim sR = New StreamReader(MemoryStream)
                MemoryStream.Seek(0, SeekOrigin.Begin)
                Dim str3 As String = sR.ReadToEnd()
                drLayout("alvaria_grid_Layout") = str3
                'Save Child 1
                Dim memoryStreamChildCos = New MemoryStream()
                dgvLocalChildCos.SaveLayoutToStream(memoryStreamChildCos)
                Dim sRChild1 = New StreamReader(memoryStreamChildCos)
                memoryStreamChildCos.Seek(0, SeekOrigin.Begin)
                Dim strChild1 As String = sRChild1.ReadToEnd()
                drLayout("alvaria_grid_Layout_Child_1") = strChild1
                'Save Child 2
                Dim memoryStreamChildRes = New MemoryStream()
                dgvLocalChildRes.SaveLayoutToStream(memoryStreamChildRes)
                Dim sRChild2 = New StreamReader(memoryStreamChildRes)
                memoryStreamChildRes.Seek(0, SeekOrigin.Begin)
                Dim strChild2 As String = sRChild2.ReadToEnd()
                drLayout("alvaria_grid_Layout_Child_2") = strChild2
                modProjects.UpdateGridLayout()
            End If

        Catch ex As Exception
            XtraMessageBox.Show("Could Not save layout, please remove And Try again.")
        End Try
    End Sub

    ''' <summary>
    ''' Handles the save-new ribbon button.
    ''' </summary>
    Private Sub btnLayoutSaveNew_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLayoutSaveNew.ItemClick

    End Sub
    ''' <summary>
    ''' RestoreLayoutFromStream reads each stream to its end, so every stream is rewound straight
    ''' after use. Column settings are reapplied last because the restore replaces them.
    ''' </summary>
    Private Sub btnLayoutReset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLayoutReset.ItemClick
        dgvCmoPayMa.RestoreLayoutFromStream(strLayoutDefaultPay)
        strLayoutDefaultPay.Seek(0, SeekOrigin.Begin)
        dgvCmoCosMa.RestoreLayoutFromStream(strLayoutDefaultCos)
        strLayoutDefaultCos.Seek(0, SeekOrigin.Begin)
        dgvCmoResMa.RestoreLayoutFromStream(strLayoutDefaultRes)
        strLayoutDefaultRes.Seek(0, SeekOrigin.Begin)
        CostModelColumnSettings()
    End Sub

    ''' <summary>
    ''' Stores the layout chosen in beiDevGridLayouts as the user's default cost-model layout and
    ''' saves the profile. A DBNull selection is rejected first.
    ''' </summary>
    Private Sub btnLayoutDefault_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLayoutDefault.ItemClick
        If IsDBNull(beiDevGridLayouts.EditValue) Then
            XtraMessageBox.Show("Please Select a layout And Try again.")
            Exit Sub
        End If
        Dim intLayout As Integer = beiDevGridLayouts.EditValue
        modPrirolio.drUser("LayoutCostModel") = intLayout
        modPrirolio.UpdateUserProfile()
    End Sub

    Private Sub btnCosImportPS_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCosImportPS.ItemClick
        ImportFromPlanswift("Work Item")
    End Sub

    ''' <summary>
    ''' Recalculation happens inside BeginUpdate/EndUpdate and can rebuild the rows. The focused pay
    ''' item is therefore remembered by CmoPayId, not by row handle, and its expanded state is saved
    ''' too, so both can be restored afterwards.
    ''' </summary>
    Private Sub btnCalcProject_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcProject.ItemClick
        bidcrm.StartWaitForm("Calculating Project", "Loading...")
        Dim FocusedRowPayId As Object = Nothing
        Dim FocusedRowPayMasterExpanded As Boolean
        If dgvCmoPayMa.FocusedRowHandle >= 0 Then
            FocusedRowPayId = dgvCmoPayMa.GetFocusedRowCellValue("CmoPayId")
            FocusedRowPayMasterExpanded = dgvCmoPayMa.GetMasterRowExpanded(dgvCmoPayMa.FocusedRowHandle)
        End If
        dgvCmoPayMa.BeginUpdate()
        ' On failure the wait form is closed before the message box so the message is not hidden.
        ' StopWaitForm is then called again at the end of the method.
        Try : clsCostModel.CalcPrjMaster(False, "", False)
        Catch ex As Exception
            bidcrm.StopWaitForm()
            XtraMessageBox.Show("Could not calculate the project, totals may be incomplete." & vbCrLf & ex.Message)
        End Try
        dgvCmoPayMa.EndUpdate()
        If FocusedRowPayId IsNot Nothing Then
            ' LocateByValue returns a negative handle when the id is gone after recalculation. In
            ' that case focus is simply not restored.
            Dim rowHandle As Integer = dgvCmoPayMa.LocateByValue("CmoPayId", FocusedRowPayId)
            If rowHandle >= 0 Then
                dgvCmoPayMa.ClearSelection()
                dgvCmoPayMa.FocusedRowHandle = rowHandle
                dgvCmoPayMa.SelectRow(rowHandle)
                dgvCmoPayMa.MakeRowVisible(rowHandle)
                If FocusedRowPayMasterExpanded Then
                    dgvCmoPayMa.ExpandMasterRow(rowHandle)
                End If
            End If
        End If
        bidcrm.StopWaitForm()
    End Sub
    Private Sub btnPrjClean_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjClean.ItemClick
        StandardModule.CleanPayItems(curProject)
    End Sub

    ''' <summary>
    ''' CalcType selects which values are treated as inputs and which are derived. For example,
    ''' "Unit Price" recomputes the pay total, while "Total Price" derives the unit price back from
    ''' the total. The row is changed in place.
    ''' </summary>
    Public Sub CalcPayItemRow(ByRef dr As DataRow, ByVal CalcType As String)
        Dim Qty As Decimal = dr("CmoPayQt")
        Select Case CalcType
            ' Each plug category total is Qty times its unit price. The cost unit price is the sum
            ' of the five category unit prices, and the cost total is Qty times that sum. Example:
            ' Qty 10 with labor 2, equipment 1, material 3, sub 0 and other 0 gives a unit price
            ' of 6 and a total of 60.
            Case "Qty"
                'Update totals
                dr(colCmoPayCostPlugLabTot.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colCmoPayCostPlugLabUp.FieldName)))
                dr(colCmoPayCostPlugEqpTot.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colCmoPayCostPlugEqpUp.FieldName)))
                dr(colCmoPayCostPlugMatTot.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colCmoPayCostPlugMatUp.FieldName)))
                dr(colCmoPayCostPlugSubTot.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colCmoPayCostPlugSubUp.FieldName)))
                dr(colCmoPayCostPlugOthTot.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colCmoPayCostPlugOthUp.FieldName)))
                dr(colCmoPayCostPlug.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colCmoPayCostPlugUp.FieldName)))
                dr(colManhoursPlug.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colManhoursQtyPlug.FieldName)))

                'Update UP
                Dim newUP As Decimal = dr(colCmoPayCostPlugLabUp.FieldName) + dr(colCmoPayCostPlugEqpUp.FieldName) + dr(colCmoPayCostPlugMatUp.FieldName) + dr(colCmoPayCostPlugSubUp.FieldName) + dr(colCmoPayCostPlugOthUp.FieldName)
                'CostItems
                Dim newTot As Decimal = Qty * newUP
                dr(colCmoPayCostTot.FieldName) = newTot
                dr(colCmoPayCostUp.FieldName) = newUP
                'Update Items
                dr(colCmoPayTot.FieldName) = dr(colCmoPayUp.FieldName) * dr(colCmoPayQt.FieldName)
            Case "Unit Price"
                'update total
                dr(colCmoPayTot.FieldName) = CostModel.CalcTotal(CDec(dr(colCmoPayUp.FieldName)), CDec(dr(colCmoPayQt.FieldName)))

            Case "Total Price"
                'update unit price
                dr(colCmoPayUp.FieldName) = CostModel.CalcUnit(CDec(dr(colCmoPayTot.FieldName)), CDec(dr(colCmoPayQt.FieldName)))

            ' Category totals are rebuilt from their unit prices. The aggregate plug unit price
            ' and total are then set from the sum of the category unit prices, and plug manhours
            ' are recalculated last so they use the new labor total.
            Case "Plug Unit"
                'update the total from unit cost
                dr(colCmoPayCostPlugLabTot.FieldName) = CostModel.CalcTotal(Qty, CDec(dr(colCmoPayCostPlugLabUp.FieldName)))
                dr(colCmoPayCostPlugEqpTot.FieldName) = CostModel.CalcTotal(Qty, CDec(dr(colCmoPayCostPlugEqpUp.FieldName)))
                dr(colCmoPayCostPlugMatTot.FieldName) = CostModel.CalcTotal(Qty, CDec(dr(colCmoPayCostPlugMatUp.FieldName)))
                dr(colCmoPayCostPlugSubTot.FieldName) = CostModel.CalcTotal(Qty, CDec(dr(colCmoPayCostPlugSubUp.FieldName)))
                dr(colCmoPayCostPlugOthTot.FieldName) = CostModel.CalcTotal(Qty, CDec(dr(colCmoPayCostPlugOthUp.FieldName)))

                dr(colCmoPayCostPlug.FieldName) = CostModel.CalcTotal(Qty, CostModel.ValidateDecimal(dr(colCmoPayCostPlugUp.FieldName)))
                Dim newUp As Decimal = dr(colCmoPayCostPlugLabUp.FieldName) + dr(colCmoPayCostPlugEqpUp.FieldName) + dr(colCmoPayCostPlugMatUp.FieldName) + dr(colCmoPayCostPlugSubUp.FieldName) + dr(colCmoPayCostPlugOthUp.FieldName)
                'Get Total
                Dim newTot As Decimal = Qty * newUp
                ' This replaces the value written above. Example: Qty 4 with category unit prices
                ' 5, 2, 0, 3 and 0 gives a plug unit price of 10 and a plug total of 40.
                dr(colCmoPayCostPlug.FieldName) = newTot
                'Set Unit
                dr(colCmoPayCostPlugUp.FieldName) = newUp
                'update Cost UP

                Select Case dr(colCmoPayCostSource.FieldName)
                    ' Only cost source 2 mirrors the plug values into the cost unit price and
                    ' total. Source 1, and any other value, leaves the cost fields as they are.
                    Case 1
                    Case 2
                        dr(colCmoPayCostTot.FieldName) = newTot
                        dr(colCmoPayCostUp.FieldName) = newUp
                End Select
                'Update the plug hours based on the plug rate
                CalcPayItemPlugManhours(dr)
            ' Each category unit price is derived as its total divided by Qty via CalcUnit. The
            ' aggregate plug fields are left unchanged here.
            Case "Plug Total"
                dr(colCmoPayCostPlugLabUp.FieldName) = CostModel.CalcUnit(CDec(dr(colCmoPayCostPlugLabTot.FieldName)), Qty)
                dr(colCmoPayCostPlugEqpUp.FieldName) = CostModel.CalcUnit(CDec(dr(colCmoPayCostPlugEqpTot.FieldName)), Qty)
                dr(colCmoPayCostPlugMatUp.FieldName) = CostModel.CalcUnit(CDec(dr(colCmoPayCostPlugMatTot.FieldName)), Qty)
                dr(colCmoPayCostPlugSubUp.FieldName) = CostModel.CalcUnit(CDec(dr(colCmoPayCostPlugSubTot.FieldName)), Qty)
                dr(colCmoPayCostPlugOthUp.FieldName) = CostModel.CalcUnit(CDec(dr(colCmoPayCostPlugOthTot.FieldName)), Qty)

                CalcPayItemPlugManhours(dr)
        End Select
    End Sub
    ''' <summary>
    ''' Manhours start from the stored value. A nonzero labor rate overrides them with labor total ÷
    ''' rate. When the resulting manhours are nonzero, the rate is then recomputed as labor total ÷
    ''' manhours, along with manhours per unit and units per manhour. Example: labor total 500 at
    ''' rate 50 gives 10 manhours; with Qty 20 that is 0.5 manhours per unit and 2 units per
    ''' manhour. With a rate of 0, 8 stored manhours and a labor total of 400, the rate becomes 50.
    ''' </summary>
    Public Sub CalcPayItemPlugManhours(dr As DataRow)
        'Get the Manhours
        Dim Manhours As Decimal = dr(colManhoursPlug.FieldName)
        'get the Qty of Pay Items
        Dim qty As Decimal = dr(colCmoPayQt.FieldName)
        'Checks if the rate Is empty
        If IsDBNull(dr(colPlugLaborRate_Pay.FieldName)) Then
            ' A null rate is set to 0 and the breakdown is skipped, so the stored manhours are
            ' kept unchanged.
            dr(colPlugLaborRate_Pay.FieldName) = 0
        Else
            'Checks if the rate Is 0
            If dr(colPlugLaborRate_Pay.FieldName) = 0 Then
            Else
                'Calculate the manhours from the labor total
                Manhours = dr(colCmoPayCostPlugLabTot.FieldName) / dr(colPlugLaborRate_Pay.FieldName) 'PlugLabTot / Rate
            End If
            'Check if the manhours are 0
            If Manhours = 0 Then
            Else
                'calculate the new rate
                dr(colPlugLaborRate_Pay.FieldName) = dr(colCmoPayCostPlugLabTot.FieldName) / Manhours
                'Calculate Manhours and Qty: Daily Breakdown
                Dim DailyNewManhours As Decimal = CostModel.CalcUnit(Manhours, qty)
                Dim DailyNewQty As Decimal = CostModel.CalcUnit(qty, Manhours)
                dr(colManhoursQtyPlug.FieldName) = DailyNewManhours
                dr(colQtyManhoursPlug.FieldName) = DailyNewQty
            End If
        End If

        ' This runs on every path, so the manhours value is always written back, changed or not.
        dr(colManhoursPlug.FieldName) = Manhours
    End Sub

    ''' <summary>
    ''' Negative row handles, such as the new-item row or group rows, are ignored. The edit is
    ''' posted to the DataRow and pushed through UpdatePayItems before any calculation, so the
    ''' calculations read the new value.
    ''' </summary>
    Private Sub dgvCmoPayMa_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCmoPayMa.CellValueChanged
        If e.RowHandle < 0 Then Exit Sub
        Dim view As GridView = CType(sender, GridView)
        Dim r As DataRowView = TryCast(view.GetRow(e.RowHandle), DataRowView)
        RowUpdated = r.Row
        If r Is Nothing Then Exit Sub
        bidcrm.StartWaitForm("Updating Pay Items", "Loading...")
        If view.PostEditor() Then
            view.UpdateCurrentRow()
        End If
        clsCostModel.UpdatePayItems()
        ColumnUpdated = e.Column
        ' Editing RouteDurationMinutes feeds the child cost items rather than recalculating the
        ' pay row.
        If e.Column.FieldName <> "RouteDurationMinutes" Then
            CostModel.CalcPayItemDataRow(RowUpdated, ColumnUpdated.FieldName, ColumnUpdated.Tag, clsCostModel.DT_CmoPayMa, clsCostModel.TA_CmoPayMa, clsCostModel.dtPrjQuantity)
        Else
            ' A Nothing value is treated as DBNull, and a null route duration leaves the child
            ' cost items untouched.
            Dim valUpdated As Object = If(e.Value Is Nothing, DBNull.Value, e.Value)
            If Not IsDBNull(valUpdated) Then UpdateProductionSources(RowUpdated, valUpdated)
        End If
        clsCostModel.CalcPrjMaster(False, "", False)
        bidcrm.StopWaitForm()
    End Sub
    ''' <summary>
    ''' Child cost rows are found through the relation named by the cost view's LevelName. Only rows
    ''' whose ProductionSource equals "RouteDurationMinutes" (case-insensitive) get the new minutes,
    ''' and their hours are recalculated as CmoCosMaQ1 × minutes ÷ 60. Example: a CmoCosMaQ1 of 30
    ''' and 12 minutes gives 360 ÷ 60 = 6 hours. UpdateCostItems runs once, after the loop.
    ''' </summary>
    Private Sub UpdateProductionSources(parentDatarow As DataRow, newRouteDuration As Decimal)
        Dim CostChilds() As DataRow = parentDatarow.GetChildRows(dgvCmoCosMa.LevelName)
        For Each dr As DataRow In CostChilds
            If String.Equals(Convert.ToString(dr("ProductionSource")), "RouteDurationMinutes", StringComparison.OrdinalIgnoreCase) Then
                dr("WorkMinutesPerQty") = newRouteDuration
                Dim productionrate = CDec(dr("CmoCosMaQ1"))
                Dim manHour = CDec((productionrate * Convert.ToDecimal(newRouteDuration)) / 60)
                dr("CmoCosMaHr") = manHour
            End If
        Next
        clsCostModel.UpdateCostItems()
    End Sub

    ''' <summary>
    ''' The column edited last, set in dgvCmoPayMa_CellValueChanged. Its FieldName and Tag tell
    ''' CalcPayItemDataRow which value was changed.
    ''' </summary>
    Private ColumnUpdated As GridColumn

End Class
