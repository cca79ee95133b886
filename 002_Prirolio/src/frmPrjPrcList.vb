' Lists and edits the processes of one project, chosen by prjNu, as a master-detail grid of
' processes, steps, instructions and responsibility assignments. On load each level is read into
' its own DataTable through its own adapter. The tables are then linked in one DataSet by
' relations that cascade deletes, and the grid is bound to the process table. Updating or deleting
' a row at any of the four levels writes all four editable tables back through UpdateProcess. New
' rows get a sequence number when created and a key from GetMaxValue when validated, and toolbar
' and popup actions delete rows, refresh, show an instruction image or open a diagram form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports MySqlConnector
Imports CaltaBex
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Public Class frmPrjPrcList
    ''' <summary>
    ''' Must be set before the form loads, because every query and the PrjMaId default value read
    ''' it.
    ''' </summary>
    Public prjNu As Integer
    ''' <summary>
    ''' Holds all five tables so that the relations built on load can link them and cascade deletes
    ''' between them.
    ''' </summary>
    Dim ds_prcma As New DataSet
    Dim dt_prcma As New DataTable
    Dim ta_prcma As New MySqlDataAdapter
    Dim key_prcma As String = "PrcMaId"
    Dim tbl_prcma As String = "prcma"
    Dim dt_prcsteps As New DataTable
    Dim ta_prcsteps As New MySqlDataAdapter
    Dim dt_prcins As New DataTable
    Dim ta_prcins As New MySqlDataAdapter
    Dim dt_prcstepsrespassign As New DataTable
    Dim ta_prcstepsrespassign As New MySqlDataAdapter
    Dim dt_prcins_image As New DataTable
    Dim ta_prcins_image As New MySqlDataAdapter
    Private Sub frmPrjPrcList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each query filters by the same project, so all tables hold only this project's rows.
        ' That matters because the relations added below check these rows against each other.
        Dim strsql_ma As String = "SELECT * FROM prcma WHERE PrjMaId=" & prjNu
        Dim strsql_steps As String = "SELECT * FROM prcsteps WHERE PrjMaId=" & prjNu
        Dim strsql_prcstepsrespassign As String = "SELECT * FROM prcrespassign WHERE PrjMaId=" & prjNu
        Dim strsql_instructions As String = "SELECT * FROM prcins WHERE PrjMaId=" & prjNu
        ' Unlike the other queries, this one does not filter by project and reads only the id and
        ' image columns.
        Dim strsql_prcinsimage As String = "SELECT PrcInsId,PrcInsImage FROM prcins WHERE PrcInsId=0"

        LoadDataTable(dt_prcma, ta_prcma, strsql_ma, True)
        ds_prcma.Tables.Add(dt_prcma)
        Dim keyfields(2) As String
        keyfields(0) = "PrjMaId"
        keyfields(1) = "PrcMaId"
        keyfields(2) = "PrcStepSeq"
        LoadDataTable(dt_prcsteps, ta_prcsteps, strsql_steps, True)
        LoadDataTable(dt_prcins, ta_prcins, strsql_instructions, True)
        LoadDataTable(dt_prcins_image, ta_prcins_image, strsql_prcinsimage, True)
        LoadDataTable(dt_prcstepsrespassign, ta_prcstepsrespassign, strsql_prcstepsrespassign, True)
        ds_prcma.Tables.Add(dt_prcsteps)
        ds_prcma.Tables.Add(dt_prcins)
        ds_prcma.Tables.Add(dt_prcins_image)
        ds_prcma.Tables.Add(dt_prcstepsrespassign)

        ' With constraints enabled, this adds a unique constraint on the parent PrcMaId and a
        ' foreign key on the child. Adding it throws if a loaded step has no matching process row.
        ds_prcma.Relations.Add(New System.Data.DataRelation("prcma_prcsteps", dt_prcma.Columns("PrcMaId"), dt_prcsteps.Columns("PrcMaId"), True))
        ' Deleting a process row also deletes its steps, which in turn cascade to their
        ' instructions and assignments through the relations below.
        ds_prcma.Relations("prcma_prcsteps").ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade

        ' Both key arrays must list their columns in the same order, because the relation pairs
        ' them by position.
        Dim prcstepsKeys() As DataColumn = {dt_prcsteps.Columns("PrcStepId"), dt_prcsteps.Columns("PrcMaId")}
        Dim prcinsKeys() As DataColumn = {dt_prcins.Columns("PrcStepId"), dt_prcins.Columns("PrcMaId")}

        ' An instruction belongs to a step only when both PrcStepId and PrcMaId match.
        ds_prcma.Relations.Add(New System.Data.DataRelation("prcsteps_prcins", prcstepsKeys, prcinsKeys, True))
        ds_prcma.Relations("prcsteps_prcins").ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade

        ds_prcma.Relations.Add(New System.Data.DataRelation("prcins_prcinsimage", dt_prcins.Columns("PrcInsId"), dt_prcins_image.Columns("PrcInsId"), True))
        ds_prcma.Relations("prcins_prcinsimage").ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade

        ' Assignments match a step on PrcStepId alone.
        ds_prcma.Relations.Add(New System.Data.DataRelation("prcsteps_prcrespassign", dt_prcsteps.Columns("PrcStepId"), dt_prcstepsrespassign.Columns("PrcStepId"), True))
        ds_prcma.Relations("prcsteps_prcrespassign").ChildKeyConstraint.DeleteRule = System.Data.Rule.Cascade
        grcPrjProcess.DataSource = dt_prcma
        ' New rows at every level get this project's id and default ALVARIA values.
        SetPrjDefValue(dt_prcma)
        SetPrjDefValue(dt_prcsteps)
        SetPrjDefValue(dt_prcins)
        SetPrjDefValue(dt_prcstepsrespassign)

        With dgvPrjProcess
            AddHandler .RowUpdated, Sub() UpdateProcess()
            AddHandler .RowDeleted, Sub() UpdateProcess()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

        With dgvPrcSteps
            AddHandler .RowUpdated, Sub() UpdateProcess()
            AddHandler .RowDeleted, Sub() UpdateProcess()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With

        With dgvPrcInstructions
            AddHandler .RowUpdated, Sub() UpdateProcess()
            AddHandler .RowDeleted, Sub() UpdateProcess()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With
        With dgvPrcStepRaci
            AddHandler .RowUpdated, Sub() UpdateProcess()
            AddHandler .RowDeleted, Sub() UpdateProcess()
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With
        ' Setting the maximum height lets a detail level show all its rows instead of being cut
        ' off at a fixed height.
        dgvPrjProcess.DetailHeight = Integer.MaxValue
        dgvPrcSteps.DetailHeight = Integer.MaxValue
        dgvPrcInstructions.DetailHeight = Integer.MaxValue

        SetupPrcRespAssignments()
        ' The resource and responsibility-type cells edit through lookup editors instead of raw
        ' ids.
        colResourceId.ColumnEdit = rilResLibCodeDesc
        colPrcRespTypeId.ColumnEdit = rilPrcRespAssignType
        SetupResourceLibrary()
    End Sub
    Private Sub SetPrjDefValue(dt As DataTable)
        dt.Columns("PrjMaId").DefaultValue = prjNu
        DefALVARIAValues(dt)
    End Sub

    ''' <summary>
    ''' The new instruction gets a sequence number 10 above the highest one in this view, and never
    ''' less than 10. For example, with existing values 10, 20 and 35 the loop moves maxValue from
    ''' 10 to 20, then 30, then 45, so 45 is used. With no rows, or only values below 10, it stays
    ''' 10.
    ''' </summary>
    Private Sub dgvPrcInstructions_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPrcInstructions.InitNewRow
        Dim dgv As GridView = sender
        If dgv.IsNewItemRow(e.RowHandle) Then
            Dim maxValue As Integer = 10
            For i = 0 To dgv.DataRowCount - 1
                If dgv.GetRowCellValue(i, "PrcInsSeq") >= maxValue Then
                    maxValue = dgv.GetRowCellValue(i, "PrcInsSeq") + 10
                End If
            Next
            dgv.SetRowCellValue(e.RowHandle, colPrcInsSeq, maxValue)
        End If
    End Sub
    ''' <summary>
    ''' The key is assigned only for the new-item row, at validation, so existing rows keep their
    ''' ids. GetMaxValue is asked about the database table prcins with 10000 as its last argument.
    ''' </summary>
    Private Sub dgvPrcInstructions_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvPrcInstructions.ValidateRow
        Dim dgv As GridView = sender
        If dgv.IsNewItemRow(e.RowHandle) Then
            Dim id As Integer = GetMaxValue("prcins", "PrcInsId", 10000)
            dgv.SetRowCellValue(e.RowHandle, colPrcInsId, id)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same rule as for instructions: 10 above the highest PrcStepSeq among this view's
    ''' rows, with a minimum of 10.
    ''' </summary>
    Private Sub dgvPrcSteps_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPrcSteps.InitNewRow
        Dim dgv As GridView = sender
        If dgv.IsNewItemRow(e.RowHandle) Then
            Dim maxValue As Integer = 10
            For i = 0 To dgv.DataRowCount - 1
                If dgv.GetRowCellValue(i, "PrcStepSeq") >= maxValue Then
                    maxValue = dgv.GetRowCellValue(i, "PrcStepSeq") + 10
                End If
            Next
            dgv.SetRowCellValue(e.RowHandle, "PrcStepSeq", maxValue)
        End If
    End Sub
    Private Sub dgvPrcSteps_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvPrcSteps.ValidateRow
        Dim dgv As GridView = sender
        If dgv.IsNewItemRow(e.RowHandle) Then
            Dim keyname As String = "PrcStepId"
            Dim id As Integer = GetMaxValue("prcsteps", keyname, 10000)
            dgv.SetRowCellValue(e.RowHandle, keyname, id)
        End If
    End Sub

    ''' <summary>
    ''' Every row update or delete in any of the four views ends up here and writes all four tables.
    ''' Parents are written before the children that refer to them, and the image table is not among
    ''' the tables written.
    ''' </summary>
    Private Sub UpdateProcess()
        UpdateDatatable(dt_prcma, ta_prcma, "")
        UpdateDatatable(dt_prcsteps, ta_prcsteps, "")
        UpdateDatatable(dt_prcins, ta_prcins, "")
        UpdateDatatable(dt_prcstepsrespassign, ta_prcstepsrespassign, "")

        Try

        Catch ex As Exception
            XtraMessageBox.Show("Could not update, refresh and try again.")
        End Try

    End Sub

    Private Sub btnRptProcess_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptProcess.ItemClick

    End Sub


    Private Sub btnProcessRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProcessRefresh.ItemClick
        ' Child tables are cleared first, because an enforced relation refuses to clear a parent
        ' table that still has child rows.
        dt_prcstepsrespassign.Clear() : dt_prcins.Clear() : dt_prcsteps.Clear()
        ' Parents are refilled before children, so each child row finds its parent when the
        ' enforced relations check it on insert.
        FillDatatable(dt_prcma, ta_prcma, True)
        FillDatatable(dt_prcsteps, ta_prcsteps, True)
        FillDatatable(dt_prcins, ta_prcins, True)
        FillDatatable(dt_prcstepsrespassign, ta_prcstepsrespassign, True)
    End Sub

    ''' <summary>
    ''' Works on whichever level has focus. The relations' cascade rule then deletes the matching
    ''' child rows in the DataSet as well.
    ''' </summary>
    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        Dim focusedGridView As GridView = grcPrjProcess.FocusedView
        focusedGridView.DeleteSelectedRows()
    End Sub

    Private Sub dgvPrcInstructions_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvPrcInstructions.PopupMenuShowing
        ' The grid's own summary menu is left alone, and every other menu type shows the shared
        ' process popup at the mouse position.
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Summary Then
        Else
            popProcess.ShowPopup(MousePosition)
        End If
    End Sub

    Private Sub dgvPrcSteps_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvPrcSteps.PopupMenuShowing
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Summary Then
        Else
            popProcess.ShowPopup(MousePosition)
        End If
    End Sub

    Private Sub dgvPrcStepRaci_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvPrcStepRaci.PopupMenuShowing
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Summary Then
        Else
            popProcess.ShowPopup(MousePosition)
        End If
    End Sub

    Private Sub dgvPrjProcess_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles dgvPrjProcess.PopupMenuShowing
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Summary Then
        Else
            popProcess.ShowPopup(MousePosition)
        End If
    End Sub

    ''' <summary>
    ''' A new process row gets its PrcMaId from GetMaxValue. After that, every validated process
    ''' row, whether new or edited, is stamped by AlvariaValidateRowValues.
    ''' </summary>
    Private Sub dgvPrjProcess_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvPrjProcess.ValidateRow
        Dim dgv As GridView = sender
        If dgv.IsNewItemRow(e.RowHandle) Then
            Dim keyname As String = "PrcMaId"
            Dim rowvalue As Integer = GetMaxValue("prcma", keyname, 10000)
            dgv.SetRowCellValue(e.RowHandle, keyname, rowvalue)
        End If
        AlvariaValidateRowValues(dgv, e.RowHandle)
    End Sub
    ''' <summary>
    ''' Records the current user and the current time in the row's modification columns.
    ''' </summary>
    Sub AlvariaValidateRowValues(dgv As GridView, rowHandle As Integer)
        dgv.SetRowCellValue(rowHandle, "AlvariaMoBy", curUser)
        dgv.SetRowCellValue(rowHandle, "AlvariaMoByDa", Now)
    End Sub
    Private Sub grcPrjProcess_Click(sender As Object, e As EventArgs) Handles grcPrjProcess.Click

    End Sub

    ''' <summary>
    ''' The command works only when the instructions level has focus, because that level carries the
    ''' image column.
    ''' </summary>
    Private Sub btnViewImage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewImage.ItemClick
        Dim focusedGridView As GridView = grcPrjProcess.FocusedView
        Dim vname As String = focusedGridView.Name
        If vname = dgvPrcInstructions.Name Then
            Dim imageValue As Object = focusedGridView.GetFocusedRowCellValue(colPrcInsImage)
            ' Rejects a missing, null or zero-length image before any bytes are turned into a
            ' picture.
            If imageValue Is Nothing OrElse IsDBNull(imageValue) OrElse imageValue.Length = 0 Then
                XtraMessageBox.Show("No Image attached.")
                Exit Sub
            End If
            Dim frm As New frmImageEdit
            Dim b() As Byte
            Dim ms As MemoryStream
            b = focusedGridView.GetFocusedRowCellValue(colPrcInsImage)
            ' The stream is left open because Image.FromStream requires its stream to stay alive
            ' as long as the image is used.
            ms = New MemoryStream(b)
            frm.picEditor.Image = Image.FromStream(ms)
            frm.Show()
        Else
            XtraMessageBox.Show("Select Instruction Row to view Instruction Image.")
        End If
    End Sub

    ''' <summary>
    ''' New responsibility assignments get their PrcRespAssignId the same way, from GetMaxValue over
    ''' prcrespassign, when first validated.
    ''' </summary>
    Private Sub dgvPrcStepRaci_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles dgvPrcStepRaci.ValidateRow
        Dim dgv As GridView = sender
        If dgv.IsNewItemRow(e.RowHandle) Then
            Dim keyname As String = "PrcRespAssignId"
            Dim rowvalue As Integer = GetMaxValue("prcrespassign", keyname, 10000)
            dgv.SetRowCellValue(e.RowHandle, keyname, rowvalue)
        End If
    End Sub
    Private Sub btnPrcRespReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrcRespReport.ItemClick

    End Sub

    Private Sub btnPrcDiagram_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrcDiagram.ItemClick
        Dim frmname As String = e.Item.Caption
        ' The button caption is used as the form name. When CheckForForm returns True, no new
        ' diagram form is created, and otherwise the same caption is passed to OpenForm.
        If CheckForForm(frmname) = True Then
            Exit Sub
        End If
        Dim frm As New frmPrcDiagram
        OpenForm(frm, e.Item.Caption)
    End Sub
End Class
