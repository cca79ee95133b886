<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaCmoCalcPaving
    Inherits System.Windows.Forms.Form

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
        btnUpdate = New Button()
        lblCostItem = New Label()
        lblUm = New Label()
        lblQty = New Label()
        btnCalc = New Button()
        lblAggDepth = New Label()
        lblAggWeight = New Label()
        txtDepth = New TextBox()
        txtWeight = New TextBox()
        lblTotal = New Label()
        Label1 = New Label()
        SuspendLayout()
        ' 
        ' btnUpdate
        ' 
        btnUpdate.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnUpdate.Location = New Point(371, 151)
        btnUpdate.Name = "btnUpdate"
        btnUpdate.Size = New Size(75, 28)
        btnUpdate.TabIndex = 0
        btnUpdate.Text = "Update"
        btnUpdate.UseVisualStyleBackColor = True
        ' 
        ' lblCostItem
        ' 
        lblCostItem.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblCostItem.Location = New Point(12, 9)
        lblCostItem.Name = "lblCostItem"
        lblCostItem.Size = New Size(283, 50)
        lblCostItem.TabIndex = 2
        lblCostItem.Text = "Label1"
        ' 
        ' lblUm
        ' 
        lblUm.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblUm.Location = New Point(393, 9)
        lblUm.Name = "lblUm"
        lblUm.Size = New Size(53, 23)
        lblUm.TabIndex = 3
        lblUm.Text = "Label2"
        ' 
        ' lblQty
        ' 
        lblQty.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblQty.Location = New Point(290, 9)
        lblQty.Name = "lblQty"
        lblQty.Size = New Size(75, 23)
        lblQty.TabIndex = 4
        lblQty.Text = "Label2"
        ' 
        ' btnCalc
        ' 
        btnCalc.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnCalc.Location = New Point(259, 151)
        btnCalc.Name = "btnCalc"
        btnCalc.Size = New Size(106, 28)
        btnCalc.TabIndex = 5
        btnCalc.Text = "Calculate"
        btnCalc.UseVisualStyleBackColor = True
        ' 
        ' lblAggDepth
        ' 
        lblAggDepth.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblAggDepth.Location = New Point(12, 65)
        lblAggDepth.Name = "lblAggDepth"
        lblAggDepth.Size = New Size(283, 23)
        lblAggDepth.TabIndex = 6
        lblAggDepth.Text = "Depth (Inches)"
        ' 
        ' lblAggWeight
        ' 
        lblAggWeight.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblAggWeight.Location = New Point(12, 88)
        lblAggWeight.Name = "lblAggWeight"
        lblAggWeight.Size = New Size(283, 23)
        lblAggWeight.TabIndex = 7
        lblAggWeight.Text = "Weight TN/CY"
        ' 
        ' txtDepth
        ' 
        txtDepth.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtDepth.Location = New Point(290, 62)
        txtDepth.Name = "txtDepth"
        txtDepth.Size = New Size(75, 23)
        txtDepth.TabIndex = 10
        txtDepth.Text = "6"
        txtDepth.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtWeight
        ' 
        txtWeight.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtWeight.Location = New Point(290, 85)
        txtWeight.Name = "txtWeight"
        txtWeight.Size = New Size(75, 23)
        txtWeight.TabIndex = 11
        txtWeight.Text = "1.85"
        txtWeight.TextAlign = HorizontalAlignment.Center
        ' 
        ' lblTotal
        ' 
        lblTotal.BackColor = SystemColors.GradientInactiveCaption
        lblTotal.BorderStyle = BorderStyle.Fixed3D
        lblTotal.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblTotal.Location = New Point(272, 111)
        lblTotal.Name = "lblTotal"
        lblTotal.Size = New Size(93, 23)
        lblTotal.TabIndex = 15
        lblTotal.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(368, 111)
        Label1.Name = "Label1"
        Label1.Size = New Size(78, 23)
        Label1.TabIndex = 16
        Label1.Text = "TN"
        Label1.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' diaCmoCalcPaving
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(457, 242)
        Controls.Add(Label1)
        Controls.Add(lblTotal)
        Controls.Add(txtWeight)
        Controls.Add(txtDepth)
        Controls.Add(lblAggWeight)
        Controls.Add(lblAggDepth)
        Controls.Add(btnCalc)
        Controls.Add(lblQty)
        Controls.Add(lblUm)
        Controls.Add(lblCostItem)
        Controls.Add(btnUpdate)
        Name = "diaCmoCalcPaving"
        Text = "diaCmoCalcPaving"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents btnUpdate As Button
    Friend WithEvents lblCostItem As Label
    Friend WithEvents lblUm As Label
    Friend WithEvents lblQty As Label
    Friend WithEvents btnCalc As Button
    Friend WithEvents lblAggDepth As Label
    Friend WithEvents lblAggWeight As Label
    Friend WithEvents txtDepth As TextBox
    Friend WithEvents txtWeight As TextBox
    Friend WithEvents lblTotal As Label
    Friend WithEvents Label1 As Label
End Class
