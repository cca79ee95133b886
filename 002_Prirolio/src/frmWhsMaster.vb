' Gives new store rows a zero inventory value when the form loads, embeds child forms in
' DevExpress tab pages, and saves dt_whsstores through the shared UpdateDatatable helper. Tab
' pages are removed by disposing them, either from the close button or through CloseDevXtraTab.
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports DevExpress.XtraTab.ViewInfo
Imports CaltaBex.modPrirolio

Public Class frmWhsMaster
    Dim ds_whs As New DataSet
    ''' <summary>
    ''' Without this default, a row added to dt_whsstores would hold DBNull in WhsStoreInvValue.
    ''' </summary>
    Private Sub frmWhsMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefaultValues()
    End Sub
    Private Sub DefaultValues()
        With dt_whsstores
            .Columns("WhsStoreInvValue").DefaultValue = 0
        End With
    End Sub
    Private Sub OpenDevTabForm(ByRef tabHost As XtraTabControl, ByRef tabForm As Form, tabName As String, tabDesc As String, Optional allowClose As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True)
        Dim newTabPage As New XtraTabPage
        newTabPage.Name = tabName
        newTabPage.Text = tabDesc
        tabHost.TabPages.Add(newTabPage)

        ' A form has to stop being top-level before it can be added to another control's Controls
        ' collection, or WinForms raises an error.
        tabForm.TopLevel = False
        tabForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        tabForm.WindowState = FormWindowState.Maximized
        newTabPage.Controls.Add(tabForm)
        tabForm.Dock = DockStyle.Fill
        tabHost.SelectedTabPage = newTabPage
        tabForm.Show()

        ' allowClose defaults to True, so the new tab shows a close button unless the caller
        ' passes another DefaultBoolean.
        newTabPage.ShowCloseButton = allowClose
    End Sub
    Public Sub CloseDevXtraTab(tabPage As XtraTabPage)
        tabPage.Dispose()
    End Sub
    Private Sub UpdateWhsStores()
        UpdateDatatable(dt_whsstores, ta_whsstores, "")
    End Sub
    Private Sub xtcWhsSetup_Click(sender As Object, e As EventArgs) Handles xtcWhsSetup.Click

    End Sub
    Private Sub xtcWhsSetup_CloseButtonClick(sender As Object, e As EventArgs) Handles xtcWhsSetup.CloseButtonClick
        Dim xtc = TryCast(e, ClosePageButtonEventArgs)
        Dim xtp = TryCast(xtc.Page, XtraTabPage)
        ' Disposing the page takes it out of the tab control, and its child controls are disposed
        ' along with it.
        xtp.Dispose()
    End Sub
    Private Sub btnAddItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddItems.ItemClick
        AddItemsToSelectedStores()
    End Sub
    Private Sub AddItemsToSelectedStores()

    End Sub
End Class
