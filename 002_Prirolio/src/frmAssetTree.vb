' Shows the asset_ma table as a tree in a master-detail grid, with one DataTable per AssetMaLevel,
' each linked to the level above by a relation from AssetMaId to AssetMaParent. Load builds the
' level tables, binds level 1 to the grid, attaches the resource lookup and wires the key,
' row-updated and validation handlers. Each detail view the grid registers copies the main view
' and gets the same handlers. Each row update saves only the focused view's table. Double-clicking
' the row indicator of a deepest-level row adds one more level table.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports System.Data.SqlClient
Imports CaltaBex
Public Class frmAssetTree
    ''' <summary>
    ''' Holds one table per level, asset_ma_1 upward; the single adapter below is passed to every
    ''' LoadData call and used for every save.
    ''' </summary>
    Dim dsAssetMa As New DataSet
    Dim taAssetMa As New MySqlDataAdapter

    Public curPrj As Integer
    Public selectedAssetId As Integer = 0
    Public dialogForm As Boolean = False
    ''' <summary>
    ''' Number of level tables loaded so far; it starts at the highest stored level and grows by one
    ''' with each double-click expansion.
    ''' </summary>
    Dim assetLevels As Integer = 1
    Public curAssetIdDesc As String = ""
    Public curAssetId As String = 0
    Public curAssetGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Dim boldRowFont As Font
    '
    Private Sub frmAssetTree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '   take care of the data sources and relations
        Call SetupDataTables()
        '   set the grid dataset/member
        grcAssets.DataSource = dsAssetMa
        grcAssets.DataMember = "asset_ma_1"
        '   set the repository LUE to the master repository
        Call SetupResourceLibrary()
        gleEqp = rilResLibCodeDesc
        ' Limits the lookup to resource types 200 through 298.
        gleEqp.View.ActiveFilterString = "[CmoResLiTy]>=200 AND [CmoResLiTy]<299"
        colResourceId.ColumnEdit = gleEqp
        gleEqp.View.OptionsView.ShowFilterPanelMode = Views.Base.ShowFilterPanelMode.Never
        ' set the grid event handlers
        With dgvAssets
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            ' Each finished row edit is written to the database at once.
            AddHandler .RowUpdated, Sub() UpdateAssets()
            AddHandler .ValidateRow, AddressOf dgv_ValidateRow
        End With
    End Sub
    '
    Private Sub SetupDataTables()
        Dim myp As New MySqlParameter
        myp.SourceColumn = "AssetMaLevel"
        ' The deepest stored level sets how many tables are built; a maximum of 3 gives
        ' asset_ma_1, asset_ma_2 and asset_ma_3.
        assetLevels = GetMaxValue("asset_ma", "AssetMaLevel", 0)
        For i = 1 To assetLevels
            Dim CmoTableName As String = "asset_ma_" & i.ToString
            Dim DataTable As New DataTable
            DataTable.TableName = CmoTableName
            LoadData(dsAssetMa, DataTable, taAssetMa, $"SELECT * FROM asset_ma WHERE AssetMaLevel={i}", CmoTableName, True)
            ' Defaults for rows entered in the grid; ResourceRate 1 is the value the rate-copy
            ' logic in dgvCellValueChanged checks for.
            DataTable.Columns("AssetMaLevel").DefaultValue = i
            DataTable.Columns("ResourceRate").DefaultValue = 1
            DataTable.Columns("AssetMaRate").DefaultValue = 0
            DataTable.Columns("AssetMaValue").DefaultValue = 0
            DataTable.Columns("AssetMaTypeId").DefaultValue = 1
            ' Level-1 rows are roots with no parent table to relate to.
            If i = 1 Then Continue For
            Dim pLevelName As String = "asset_ma_" & (i - 1).ToString
            Dim relName As String = "asset_lev_" & i.ToString
            ' With constraints on (True), each child's AssetMaParent must match an AssetMaId one
            ' level up; the grid shows each relation as a detail level.
            Dim relation As New DataRelation(relName, dsAssetMa.Tables(pLevelName).Columns("AssetMaId"),
                                     dsAssetMa.Tables(CmoTableName).Columns("AssetMaParent"), True)
            dsAssetMa.Relations.Add(relation)
            ' Deleting a parent also removes its descendants from the dataset; deleting a level-1
            ' row drops its level-2 and level-3 rows.
            relation.ChildKeyConstraint.DeleteRule = Rule.Cascade
        Next
    End Sub
    '
    Sub UpdateAssets()
        ' The focused view is used, not dgvAssets, because an edit in a detail view belongs to a
        ' deeper level's table; that row's table name picks the one table to save.
        Dim myView As GridView = grcAssets.FocusedView
        Dim myDr As DataRow = myView.GetFocusedDataRow
        Dim myTableName As String = myDr.Table.TableName
        Using myConn As New MySqlConnection(csPrirolio)
            myConn.Open()
            taAssetMa.SelectCommand.Connection = myConn
            ' The command builder keeps the insert and update commands it built on the first save,
            ' with that save's connection; each save hands them its own open connection.
            Dim useConn As MySqlRowUpdatingEventHandler = Sub(s, e) e.Command.Connection = myConn
            AddHandler taAssetMa.RowUpdating, useConn
            taAssetMa.Update(dsAssetMa.Tables(myTableName))
            RemoveHandler taAssetMa.RowUpdating, useConn
        End Using

    End Sub
    '
    Private Sub grcAssets_ViewRegistered(sender As Object, e As ViewOperationEventArgs) Handles grcAssets.ViewRegistered
        Dim myView As GridView = e.View
        ' Copies the designer-built main view's columns and options so every level looks the same.
        myView.Assign(dgvAssets, True)
        With myView
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            AddHandler .RowUpdated, Sub() UpdateAssets()
            AddHandler .ValidateRow, AddressOf dgv_ValidateRow
        End With
    End Sub
    '
    Private Sub dgv_ValidateRow(sender As Object, e As Views.Base.ValidateRowEventArgs)
        Dim gv As GridView = sender
        If gv.IsNewItemRow(e.RowHandle) Then
            ' A new row gets its AssetMaId from the database column before it is committed and
            ' saved, with 10000 as the fallback.
            Dim nextId As Integer = GetMaxValue("asset_ma", colAssetMaId.FieldName, 10000)
            gv.SetRowCellValue(e.RowHandle, colAssetMaId, nextId)
        End If
    End Sub
    '
    Private Sub dgvAssets_MasterRowGetRelationDisplayCaption(sender As Object, e As MasterRowGetRelationNameEventArgs) Handles dgvAssets.MasterRowGetRelationDisplayCaption
        ' Every detail tab gets the same caption at every level.
        e.RelationName = "Child Equipment"
    End Sub
    '
    Private Sub dgvAssets_RowStyle(sender As Object, e As RowStyleEventArgs) Handles dgvAssets.RowStyle
        Dim gv As GridView = sender
        ' Rows with no data row behind them are left unstyled.
        If IsNothing(gv.GetDataRow(e.RowHandle)) Then Exit Sub
        Dim hasChildren As Boolean = False
        Dim dr As DataRow = gv.GetDataRow(e.RowHandle)
        ' Relation index 0 leads to the next level; the deepest loaded table has no child
        ' relation, so its rows never turn bold.
        Dim relName As String = gv.GetRelationName(e.RowHandle, 0)
        If String.IsNullOrEmpty(relName) Then Exit Sub
        If dr.GetChildRows(relName).Count > 0 Then
            ' One bold font is created on first use, shared by all rows and views, and released
            ' when the form closes.
            If boldRowFont Is Nothing Then boldRowFont = New Font(e.Appearance.Font.FontFamily, e.Appearance.Font.Size, System.Drawing.FontStyle.Bold)
            e.Appearance.Font = boldRowFont
        End If
    End Sub
    '
    Private Sub frmAssetTree_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If boldRowFont IsNot Nothing Then
            boldRowFont.Dispose()
            boldRowFont = Nothing
        End If
    End Sub
    '
    Private Sub dgvCellValueChanged(sender As Object, e As Views.Base.CellValueChangedEventArgs) Handles dgvAssets.CellValueChanged
        Dim gv As GridView = sender
        Select Case e.Column.Name
            Case colResourceId.Name
                ' When the resource is not found in the library, the rate is left unchanged.
                Dim myDr As DataRow = dtResourceLibrary.Rows.Find(e.Value)
                ' The library rate CmoResLiBr is copied into AssetMaRate only while ResourceRate
                ' is 1. Choosing a new resource with ResourceRate 1 sets AssetMaRate to that
                ' resource's CmoResLiBr. Any other ResourceRate keeps the rate the user typed.
                If myDr IsNot Nothing AndAlso gv.GetFocusedRowCellValue(colResourceRate) = 1 Then
                    Dim myRate As Decimal = myDr("CmoResLiBr")
                    gv.SetRowCellValue(e.RowHandle, colAssetMaRate, myRate)
                End If
            Case colResourceRate.Name
                Dim resid As Object = gv.GetRowCellValue(e.RowHandle, colResourceId)
                Dim myDr As DataRow = dtResourceLibrary.Rows.Find(resid)
                ' e.Value is the new ResourceRate, so setting it back to 1 restores the library
                ' rate for the row's current resource.
                If myDr IsNot Nothing AndAlso e.Value = 1 Then
                    Dim myRate As Decimal = myDr("CmoResLiBr")
                    gv.SetRowCellValue(e.RowHandle, colAssetMaRate, myRate)
                End If
        End Select
    End Sub
    '
    Private Sub grcAssets_FocusedViewChanged(sender As Object, e As ViewFocusEventArgs) Handles grcAssets.FocusedViewChanged
        ' Keeps whichever level's view has focus.
        curAssetGrid = e.View
    End Sub
    '
    Private Sub dgvAssets_DoubleClick(sender As Object, e As EventArgs) Handles dgvAssets.DoubleClick
        Dim mouseArgs As DXMouseEventArgs = TryCast(e, DXMouseEventArgs)
        Dim gv As GridView = TryCast(sender, GridView)
        Dim hitInfo As GridHitInfo = gv.CalcHitInfo(mouseArgs.Location)
        ' Only a double-click on the row indicator can add a level.
        If hitInfo.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator Then
            Dim assetLevel As Integer = gv.GetRowCellValue(hitInfo.RowHandle, colAssetMaLevel)
            ' A level is added only from the deepest loaded level, so levels grow one at a time.
            ' With 2 levels loaded, double-clicking a level-2 indicator creates asset_ma_3 and
            ' relation asset_lev_3.
            If assetLevels = assetLevel Then
                assetLevels += 1
                Dim CmoTableName As String = "asset_ma_" & assetLevels
                Dim DataTable As New DataTable
                DataTable.TableName = CmoTableName
                ' Loads any stored rows for the new level, then applies the same defaults and
                ' cascading relation as SetupDataTables.
                LoadData(dsAssetMa, DataTable, taAssetMa, $"SELECT * FROM asset_ma WHERE AssetMaLevel={assetLevels}", CmoTableName, True)
                DataTable.Columns("AssetMaLevel").DefaultValue = assetLevels
                DataTable.Columns("ResourceRate").DefaultValue = 1
                DataTable.Columns("AssetMaRate").DefaultValue = 0
                DataTable.Columns("AssetMaValue").DefaultValue = 0
                DataTable.Columns("AssetMaTypeId").DefaultValue = 1
                Dim pLevelName As String = "asset_ma_" & (assetLevels - 1).ToString
                Dim relName As String = "asset_lev_" & assetLevels.ToString
                Dim relation As New DataRelation(relName, dsAssetMa.Tables(pLevelName).Columns("AssetMaId"),
                                         dsAssetMa.Tables(CmoTableName).Columns("AssetMaParent"), True)
                dsAssetMa.Relations.Add(relation)
                relation.ChildKeyConstraint.DeleteRule = Rule.Cascade
            End If
        End If
    End Sub
    '
End Class
