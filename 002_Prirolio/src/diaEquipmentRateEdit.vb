' Shows equipment rates (resources of type 200) for one project in an editable grid, loaded from
' MySQL either as the project's own rates or as the library rates of resources the project uses.
' The constructor stores the project id, and Load picks the query by RateSource, binds the id,
' fills a DataTable through FillDatatable and binds it to the grid. ConfigureColumns then sets
' captions, formats and sorting, locks every column and unlocks NewRate and Vendor where they
' exist. RateSource is read only in Load, so it must be set before the form is shown.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex.modPrirolio
Public Class diaEquipmentRateEdit
    ''' <summary>
    ''' Only the exact, case-sensitive value "Project" selects the project query; any other value
    ''' selects the library query.
    ''' </summary>
    Public RateSource As String = "Project"
    ''' <summary>
    ''' Load replaces both dt and ta, and the form keeps them referenced after Load returns.
    ''' </summary>
    Dim dt As New DataTable
    Dim ta As New MySqlDataAdapter
    Dim sqlEquipmentRates As String
    Dim ProjectId As Integer
    Public Sub New(_projectId As Integer)
        InitializeComponent()
        ProjectId = _projectId
    End Sub
    Private Sub btnSyncCostDB_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncCostDB.ItemClick
    End Sub
    Private Sub diaEquipmentRateEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If RateSource = "Project" Then
            ' NewRate and CurrentRate both start as the stored project rate, so an edited row
            ' differs only in NewRate. CalculatedEquipRate adds the own, repair, maintenance and
            ' wear costs to fuel consumption times fuel rate, with each null counted as 0. For
            ' example, 10+3+2+1 plus 4×2.5 gives 26. Because the fuel JOIN is inner, a resource
            ' without a matching fuel type is dropped. GROUP BY over every selected value
            ' collapses duplicate rows.
            sqlEquipmentRates = "
SELECT 
'ProjectRate' AS 'RateType', 
r.PrjMaId,
l.CmoResLiUi,l.CmoResLiDe
,r.CmoResRate 'NewRate'
,r.CmoResRate 'CurrentRate'
,l.CmoResLiBr
,IFNULL(r.CmoResLiEqpOwnCost,0)+
  IFNULL(r.CmoResLiEqpRepCost,0)+
  IFNULL(r.CmoResLiEqpMaintCost,0)+
  IFNULL(r.CmoResLiEqpWearCost,0)+
  IFNULL(r.CmoResLiEqpFuelCons*f.CmoResMaFuelRate,0) 'CalculatedEquipRate'
,0 -- r.CmoResLiEqpOwnTotal
,0 -- r.CmoResLiEqpOwnTax
,0 -- r.CmoResLiEqpOwnHours
,r.CmoResLiEqpOwnCost
,r.CmoResLiEqpMaintCost
,r.CmoResLiEqpRepCost
,r.CmoResLiEqpWearCost
,r.CmoResLiEqpFuelType
,r.CmoResLiEqpFuelCons
,r.CmoResLiEqpFuelCost
-- ,r.CmoResLiNotes


 FROM cmoresma r
JOIN cmoresli l ON r.CmoResLiId=l.CmoResLiUi
JOIN cmoresmafuel f ON f.CmoResLiFuelId=r.CmoResLiEqpFuelType


WHERE l.CmoResLiTy=200 AND  r.PrjMaId=@project_id

GROUP BY 
r.PrjMaId,
l.CmoResLiUi,l.CmoResLiDe
,r.CmoResRate
,l.CmoResLiBr
,IFNULL(r.CmoResLiEqpOwnCost,0)+
  IFNULL(r.CmoResLiEqpRepCost,0)+
  IFNULL(r.CmoResLiEqpMaintCost,0)+
  IFNULL(r.CmoResLiEqpWearCost,0)+
  IFNULL(r.CmoResLiEqpFuelCons*f.CmoResMaFuelRate,0)
-- ,r.CmoResLiEqpOwnTotal
-- ,r.CmoResLiEqpOwnTax
-- ,r.CmoResLiEqpOwnHours
,r.CmoResLiEqpOwnCost
,r.CmoResLiEqpMaintCost
,r.CmoResLiEqpRepCost
,r.CmoResLiEqpWearCost
,r.CmoResLiEqpFuelType
,r.CmoResLiEqpFuelCons
,r.CmoResLiEqpFuelCost


"
        Else
            'Library Rates - Selectable By Project
            sqlEquipmentRates = "

SELECT 'LibraryRate' AS 'RateType',NULL AS 'Project',rl.CmoResLiUi,rl.CmoResLiDe
,rl.CmoResLiBr
,IFNULL(rl.CmoResLiEqpOwnCost,0)+
  IFNULL(rl.CmoResLiEqpRepCost,0)+
  IFNULL(rl.CmoResLiEqpMaintCost,0)+
  IFNULL(rl.CmoResLiEqpWearCost,0)+
  IFNULL(rl.CmoResLiEqpFuelCons*lf.CmoResLiFuelRate,0) 'CalculatedEquipRate'
,rl.CmoResLiEqpOwnTotal
,rl.CmoResLiEqpOwnTax
,rl.CmoResLiEqpOwnHours
,rl.CmoResLiEqpOwnCost
,rl.CmoResLiEqpMaintCost
,rl.CmoResLiEqpRepCost
,rl.CmoResLiEqpWearCost
,rl.CmoResLiEqpFuelType
,rl.CmoResLiEqpFuelCons
,rl.CmoResLiEqpFuelCost
-- ,rl.CmoResLiNotes


 FROM cmoresli rl

JOIN cmoreslifuel lf ON lf.CmoResLiFuelId=rl.CmoResLiEqpFuelType
JOIN cmoresma pr ON rl.CmoResLiUi=pr.CmoResLiId

WHERE rl.CmoResLiTy=200 AND  pr.PrjMaId=@project_id

GROUP BY 
rl.CmoResLiUi,rl.CmoResLiDe
,rl.CmoResLiBr
,IFNULL(rl.CmoResLiEqpOwnCost,0)+
  IFNULL(rl.CmoResLiEqpRepCost,0)+
  IFNULL(rl.CmoResLiEqpMaintCost,0)+
  IFNULL(rl.CmoResLiEqpWearCost,0)+
  IFNULL(rl.CmoResLiEqpFuelCons*lf.CmoResLiFuelRate,0)
,rl.CmoResLiEqpOwnTotal
,rl.CmoResLiEqpOwnTax
,rl.CmoResLiEqpOwnHours
,rl.CmoResLiEqpOwnCost
,rl.CmoResLiEqpMaintCost
,rl.CmoResLiEqpRepCost
,rl.CmoResLiEqpWearCost
,rl.CmoResLiEqpFuelType
,rl.CmoResLiEqpFuelCons
,rl.CmoResLiEqpFuelCost"
        End If

        ' This query has no NewRate or CurrentRate columns, so their ConfigureColumns blocks are
        ' skipped. It lists only library resources that appear in the project's cmoresma rows, and
        ' GROUP BY keeps one row per resource.
        Dim cmd As New MySqlCommand(sqlEquipmentRates)
        ' The id is passed as a typed Int32 parameter rather than placed inside the SQL text.
        cmd.Parameters.Add("@project_id", MySqlConnector.MySqlDbType.Int32).Value = ProjectId
        ta = New MySqlDataAdapter(cmd)
        dt = New DataTable("ResourceRates")
        FillDatatable(dt, ta, False)
        grcEquipRates.DataSource = dt
        ' The grid builds its columns from the bound table, so configuration has to follow
        ' binding. The Nothing checks cover columns that only one query returns.
        ConfigureColumns()

    End Sub
    Private Sub ConfigureColumns()
        With dgvEquipRates
            ' A single repository item serves both rate columns. It displays currency with two
            ' decimals and edits with four, so 12.34567 shows as 12.35 in currency but is edited
            ' as 12.3457.
            Dim txtRate As New RepositoryItemTextEdit()
            With txtRate
                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                .DisplayFormat.FormatString = "c2"
                .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                .EditFormat.FormatString = "n4"
            End With
            ' Every column is locked first, and the blocks below unlock only the ones meant for
            ' editing.
            For Each col As GridColumn In .Columns
                col.OptionsColumn.AllowEdit = False
            Next
            If .Columns("CmoResLiUi") IsNot Nothing Then
                With .Columns("CmoResLiUi")
                    .Caption = "Resource Id"
                    ' The id stays in the bound table even though its column is hidden.
                    .Visible = False
                End With

            End If
            If .Columns("CmoResLiDe") IsNot Nothing Then
                With .Columns("CmoResLiDe")
                    .Caption = "Description"
                    ' Description is the primary sort and CurrentRate the secondary sort, both
                    ' ascending.
                    .SortIndex = 0
                End With
            End If
            If .Columns("NewRate") IsNot Nothing Then
                With .Columns("NewRate")
                    .Caption = "New Rate"
                    .OptionsColumn.AllowEdit = True
                    .OptionsColumn.ReadOnly = False
                    ' New bold fonts are derived from the grid's own header and row fonts, so size
                    ' and family stay consistent.
                    .AppearanceHeader.Font = New Drawing.Font(dgvEquipRates.Appearance.HeaderPanel.Font, FontStyle.Bold)
                    .AppearanceCell.Font = New Drawing.Font(dgvEquipRates.Appearance.Row.Font, FontStyle.Bold)
                    .ColumnEdit = txtRate
                End With
            End If
            If .Columns("CurrentRate") IsNot Nothing Then
                With .Columns("CurrentRate")
                    .Caption = "Current Rate"
                    .ColumnEdit = txtRate
                    .SortIndex = 1

                End With
            End If
            If .Columns("Vendor") IsNot Nothing Then
                With .Columns("Vendor")
                    .Caption = "Vendor"
                    .OptionsColumn.AllowEdit = True
                    .OptionsColumn.ReadOnly = False
                    .ColumnEdit = DropDowns.rilAddCompany
                End With
            End If
            If .Columns("CmoResLiBr") IsNot Nothing Then
                With .Columns("CmoResLiBr")
                    .Caption = "Library Rate"
                    ' The format is set on the column itself rather than through txtRate, so this
                    ' column remains locked.
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    .DisplayFormat.FormatString = "c2"
                End With

            End If
            If .Columns("TimesUsed") IsNot Nothing Then
                With .Columns("TimesUsed")
                    .Caption = "Times Used"

                End With
            End If

            ' Best-fit runs last so widths reflect the final captions and formats.
            .BestFitColumns()
        End With
    End Sub

End Class
