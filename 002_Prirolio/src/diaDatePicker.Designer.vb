<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaDatePicker
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaDatePicker))
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.tpnDateTime = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tabDate = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.calEdit = New DevExpress.XtraEditors.Controls.CalendarControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnNextYear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnToday = New DevExpress.XtraEditors.SimpleButton()
        Me.tabTime = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tedTime = New DevExpress.XtraEditors.TimeEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.tpnDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpnDateTime.SuspendLayout()
        Me.tabDate.SuspendLayout()
        CType(Me.calEdit.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.tabTime.SuspendLayout()
        CType(Me.tedTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(324, 6)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(405, 6)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.btnOK)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 428)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(532, 41)
        Me.PanelControl1.TabIndex = 4
        '
        'tpnDateTime
        '
        Me.tpnDateTime.Controls.Add(Me.tabDate)
        Me.tpnDateTime.Controls.Add(Me.tabTime)
        Me.tpnDateTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpnDateTime.Location = New System.Drawing.Point(0, 0)
        Me.tpnDateTime.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tpnDateTime.Name = "tpnDateTime"
        Me.tpnDateTime.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tabDate, Me.tabTime})
        Me.tpnDateTime.RegularSize = New System.Drawing.Size(532, 428)
        Me.tpnDateTime.SelectedPage = Me.tabDate
        Me.tpnDateTime.Size = New System.Drawing.Size(532, 428)
        Me.tpnDateTime.TabIndex = 5
        Me.tpnDateTime.Text = "TabPane1"
        '
        'tabDate
        '
        Me.tabDate.Caption = "Date"
        Me.tabDate.Controls.Add(Me.calEdit)
        Me.tabDate.Controls.Add(Me.PanelControl2)
        Me.tabDate.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabDate.Name = "tabDate"
        Me.tabDate.Size = New System.Drawing.Size(532, 387)
        '
        'calEdit
        '
        Me.calEdit.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calEdit.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Simple
        Me.calEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calEdit.Location = New System.Drawing.Point(0, 0)
        Me.calEdit.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.calEdit.Name = "calEdit"
        Me.calEdit.ShowTodayButton = False
        Me.calEdit.Size = New System.Drawing.Size(401, 387)
        Me.calEdit.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnNextYear)
        Me.PanelControl2.Controls.Add(Me.btnToday)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(401, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(131, 387)
        Me.PanelControl2.TabIndex = 3
        '
        'btnNextYear
        '
        Me.btnNextYear.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnNextYear.Location = New System.Drawing.Point(2, 25)
        Me.btnNextYear.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnNextYear.Name = "btnNextYear"
        Me.btnNextYear.Size = New System.Drawing.Size(127, 23)
        Me.btnNextYear.TabIndex = 3
        Me.btnNextYear.Text = "Next Year"
        '
        'btnToday
        '
        Me.btnToday.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnToday.Location = New System.Drawing.Point(2, 2)
        Me.btnToday.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(127, 23)
        Me.btnToday.TabIndex = 2
        Me.btnToday.Text = "Today"
        '
        'tabTime
        '
        Me.tabTime.Caption = "Time"
        Me.tabTime.Controls.Add(Me.tedTime)
        Me.tabTime.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tabTime.Name = "tabTime"
        Me.tabTime.Size = New System.Drawing.Size(532, 428)
        '
        'tedTime
        '
        Me.tedTime.EditValue = New Date(2026, 2, 3, 0, 0, 0, 0)
        Me.tedTime.Location = New System.Drawing.Point(49, 73)
        Me.tedTime.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.tedTime.Name = "tedTime"
        Me.tedTime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 30.0!)
        Me.tedTime.Properties.Appearance.Options.UseFont = True
        Me.tedTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tedTime.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.tedTime.Size = New System.Drawing.Size(394, 62)
        Me.tedTime.TabIndex = 0
        '
        'diaDatePicker
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(532, 469)
        Me.Controls.Add(Me.tpnDateTime)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IconOptions.SvgImage = CType(resources.GetObject("diaDatePicker.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diaDatePicker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Date"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.tpnDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpnDateTime.ResumeLayout(False)
        Me.tabDate.ResumeLayout(False)
        Me.tabDate.PerformLayout()
        CType(Me.calEdit.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.tabTime.ResumeLayout(False)
        CType(Me.tedTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tpnDateTime As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tabDate As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tabTime As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents calEdit As DevExpress.XtraEditors.Controls.CalendarControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnToday As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNextYear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tedTime As DevExpress.XtraEditors.TimeEdit
End Class
