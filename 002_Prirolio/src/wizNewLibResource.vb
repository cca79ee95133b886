' Runs a wizard that builds one new resource-library row, picking a trade on the first page, then
' a resource type, description, rate, UM, vendor, link and notes. Load creates a detached row from
' dtResourceLibrary that stays in dr_NewResource. The row is filled only when Finish passes
' validation, after which it is added to the table and UpdateLibResources and
' RefreshResourceLibrary are called. ProductionBased is set when WizardPage1 becomes selected,
' based on the chosen type, and is copied into the row at Finish. Type 200 also opens the
' equipment dialog with the new row's id.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraWizard
Imports CaltaBex

Public Class wizNewLibResource
    ''' <summary>
    ''' The row is detached from dtResourceLibrary until Finish adds it, so cancelling leaves the
    ''' table unchanged.
    ''' </summary>
    Public dr_NewResource As DataRow
    Public resourceFormType As String = "Library"
    ''' <summary>
    ''' This is an Integer, so True is stored as -1 and False as 0. Types 100, 200 and 210 give -1,
    ''' and types 300, 400 and 500 give 0. If WizardPage1 is never selected, it keeps its default of
    ''' 0.
    ''' </summary>
    Public ProductionBased As Integer
    ''' <summary>
    ''' Only WizardPage1 is handled. Visibility and the UM label are reset first so that a type
    ''' chosen on an earlier visit does not leave controls hidden.
    ''' </summary>
    Private Sub WizardControl1_SelectedPageChanged(sender As Object, e As WizardPageChangedEventArgs) Handles WizardControl1.SelectedPageChanged
        Select Case e.Page.Name
            Case WizardPage1.Name        'Trade combo
                cboUm.Visible = True
                txtRate.Visible = True
                lblRate.Visible = True
                lblUM.Visible = True
                lblUM.Text = "UM"
                ' For example, with code 210 only cboUm is hidden, the label reads "Per Hour" and
                ' UM becomes "EA". With 200 the rate and UM controls are hidden as well.
                If radResType.EditValue = 100 Then      'Select Labor
                    cboUm.Visible = False
                    lblUM.Text = "Per Hour"
                    ProductionBased = -1
                    ' UM is set to "EA" even though the box is hidden, so Finish's UM check still
                    ' passes.
                    cboUm.EditValue = "EA"
                ElseIf radResType.EditValue = 200 Then      'Select Operated Equipment
                    cboUm.Visible = False
                    txtRate.Visible = False
                    lblRate.Visible = False
                    lblUM.Visible = False
                    ProductionBased = True
                    cboUm.EditValue = "EA"
                ElseIf radResType.EditValue = 210 Then      'Select Misc Equipment
                    cboUm.Visible = False
                    lblUM.Text = "Per Hour"
                    ProductionBased = -1
                    cboUm.EditValue = "EA"
                ElseIf radResType.EditValue = 300 Then      'Select Materials
                    cboUm.ReadOnly = False
                    ProductionBased = 0
                    ' For types 300 through 500, UM comes from the user's "Default Um" setting and
                    ' stays editable.
                    cboUm.EditValue = GetUserSetting("Default Um")
                ElseIf radResType.EditValue = 400 Then      'Select Subs
                    cboUm.ReadOnly = False
                    ProductionBased = 0
                    cboUm.EditValue = GetUserSetting("Default Um")
                ElseIf radResType.EditValue = 500 Then
                    cboUm.ReadOnly = False
                    ProductionBased = False
                    cboUm.EditValue = GetUserSetting("Default Um")
                End If
        End Select
    End Sub
    ''' <summary>
    ''' The check applies whenever the user leaves WizardPage1, in either direction. A trade made
    ''' only of whitespace counts as blank and blocks navigation.
    ''' </summary>
    Private Sub WizardControl1_SelectedPageChanging(sender As Object, e As WizardPageChangingEventArgs) Handles WizardControl1.SelectedPageChanging
        If WizardControl1.SelectedPage.Name = WizardPage1.Name Then        'Trade combo
            If Trim(txtTrade.Text) = "" Then        'Trade must be assigned
                XtraMessageBox.Show("Trade must be assigned, please enter a Trade and try again.", "New Resource")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub wizNewLibResource_Load(sender As Object, e As EventArgs) Handles Me.Load
        dr_NewResource = dtResourceLibrary.NewRow

        ' Assign copies the editor settings and data source from the rilUm and rilAddCompany
        ' repository items.
        cboUm.Properties.Assign(rilUm)
        gluDefVendor.Properties.Assign(rilAddCompany)
    End Sub

    ''' <summary>
    ''' Description, rate and UM are checked in that order, and only the first failure is shown.
    ''' Setting e.Cancel keeps the wizard open without touching the row.
    ''' </summary>
    Private Sub WizardControl1_FinishClick(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        If Trim(txtResDesc.EditValue) = "" Then        'Resource desc must be assigned
            XtraMessageBox.Show("Resource Description requires a value, please enter a Resource Description and try again.", "New Resource")
            e.Cancel = True
        ElseIf Trim(txtRate.EditValue) = "" Then        'Rate must be assigned
            XtraMessageBox.Show("Resource Rate requires a value, please enter a Resource Rate and try again.", "New Resource")
            e.Cancel = True
        ElseIf Trim(cboUm.EditValue) = "" Then        'Resource unit of measure must be assigned
            XtraMessageBox.Show("UM must be assigned, please enter UM and try again.", "New Resource")
            e.Cancel = True
        Else
            ' The rilTrades view filter is cleared here, just as in CancelClick, so it is not left
            ' applied after the wizard closes.
            rilTrades.View.ActiveFilter.Clear()

            dr_NewResource("CmoResLiDe") = txtResDesc.EditValue
            dr_NewResource("CmoResLiBr") = txtRate.EditValue
            ' The trade id comes from Tag, which btnAddTrade_Click sets. The displayed text is not
            ' used.
            dr_NewResource("CmoResLiTde") = txtTrade.Tag
            dr_NewResource("CmoResLiTy") = radResType.EditValue
            dr_NewResource("CmoResLiUm") = cboUm.EditValue
            dr_NewResource("CmoResLiHypLink") = txtResHyperlink.EditValue
            dr_NewResource("CmoResLiNotes") = txtNotes.EditValue
            dr_NewResource("ProductionBased") = ProductionBased
            ' A vendor that is Nothing or DBNull is stored as DBNull.Value.
            dr_NewResource("CmoResLiSupplier") = If(gluDefVendor.EditValue IsNot Nothing AndAlso Not IsDBNull(gluDefVendor.EditValue), gluDefVendor.EditValue, DBNull.Value)
            ' ALVARIAValues is called with True before the row joins the table.
            ALVARIAValues(dr_NewResource, True)
            dtResourceLibrary.Rows.Add(dr_NewResource)

            UpdateLibResources()
            ' CmoResLiUi is read only after the row has been added and UpdateLibResources has run.
            Dim equipmentId As Integer = dr_NewResource("CmoResLiUi")
            ' Operated equipment (type 200) opens diaEditEquipment in "Library" mode for the new
            ' row's id.
            If dr_NewResource("CmoResLiTy") = 200 Then
                Using frm = New diaEditEquipment()
                    frm.FormType = "Library"
                    frm.equipmentId = equipmentId
                    frm.ShowDialog()
                End Using
            End If
            RefreshResourceLibrary(False)
            If resourceFormType = "Select" Then

            End If
        End If
    End Sub
    ''' <summary>
    ''' The current description and fuel type 1 are written into the pending row. After an OK
    ''' result, CmoResLiBr is read back into the rate box.
    ''' </summary>
    Private Sub btnEqpEdit_Click(sender As Object, e As EventArgs)
        Dim frm As New diaEditEquipment
        frm.FormType = "Library"
        dr_NewResource("CmoResLiDe") = txtResDesc.EditValue
        dr_NewResource("CmoResLiEqpFuelType") = 1

        With frm
        End With

        frm.ShowDialog()
        If frm.DialogResult = DialogResult.OK Then
            txtRate.EditValue = dr_NewResource("CmoResLiBr")
        End If
    End Sub
    Private Sub WizardControl1_CancelClick(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.CancelClick
        rilTrades.View.ActiveFilter.Clear()
        ' Cancel returns DialogResult.Cancel, and the detached row is never added.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub


    Private Sub cboTrade_EditValueChanged(sender As Object, e As EventArgs)
        Dim tde As DevExpress.XtraEditors.GridLookUpEdit = sender
        Dim drv As DataRowView = tde.GetSelectedDataRow
        Dim dr As DataRow = drv.Row
    End Sub
    ''' <summary>
    ''' On OK, the focused trade row supplies TdeId for Tag and "code desc" for Text, for example
    ''' code 03 and desc Concrete give "03 Concrete". The wizard then moves to the next page.
    ''' </summary>
    Private Sub btnAddTrade_Click(sender As Object, e As EventArgs) Handles btnAddTrade.Click
        Using frm As New frmTdeSetup
        frm.Text = "Trade Setup"
        frm.Width = 900
        frm.Height = 600
        frm.formType = "Dialog"

        frm.ShowDialog()
        If frm.DialogResult = DialogResult.OK Then
            Dim dr As DataRow = frm.tlsTrades.GetFocusedDataRow
            Dim tradeNum As Integer = dr("TdeId")
            Dim tradeDesc As String = dr("TdeCode") & " " & dr("TdeDesc")
            txtTrade.Tag = tradeNum
            txtTrade.Text = tradeDesc
            WizardControl1.SetNextPage()

        End If
        End Using
    End Sub
    ''' <summary>
    ''' Only one company can be selected. On OK, the focused row's AddCoNu becomes the default
    ''' vendor.
    ''' </summary>
    Private Sub btnAddCompany_Click(sender As Object, e As EventArgs) Handles btnAddCompany.Click
        Using frm As New frmAddressBook
            frm.Text = "Add Company"
            frm.pgrDialog.Visible = True
            frm.dgvCompany.OptionsSelection.MultiSelect = False
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.OK Then
                Dim dr As DataRow = frm.dgvCompany.GetFocusedDataRow
                Dim companyId As Integer = dr("AddCoNu")
                gluDefVendor.EditValue = companyId
            End If
        End Using
    End Sub

End Class
