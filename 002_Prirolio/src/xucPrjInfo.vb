' Shows a DevExpress project grid in one of three modes chosen by gridType before the control
' loads: 1 is an editable project list with saved layouts that saves each change, 2 is a single
' project info view whose target markup, fee and price fields recalculate one another and the cost
' model, and 3 is a read-only lookup of projects filtered by status. Load binds the data, editors
' and formats. Cell and row events then commit edits, save through UpdateProjects and pass the
' chosen project to the caller, the dialog or the report screen. CellValueChanging stores the old
' status in OldStatus before CellValueChanged commits the row.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports MySqlConnector
Imports DevExpress.Utils
Imports CaltaBex

Partial Public Class xucPrjInfo


	''' <summary>
	''' Grid mode (1, 2 or 3) read in Load and in every grid event; it must be set before the
	''' control loads.
	''' </summary>
	Public gridType As Integer
	''' <summary>
	''' Status value used only in mode 3 to filter prjma rows by PrjStPhId.
	''' </summary>
	Public prjLookupStatus As Integer = 1
	Public clsCostModel As ClsPrjCmo
	Public prjDirectory As String
	''' <summary>
	''' Status held in the editor just before a PrjStPhId edit, so code outside the grid can compare
	''' it with the new value.
	''' </summary>
	Public OldStatus As Integer

	Dim PrjUser As frmPrjUser
	''' <summary>
	''' Copy of the grid layout as designed, taken before any saved layout is applied.
	''' </summary>
	Private strLayoutDefault As System.IO.Stream

	Private Sub xucPrjInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' The stream is rewound after saving so that a later read starts at the beginning rather
		' than at the end of the data.
		Me.strLayoutDefault = New System.IO.MemoryStream()
		dgvProjects.SaveLayoutToStream(strLayoutDefault)
		strLayoutDefault.Seek(0, System.IO.SeekOrigin.Begin)

		AddHandler dgvProjects.GotFocus, AddressOf dgv_GotFocus
		ActiveGridView = dgvProjects
		parGrc.Value = grcProjects.Name
		Select Case gridType
			Case 1
				grcProjects.DataSource = dtProjects
				grcProjects.UseEmbeddedNavigator = True
				dgvProjects.ViewCaption = "Projects"
				' The layout query uses ViewCaption, so the caption must be set first; it returns
				' global layouts plus those added by the current user.
				Dim PrjCaption As String = "SELECT * FROM vwgrids WHERE AlvariaGridName='" & dgvProjects.ViewCaption & "' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
				DropDowns.SetupGridLayouts(dtPriroLioLayouts, rilPriroLioLayouts, PrjCaption, taPriroLioLayouts)
				AddHandler dgvProjects.KeyDown, AddressOf devGridEnterKey
			Case 2
				dgvProjects.ViewCaption = "Project Info"
				Dim PrjCaption As String = "SELECT * FROM vwgrids WHERE AlvariaGridName='" & dgvProjects.ViewCaption & "' AND (alvaria_grid_Global=1 OR alvaria_grid_AddCoCnId=" & curUser & ") ORDER BY alvaria_grid_Desc"
				DropDowns.SetupGridLayouts(dtPrjInfoLayouts, rilPrjInfoLayouts, PrjCaption, taPrjInfoLayouts)
			Case 3
				Dim dsPrjLookup As New DataSet
				Dim dtPrjLookup As New DataTable
				Dim daPrjLookup As New MySqlDataAdapter
				Dim sqlPrjLookup As String
				' Mode 3 loads its own table rather than dtProjects, so lookup rows never reach
				' the project save path.
				sqlPrjLookup = "SELECT * FROM prjma WHERE PrjStPhId=" & prjLookupStatus
				devart_mysql.LoadData(dsPrjLookup, dtPrjLookup, daPrjLookup, sqlPrjLookup, "prjma", True)
				grcProjects.DataSource = dtPrjLookup
				dgvProjects.OptionsBehavior.Editable = False
				dgvProjects.OptionsView.ShowAutoFilterRow = True
				dgvProjects.ViewCaption = "Project Lookup"
				dgvProjects.ShowFindPanel()
		End Select

		If Not UserAdmin Then
		Else

		End If

		' An empty projectMask keeps the column's default format; otherwise the project id is
		' shown through the custom mask.
		If projectMask = "" Then
		Else
			colPrjMaId.DisplayFormat.FormatString = projectMask
			colPrjMaId.DisplayFormat.FormatType = FormatType.Custom
		End If

		' Columns share repository editors: three use rilEmployees and four use rilAddCompany, so
		' changing one of those editors changes every column that uses it.
		colPrjMaOwn.ColumnEdit = rilAddCompany
		colPrjStPhId.ColumnEdit = gluPrjStPh
		colPrjTyId.ColumnEdit = gluPrjType
		colPrjMaEstId.ColumnEdit = rilEmployees
		colPrjMaEstAssId.ColumnEdit = rilEmployees
		colPrjMaPrjManId.ColumnEdit = rilEmployees
		colPrjMaLender.ColumnEdit = rilAddCompany
		colPrjMaBond.ColumnEdit = rilAddCompany
		colPrjMaContract.ColumnEdit = rilAddCompany
		colPrjStateId.ColumnEdit = rilPrjState
		colAlvariaCrBy.ColumnEdit = rilAddUsers
		colAlvariaMoBy.ColumnEdit = rilAddUsers
		colPrjPriority.ColumnEdit = rilPrjPriority

		RepositoryItemDateEdit1.CalendarTimeEditing = DefaultBoolean.True
		RepositoryItemDateEdit1.Mask.EditMask = "MM/d/yyyy hh:mm tt"
		' Empty dates open the calendar at defDateTime instead of today.
		RepositoryItemDateEdit1.NullDateCalendarValue = defDateTime
	End Sub

	''' <summary>
	''' Perform calculations based on the value entered.
	''' </summary>
	Private Sub dgvProjects_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvProjects.CellValueChanged
		Dim grdView As DevExpress.XtraGrid.Views.Grid.GridView = sender
		Dim drTarget As DataRow = grdView.GetDataRow(e.RowHandle)
		Dim intPrjId As Integer = grdView.GetFocusedRowCellValue(colPrjMaId)

		Select Case gridType
			Case 1
				' A status change is committed at once, which raises RowUpdated and so saves the
				' row in mode 1.
				If e.Column.FieldName = "PrjStPhId" Then
					Me.dgvProjects.UpdateCurrentRow()
				End If
			Case 2
				Select Case e.Column.Name

					Case colPrjMaTargetMarkup.Name
						' The markup is entered as a percent: with 10 and a total cost of 5000, m
						' = 0.10, fee = 500 and price = 5500. Results are written as "n4" strings,
						' for example "5,500.0000".
						Dim m As Decimal = e.Value / 100
						Dim f As Decimal = m * grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost)
						Dim p As Decimal = f + grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost)

						clsCostModel.targetMarkup = m
						drTarget.Item("PrjMaTargetFee") = f.ToString("n4")
						drTarget.Item("PrjMaTargetPrice") = p.ToString("n4")

						' The row is committed before the cost model recalculates.
						grdView.UpdateCurrentRow()
						clsCostModel.CalcPrjMaster(False, "", False)

					Case colPrjMaTargetFee.Name
						' A zero total cost would divide by zero, so the edit is kept but nothing
						' is recalculated.
						If grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost) = 0 Then
							XtraMessageBox.Show("Project has not cost, can not calculate Markup.", colPrjMaTargetFee.Caption)
							Exit Sub
						End If
						' Fee 500 on cost 5000 gives m = 10 (percent); the model gets 0.10 and the
						' price becomes 5500.
						Dim m As Decimal = (e.Value / grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost)) * 100
						clsCostModel.targetMarkup = m / 100
						Dim p As Decimal = e.Value + grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost)

						drTarget.Item("PrjMaTarget") = m.ToString("n4")
						drTarget.Item("PrjMaTargetPrice") = p.ToString("n4")

						grdView.UpdateCurrentRow()
						clsCostModel.CalcPrjMaster(False, "", False)
					Case colPrjMaTargetPrice.Name
						If grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost) = 0 Then
							XtraMessageBox.Show("Project has not cost, can not calculate Markup.", colPrjMaTargetFee.Caption)
							Exit Sub
						End If
						' Price 5500 on cost 5000 gives m = 0.10; the grid shows 10 as the markup
						' and 500 as the fee.
						Dim m As Decimal = (e.Value - grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost)) / grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost)
						clsCostModel.targetMarkup = m
						Dim f As Decimal = e.Value - grdView.GetRowCellValue(grdView.FocusedRowHandle, colPrjMaTotCost)

						drTarget.Item("PrjMaTarget") = (m * 100).ToString("n4")
						drTarget.Item("PrjMaTargetFee") = f.ToString("n4")

						grdView.UpdateCurrentRow()
						clsCostModel.CalcPrjMaster(False, "", False)

				End Select

		End Select

		' This runs in every mode: an edit to any of the three employee columns commits the row at
		' once.
		Select Case e.Column.FieldName

			Case colPrjMaEstId.FieldName
				If IsDBNull(grdView.GetFocusedRowCellValue(colPrjMaEstId)) Then
				Else
					Dim rEstId As Integer = grdView.GetFocusedRowCellValue(colPrjMaEstId)
				End If
				Me.dgvProjects.UpdateCurrentRow()

			Case colPrjMaEstAssId.FieldName
				If IsDBNull(grdView.GetFocusedRowCellValue(colPrjMaEstAssId)) Then
				Else
					Dim rEstAssId As Integer = grdView.GetFocusedRowCellValue(colPrjMaEstAssId)
				End If
				Me.dgvProjects.UpdateCurrentRow()

			Case colPrjMaPrjManId.FieldName
				If IsDBNull(grdView.GetFocusedRowCellValue(colPrjMaPrjManId)) Then
				Else
					Dim rPrjManID As Integer = grdView.GetFocusedRowCellValue(colPrjMaPrjManId)
				End If

				Me.dgvProjects.UpdateCurrentRow()
		End Select

	End Sub

	''' <summary>
	''' Capture row doubleclick, or row touch.
	''' </summary>
	Private Sub dgvProjects_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvProjects.RowClick
		Dim blnValid As Boolean = True
		If Not UserAdmin Then
			' Non-admin users need a permission row keyed on 11 and their user id. Without one the
			' click is ignored.
			If IsNothing(dtCurUserPermissions.Rows.Find({11, curUser})) Then
				Exit Sub
			End If
		Else
		End If

		Select Case gridType

			Case 1
				If e.Button = Windows.Forms.MouseButtons.Right Then
					Exit Sub

				Else
					If e.Clicks = 2 Then
						' Because blnValid is always True, the second branch runs when PrjUser is
						' in select mode and closes it with OK. Otherwise the double-click opens
						' the cost model.
						Select Case PrjUser.diaPrjSelect
							Case False
								Dim pt As GridHitInfo = dgvProjects.CalcHitInfo(grcProjects.PointToClient(Cursor.Position))
								' Group rows have no data row, so double-clicking one does
								' nothing.
								If pt.InGroupRow = True Then
									Exit Select
								Else
									Select Case pt.HitTest
										Case GridHitTest.Row
											Dim intPrjId As Integer = dgvProjects.GetFocusedDataRow.Item("PrjMaId")
											OpenCostModel(intPrjId, 0, 0)
										' Inside a cell, only the project id column opens the cost
										' model, which leaves the other cells free for editing.
										Case GridHitTest.RowCell
											If pt.Column.FieldName = colPrjMaId.FieldName Then
												Dim intPrjId As Integer = dgvProjects.GetFocusedDataRow.Item("PrjMaId")
												OpenCostModel(intPrjId, 0, 0)
											End If
									End Select

								End If
							Case blnValid
								PrjUser.DialogResult = DialogResult.OK
								PrjUser.Close()
						End Select
					End If
				End If

			Case 2
		End Select
	End Sub

	''' <summary>
	''' Update original dataset after record has been deleted.
	''' </summary>
	Private Sub dgvProjects_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvProjects.RowDeleted
		Select Case gridType
			Case 1
				' Only mode 1 saves deletions; in the other modes the deletion stays in the bound
				' table.
				UpdateProjects()
		End Select

	End Sub

	''' <summary>
	''' Update alvaria values, and update original dataset after record has been changed.
	''' </summary>
	Private Sub dgvProjects_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvProjects.RowUpdated
		Select Case gridType
			Case 1
				' The modification fields are stamped on the focused row before the save so that
				' they are written with it.
				AlvariaMoByValuesDataRow(dgvProjects.GetFocusedDataRow)
				UpdateProjects()
		End Select
	End Sub

	''' <summary>
	''' Stops the grid layout from changing the keepfocusedrow setting to default.
	''' </summary>
	Private Sub dgvProjects_LayoutUpgrade(sender As Object, e As LayoutUpgradeEventArgs) Handles dgvProjects.LayoutUpgrade
		' Restoring a saved layout can change this option, so it is set again after every layout
		' upgrade.
		dgvProjects.OptionsBehavior.KeepFocusedRowOnUpdate = False
	End Sub

	''' <summary>
	''' Set the Project number for the report lookup screen
	''' </summary>
	Private Sub dgvProjects_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles dgvProjects.SelectionChanged
		Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView = sender
		' The report project id changes only when ValidateGridRow accepts the row, so an invalid
		' selection keeps the previous id.
		If ValidateGridRow(gridview, "Report", False) = True Then
			RptProjectId = Me.dgvProjects.GetFocusedRowCellValue(colPrjMaId)
		End If
	End Sub

	Private Sub dgvProjects_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles dgvProjects.CellValueChanging
		Dim grdView As DevExpress.XtraGrid.Views.Grid.GridView = sender

		Select Case e.Column.FieldName
			Case "PrjStPhId"
				' The old value is taken from the active editor, because by CellValueChanged the
				' row already holds the new status.
				OldStatus = grdView.ActiveEditor.OldEditValue
		End Select

	End Sub
End Class
