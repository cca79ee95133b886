<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaDateTime
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaDateTime))
        Me.cacStart = New DevExpress.XtraEditors.DateEdit()
        Me.cacEnd = New DevExpress.XtraEditors.DateEdit()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cacStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cacStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cacEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cacEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cacStart
        '
        Me.cacStart.EditValue = Nothing
        Me.cacStart.Location = New System.Drawing.Point(124, 50)
        Me.cacStart.Margin = New System.Windows.Forms.Padding(2)
        Me.cacStart.Name = "cacStart"
        Me.cacStart.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.cacStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cacStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cacStart.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
        Me.cacStart.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.cacStart.Size = New System.Drawing.Size(146, 30)
        Me.cacStart.TabIndex = 3
        '
        'cacEnd
        '
        Me.cacEnd.EditValue = Nothing
        Me.cacEnd.Location = New System.Drawing.Point(121, 135)
        Me.cacEnd.Margin = New System.Windows.Forms.Padding(2)
        Me.cacEnd.Name = "cacEnd"
        Me.cacEnd.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.cacEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cacEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cacEnd.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Fluent
        Me.cacEnd.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.cacEnd.Size = New System.Drawing.Size(146, 30)
        Me.cacEnd.TabIndex = 4
        '
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(29, 53)
        Me.lblStart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(68, 16)
        Me.lblStart.TabIndex = 5
        Me.lblStart.Text = "Begin Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 138)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "End Date"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Location = New System.Drawing.Point(195, 196)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(117, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        '
        'btnOk
        '
        Me.btnOk.ImageOptions.SvgImage = CType(resources.GetObject("btnOk.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOk.Location = New System.Drawing.Point(72, 196)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(117, 23)
        Me.btnOk.TabIndex = 10
        Me.btnOk.Text = "OK"
        '
        'diaDateTime
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(324, 241)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.cacEnd)
        Me.Controls.Add(Me.cacStart)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "diaDateTime"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Date Selector"
        CType(Me.cacStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cacStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cacEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cacEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cacStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cacEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
End Class
