<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcedures6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.lblSales = New System.Windows.Forms.Label()
        Me.txtSales = New System.Windows.Forms.TextBox()
        Me.btnBonusPercent = New System.Windows.Forms.Button()
        Me.lblBonus = New System.Windows.Forms.Label()
        Me.txtBonus = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(8, 15)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(35, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(74, 14)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(139, 20)
        Me.txtName.TabIndex = 1
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(8, 45)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(31, 13)
        Me.lblType.TabIndex = 2
        Me.lblType.Text = "Type"
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(75, 44)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(44, 20)
        Me.txtType.TabIndex = 3
        '
        'lblSales
        '
        Me.lblSales.AutoSize = True
        Me.lblSales.Location = New System.Drawing.Point(10, 77)
        Me.lblSales.Name = "lblSales"
        Me.lblSales.Size = New System.Drawing.Size(33, 13)
        Me.lblSales.TabIndex = 4
        Me.lblSales.Text = "Sales"
        '
        'txtSales
        '
        Me.txtSales.Location = New System.Drawing.Point(79, 76)
        Me.txtSales.Name = "txtSales"
        Me.txtSales.Size = New System.Drawing.Size(133, 20)
        Me.txtSales.TabIndex = 5
        '
        'btnBonusPercent
        '
        Me.btnBonusPercent.Location = New System.Drawing.Point(12, 114)
        Me.btnBonusPercent.Name = "btnBonusPercent"
        Me.btnBonusPercent.Size = New System.Drawing.Size(107, 30)
        Me.btnBonusPercent.TabIndex = 6
        Me.btnBonusPercent.Text = "Calculate Bonus %"
        Me.btnBonusPercent.UseVisualStyleBackColor = True
        '
        'lblBonus
        '
        Me.lblBonus.AutoSize = True
        Me.lblBonus.Location = New System.Drawing.Point(9, 165)
        Me.lblBonus.Name = "lblBonus"
        Me.lblBonus.Size = New System.Drawing.Size(37, 13)
        Me.lblBonus.TabIndex = 7
        Me.lblBonus.Text = "Bonus"
        '
        'txtBonus
        '
        Me.txtBonus.Location = New System.Drawing.Point(76, 162)
        Me.txtBonus.Name = "txtBonus"
        Me.txtBonus.Size = New System.Drawing.Size(135, 20)
        Me.txtBonus.TabIndex = 8
        '
        'frmProcedures6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.txtBonus)
        Me.Controls.Add(Me.lblBonus)
        Me.Controls.Add(Me.btnBonusPercent)
        Me.Controls.Add(Me.txtSales)
        Me.Controls.Add(Me.lblSales)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Name = "frmProcedures6"
        Me.Text = "Procedures"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents lblSales As System.Windows.Forms.Label
    Friend WithEvents txtSales As System.Windows.Forms.TextBox
    Friend WithEvents btnBonusPercent As System.Windows.Forms.Button
    Friend WithEvents lblBonus As System.Windows.Forms.Label
    Friend WithEvents txtBonus As System.Windows.Forms.TextBox

End Class
