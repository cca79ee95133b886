' Prepares shared in-memory data for the library screens and configures grid lookup editors. The
' module keeps public datasets, tables, MySQL adapters and a trade lookup editor that other code
' can read. SetupTradeLookups depends on SetupRepGridItemLookup: the helper builds the columns and
' hides them all, then the caller shows only the trade column. LoadSoftCostLibrary does its full
' setup on the first call and only refreshes rows on later calls.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports MySqlConnector
Imports System.Data
Imports System.Reflection

Public Module modLibraries

    Public dsLibrary As New DataSet
    Public dsPriroLioGlobal As New DataSet

    Public dtPriroLioTrades As New DataTable
    Public taPriroLioTrades As New MySqlDataAdapter
    Public rilPriroLioTrades As New RepositoryItemGridLookUpEdit

    Public dtSoftCostLibrary As New DataTable
    Public taSoftCostLibrary As New MySqlDataAdapter

    Public dtPriroLioResources As New DataTable
    Public taPriroLioResources As New MySqlDataAdapter
    Public sqlPriroLioResources As String = "SELECT * FROM cmoresli"

    ''' <summary>
    ''' Stores TdeId as the edit value and shows TradeCodeDesc. dt must contain a TradeCodeDesc
    ''' column, or the Columns lookup below returns Nothing and setting its caption throws.
    ''' </summary>
    Public Sub SetupTradeLookups(ByRef ril As RepositoryItemGridLookUpEdit, _
                                 ByVal dt As DataTable)

        With ril
            .DataSource = dt
            ' DataSource is set first because PopulateViewColumns builds the view's columns from
            ' it. This call then hides every column, so the trade column configured below is the
            ' only visible one.
            SetupRepGridItemLookup(ril)
            .ValueMember = "TdeId"
            .DisplayMember = "TradeCodeDesc"
            .PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.ContentWidth
            .PopupFormMinSize = New System.Drawing.Size(400, 200)
            With .View
                With .Columns("TradeCodeDesc")
                    .Caption = "Trade"
                    .Visible = True
                    .Width = 100
                    .SortIndex = 0
                    .SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                End With

            End With
        End With

    End Sub
    Public Sub SetupRepGridItemLookup(ByRef riLookup As RepositoryItemGridLookUpEdit)

        With riLookup
            .PopulateViewColumns()
            .View.OptionsView.ShowAutoFilterRow = True
            .NullText = ""
            .NullValuePrompt = ""
            .AllowNullInput = DefaultBoolean.True
            ' Turning this off keeps saved layouts from carrying sort and filter state into the
            ' lookup.
            .View.OptionsLayout.StoreDataSettings = False
        End With

        ' Every column starts hidden, so each caller re-shows only the columns it needs.
        For Each c As GridColumn In riLookup.View.Columns
            c.Visible = False
        Next

    End Sub

    Public Sub LoadSoftCostLibrary()

        ' A column count of zero marks the first call. At that point the schema and rows are
        ' loaded, defaults are set and the dependent lookups are prepared. Any later call only
        ' refills the existing table.
        If dtSoftCostLibrary.Columns.Count = 0 Then
            modPrirolio.LoadDataTable(dtSoftCostLibrary, _
                                   taSoftCostLibrary, _
                                   "SELECT * FROM projectsoftcostlibrary", _
                                   True)
            ' These defaults fill new rows: zero amounts, all five calculation bases enabled, item
            ' and type set to 1, and calc type set to 2.
            dtSoftCostLibrary.Columns("ProjectSoftCostDefault").DefaultValue = 0
            dtSoftCostLibrary.Columns("ProjectSoftCostValue").DefaultValue = 0
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisLabor").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisEquip").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisMaterial").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisSubcontract").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisOther").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcItem").DefaultValue = 1
            dtSoftCostLibrary.Columns("ProjectSoftCostType").DefaultValue = 1
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcType").DefaultValue = 2
            SetupPrirolioEntity(30, _
                             dtProjectSoftCostType, _
                             taProjectSoftCostType, _
                             rilProjectSoftCostType, _
                             "")
            SetupPrirolioEntity(31, _
                             dtProjectSoftCostCalcType, _
                             taProjectSoftCostCalcType, _
                             rilProjectSoftCostCalcType, _
                             "")
            SetupPrirolioEntity(32, _
                             dtProjectSoftCostItem, _
                             taProjectSoftCostItem, _
                             rilProjectSoftCostItem, _
                             "")
        Else
            ' Reloads rows into the table that already has its schema, so the defaults set above
            ' are kept.
            FillDatatable(dtSoftCostLibrary, taSoftCostLibrary, True)
        End If

    End Sub

End Module
