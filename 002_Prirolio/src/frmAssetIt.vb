' Shows the current project's software records and their key records as a master-detail grid. On
' load, both tables are filled with that project's rows into the project's shared dataset and then
' linked by ItSofMaId. Validating an editor on either grid's new-item row sets that row's id
' column from GetMaxValue.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex
Imports CaltaBex.MySqlConnections

Public Class frmAssetIt
    Public prjMaster As ClsPrjCmo
    Dim curPrj As Integer
    Dim dt_itsofma As New DataTable
    Dim ta_itsofma As New MySqlDataAdapter
    Dim sqlItSofMa As String

    Dim dt_itsofkey As New DataTable
    Dim ta_itsofkey As New MySqlDataAdapter
    Dim sqlItSofKey As String

    Private Sub frmAssetIt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        curPrj = prjMaster.curProject



        sqlItSofMa = "SELECT * FROM itsofma WHERE PrjMaId=" & curPrj
        sqlItSofKey = "SELECT * FROM itsofkey WHERE PrjMaId=" & curPrj
        'Populate the master and det data table
        devart_mysql.LoadData(prjMaster.DS_Prj, dt_itsofma, ta_itsofma, sqlItSofMa, "itsofma", True)
        devart_mysql.LoadData(prjMaster.DS_Prj, dt_itsofkey, ta_itsofkey, sqlItSofKey, "itsofkey", True)

        ' Built only after both tables are loaded, because it needs their ItSofMaId columns; with
        ' constraints on, each key row must point at an existing software row.
        Dim clsRel As DataRelation = New DataRelation("isosfma_itsofkey", dt_itsofma.Columns("ItSofMaId"), dt_itsofkey.Columns("ItSofMaId"), True)
        prjMaster.DS_Prj.Relations.Add(clsRel)
        ' Deleting a software row in the dataset then also deletes its key rows.
        clsRel.ChildKeyConstraint.DeleteRule = Rule.Cascade
        grcItSoftware.DataSource = dt_itsofma

        ' New rows in either grid get the current project id without the user typing it.
        dt_itsofkey.Columns("PrjMaId").DefaultValue = curPrj
        dt_itsofma.Columns("PrjMaId").DefaultValue = curPrj
    End Sub

    Private Sub dgvItSoftware_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles dgvItSoftware.ValidatingEditor
        Dim view = CType(sender, GridView)
        Dim row = view.GetFocusedDataRow()
        If view.IsNewItemRow(view.FocusedRowHandle) Then
            ' Only the new-item row gets an id here; edits to existing rows leave it unchanged.
            row("ItSofMaId") = GetMaxValue("itsofma", "ItSofMaId", 10000)
        Else

        End If
    End Sub

    Private Sub dgvSofKeyCode_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles dgvSofKeyCode.ValidatingEditor
        Dim view = CType(sender, GridView)
        Dim row = view.GetFocusedDataRow()
        If view.IsNewItemRow(view.FocusedRowHandle) Then
            row("ItSofKeyId") = GetMaxValue("itsofkey", "ItSofKeyId", 10000)
        Else

        End If

    End Sub

End Class
