' Lists and edits the items of one entity, chosen by entityId, in a DevExpress grid backed by a
' MySQL data adapter. On load, the rows for that entity are fetched into dtEntityItems through the
' shared dataset, and column defaults tie new rows to the entity. Each row update or delete writes
' the table back through taEntityItems and then rebuilds the matching lookup list. Setting
' FormType to "Dialog" before showing the form makes it a fixed, read-only picker that shows only
' the description column and returns OK or Cancel.
Imports MySqlConnector
Imports CaltaBex

Public Class frmEntityItems

    Public dsEntity As New DataSet

    Dim dtEntityItems As New DataTable
    Dim taEntityItems As New MySqlDataAdapter

    ''' <summary>
    ''' Must be set before the form loads, because it filters the query, becomes the EntityId
    ''' default for new rows and picks which lookup RefreshDropDowns rebuilds.
    ''' </summary>
    Public entityId As Integer

    Public FormType As String

    Private Sub frmEntityItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Load Entities

        LoadData(dsEntity, dtEntityItems, taEntityItems, "SELECT * FROM entityitems WHERE EntityId LIKE " & entityId, "entityitems", True)
        grcEntityItems.DataSource = dtEntityItems

        ' Defaults are set after LoadData because the columns exist only once the table is filled;
        ' new rows start with EntityInActive and EntityItemSystem at 0.
        dtEntityItems.Columns("EntityInActive").DefaultValue = 0
        dtEntityItems.Columns("EntityId").DefaultValue = entityId
        dtEntityItems.Columns("EntityItemSystem").DefaultValue = 0

        With dgvEntityItems
            AddHandler .RowUpdated, AddressOf Me.UpdateEntities
            AddHandler .RowDeleted, AddressOf Me.UpdateEntities
            AddHandler .KeyDown, AddressOf devGridDeleteKey
        End With


        If FormType = "Dialog" Then

            MinimizeBox = False
            MaximizeBox = False

            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent

            Width = 500
            Height = 800

            pgrDialog.Visible = True
            pgrEntitiesEdit.Visible = False

            dgvEntityItems.OptionsBehavior.Editable = False

            For Each column As DevExpress.XtraGrid.Columns.GridColumn In dgvEntityItems.Columns
                column.OptionsColumn.AllowEdit = False
                If column.Name = colEntityItemDesc.Name Then
                    column.Visible = True
                Else
                    column.Visible = False
                End If
            Next


        End If


    End Sub

    Private Sub UpdateEntities()

        Call UpdateDatatable(dtEntityItems, taEntityItems, "")

        RefreshDropDowns()

    End Sub

    Private Sub RefreshDropDowns()

        ' Only the listed ids have a lookup to rebuild, and any other id does nothing; id 14
        ' refills dtPrjState directly instead of going through SetupEntity.
        Select Case entityId

            Case 8
                Call SetupEntity(8, dtTaskType, taTaskType, rilTaskType, "")

            Case 9
                Call SetupEntity(9, dtTaskCategory, taTaskCategory, rilTaskCategory, "")

            Case 10
                Call SetupEntity(10, dtTaskPriority, taTaskPriority, rilTaskPriority, "")

            Case 11
                Call SetupEntity(11, dtPrjContactCategories, taPrjContactCategories, rilPrjContactCategories, "")

            Case 14
                Call FillDatatable(dtPrjState, taPrjState, True)

            Case 4
                Call SetupEntity(4, dtScopeGroup, taScopeGroup, rilScopeGroup, "")

        End Select

    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick

        dgvEntityItems.DeleteSelectedRows()

    End Sub

    Private Sub dgvEntityItems_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvEntityItems.InitNewRow


        Dim DataTable As String = dtEntityItems.TableName
        Dim idColumn As String = colEntityItemId.FieldName

        ' The id comes from GetMaxValue over this table's id column and is written into the new
        ' row before the user edits it.
        Dim MaxValue As Integer = CInt(GetMaxValue(DataTable, idColumn, 10000))

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        Dim row As DataRow = view.GetDataRow(e.RowHandle)

        row(idColumn) = MaxValue

    End Sub

    Private Sub btnDiaOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaOK.ItemClick

        ' DialogResult is set before Close so the caller of ShowDialog sees which button ended the
        ' dialog.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiaCancel.ItemClick

        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        Me.Dispose()

    End Sub

End Class
