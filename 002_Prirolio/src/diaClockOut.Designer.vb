<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaClockOut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaClockOut))
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.teClockIn = New DevExpress.XtraEditors.TimeEdit()
        Me.teClockOut = New DevExpress.XtraEditors.TimeEdit()
        Me.teHoursWorked = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.teClockIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teClockOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teHoursWorked.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.ImageOptions.SvgImage = CType(resources.GetObject("btnOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOk.Location = New System.Drawing.Point(89, 301)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(117, 45)
        Me.btnOk.TabIndex = 16
        Me.btnOk.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Location = New System.Drawing.Point(212, 301)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(115, 45)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        '
        'lblStart
        '
        Me.lblStart.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblStart.Location = New System.Drawing.Point(30, 56)
        Me.lblStart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(141, 51)
        Me.lblStart.TabIndex = 13
        Me.lblStart.Text = "Clock In"
        Me.lblStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label2.Location = New System.Drawing.Point(14, 224)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 30)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Hours Worked"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label3.Location = New System.Drawing.Point(11, 142)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 51)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Clock Out"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'teClockIn
        '
        Me.teClockIn.EditValue = New Date(2026, 1, 29, 0, 0, 0, 0)
        Me.teClockIn.Location = New System.Drawing.Point(176, 62)
        Me.teClockIn.Name = "teClockIn"
        Me.teClockIn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.teClockIn.Properties.Appearance.Options.UseFont = True
        Me.teClockIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teClockIn.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.teClockIn.Size = New System.Drawing.Size(151, 40)
        Me.teClockIn.TabIndex = 23
        '
        'teClockOut
        '
        Me.teClockOut.EditValue = New Date(2026, 1, 29, 0, 0, 0, 0)
        Me.teClockOut.Location = New System.Drawing.Point(176, 148)
        Me.teClockOut.Name = "teClockOut"
        Me.teClockOut.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.teClockOut.Properties.Appearance.Options.UseFont = True
        Me.teClockOut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teClockOut.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.teClockOut.Size = New System.Drawing.Size(151, 40)
        Me.teClockOut.TabIndex = 22
        '
        'teHoursWorked
        '
        Me.teHoursWorked.Location = New System.Drawing.Point(176, 220)
        Me.teHoursWorked.Name = "teHoursWorked"
        Me.teHoursWorked.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.teHoursWorked.Properties.Appearance.Options.UseFont = True
        Me.teHoursWorked.Properties.Appearance.Options.UseTextOptions = True
        Me.teHoursWorked.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.teHoursWorked.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.teHoursWorked.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teHoursWorked.Properties.DisplayFormat.FormatString = "n2"
        Me.teHoursWorked.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.teHoursWorked.Properties.EditFormat.FormatString = "n2"
        Me.teHoursWorked.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.teHoursWorked.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.teHoursWorked.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.teHoursWorked.Size = New System.Drawing.Size(151, 40)
        Me.teHoursWorked.TabIndex = 17
        '
        'diaClockOut
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(372, 385)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.teClockIn)
        Me.Controls.Add(Me.teClockOut)
        Me.Controls.Add(Me.teHoursWorked)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diaClockOut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Time Clock Override"
        CType(Me.teClockIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teClockOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teHoursWorked.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblStart As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents teClockIn As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents teClockOut As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents teHoursWorked As DevExpress.XtraEditors.SpinEdit
End Class
