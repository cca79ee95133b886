<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOrdItems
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
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddConditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendConfirmationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduledOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduledOrdersByVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduledOrdersByProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdersByProjectAndVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnRentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlTop.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBody
        '
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 31)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(855, 216)
        Me.pnlBody.TabIndex = 5
        '
        'pnlBottom
        '
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 247)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(855, 31)
        Me.pnlBottom.TabIndex = 4
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.MenuStrip1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(855, 31)
        Me.pnlTop.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderToolStripMenuItem, Me.tsmReports})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(855, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OrderToolStripMenuItem
        '
        Me.OrderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddItemToolStripMenuItem, Me.AddConditionToolStripMenuItem, Me.PrintPOToolStripMenuItem, Me.OpenInvoiceToolStripMenuItem, Me.SendConfirmationToolStripMenuItem})
        Me.OrderToolStripMenuItem.Name = "OrderToolStripMenuItem"
        Me.OrderToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.OrderToolStripMenuItem.Text = "Order"
        '
        'AddItemToolStripMenuItem
        '
        Me.AddItemToolStripMenuItem.Name = "AddItemToolStripMenuItem"
        Me.AddItemToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.AddItemToolStripMenuItem.Text = "Add Item"
        '
        'AddConditionToolStripMenuItem
        '
        Me.AddConditionToolStripMenuItem.Name = "AddConditionToolStripMenuItem"
        Me.AddConditionToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.AddConditionToolStripMenuItem.Text = "Add Condition"
        '
        'PrintPOToolStripMenuItem
        '
        Me.PrintPOToolStripMenuItem.Name = "PrintPOToolStripMenuItem"
        Me.PrintPOToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.PrintPOToolStripMenuItem.Text = "Print PO"
        '
        'OpenInvoiceToolStripMenuItem
        '
        Me.OpenInvoiceToolStripMenuItem.Name = "OpenInvoiceToolStripMenuItem"
        Me.OpenInvoiceToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.OpenInvoiceToolStripMenuItem.Text = "Open Invoice"
        Me.OpenInvoiceToolStripMenuItem.Visible = False
        '
        'SendConfirmationToolStripMenuItem
        '
        Me.SendConfirmationToolStripMenuItem.Name = "SendConfirmationToolStripMenuItem"
        Me.SendConfirmationToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SendConfirmationToolStripMenuItem.Text = "Send Confirmation"
        '
        'tsmReports
        '
        Me.tsmReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScheduledOrdersToolStripMenuItem, Me.ScheduledOrdersByVendorToolStripMenuItem, Me.ScheduledOrdersByProjectToolStripMenuItem, Me.OrdersByProjectAndVendorToolStripMenuItem, Me.OnRentToolStripMenuItem})
        Me.tsmReports.Name = "tsmReports"
        Me.tsmReports.Size = New System.Drawing.Size(59, 20)
        Me.tsmReports.Text = "Reports"
        '
        'ScheduledOrdersToolStripMenuItem
        '
        Me.ScheduledOrdersToolStripMenuItem.Name = "ScheduledOrdersToolStripMenuItem"
        Me.ScheduledOrdersToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ScheduledOrdersToolStripMenuItem.Text = "Sched Orders"
        '
        'ScheduledOrdersByVendorToolStripMenuItem
        '
        Me.ScheduledOrdersByVendorToolStripMenuItem.Enabled = False
        Me.ScheduledOrdersByVendorToolStripMenuItem.Name = "ScheduledOrdersByVendorToolStripMenuItem"
        Me.ScheduledOrdersByVendorToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ScheduledOrdersByVendorToolStripMenuItem.Text = "Sched Orders by Vendor"
        '
        'ScheduledOrdersByProjectToolStripMenuItem
        '
        Me.ScheduledOrdersByProjectToolStripMenuItem.Enabled = False
        Me.ScheduledOrdersByProjectToolStripMenuItem.Name = "ScheduledOrdersByProjectToolStripMenuItem"
        Me.ScheduledOrdersByProjectToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ScheduledOrdersByProjectToolStripMenuItem.Text = "Orders by Project"
        '
        'OrdersByProjectAndVendorToolStripMenuItem
        '
        Me.OrdersByProjectAndVendorToolStripMenuItem.Enabled = False
        Me.OrdersByProjectAndVendorToolStripMenuItem.Name = "OrdersByProjectAndVendorToolStripMenuItem"
        Me.OrdersByProjectAndVendorToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.OrdersByProjectAndVendorToolStripMenuItem.Text = "Orders by Project and Vendor"
        '
        'OnRentToolStripMenuItem
        '
        Me.OnRentToolStripMenuItem.Name = "OnRentToolStripMenuItem"
        Me.OnRentToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.OnRentToolStripMenuItem.Text = "On Rent"
        '
        'frmOrdItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(855, 278)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmOrdItems"
        Me.Text = "frmOrdItems"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents pnlBottom As Panel
    Friend WithEvents pnlTop As Panel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents OrderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddItemToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddConditionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintPOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenInvoiceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SendConfirmationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsmReports As ToolStripMenuItem
    Friend WithEvents ScheduledOrdersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScheduledOrdersByVendorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScheduledOrdersByProjectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OrdersByProjectAndVendorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnRentToolStripMenuItem As ToolStripMenuItem
End Class
