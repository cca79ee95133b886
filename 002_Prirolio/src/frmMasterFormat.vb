' Shows a tree of rows from dtMasterFormat in a dialog, optionally pre-filtered, and reports OK or
' Cancel to the caller.
Imports DevExpress.XtraTreeList
Imports CaltaBex

Public Class frmMasterFormat
    Public FindFilter As String = ""
    Public IsStartup As Boolean = True

    Private Sub frmMasterFormat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' LoadMasterFormat runs before binding so the tree is built from the table it leaves in
        ' dtMasterFormat.
        LoadMasterFormat()
        tlsMasterFormat.DataSource = dtMasterFormat
        tlsMasterFormat.KeyFieldName = "MasterFormatId"
        tlsMasterFormat.ParentFieldName = "ParentId"
        ' Rows whose ParentId equals "RootLevel" become top-level nodes.
        tlsMasterFormat.RootValue = "RootLevel"
        ' FindFilter is read only here, so it must be set before the form loads; empty means no
        ' filter.
        If FindFilter = "" Then Exit Sub
        tlsMasterFormat.ApplyFindFilter(FindFilter)
    End Sub

    Private Sub btnOkDialog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOkDialog.ItemClick
        ' Setting DialogResult lets a ShowDialog caller tell OK from Cancel.
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancelDialog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelDialog.ItemClick
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub tlsMasterFormat_BeforeFocusNode(sender As Object, e As BeforeFocusNodeEventArgs) Handles tlsMasterFormat.BeforeFocusNode

    End Sub
End Class
