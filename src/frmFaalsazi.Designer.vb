<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFaalsazi
    Inherits DevComponents.DotNetBar.Office2007Form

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
        Me.txtCodeF = New System.Windows.Forms.TextBox()
        Me.txtSText2 = New System.Windows.Forms.TextBox()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.Button1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'txtCodeF
        '
        Me.txtCodeF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCodeF.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtCodeF.Location = New System.Drawing.Point(17, 78)
        Me.txtCodeF.Name = "txtCodeF"
        Me.txtCodeF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeF.Size = New System.Drawing.Size(287, 33)
        Me.txtCodeF.TabIndex = 1
        Me.txtCodeF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSText2
        '
        Me.txtSText2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSText2.Location = New System.Drawing.Point(17, 14)
        Me.txtSText2.Name = "txtSText2"
        Me.txtSText2.ReadOnly = True
        Me.txtSText2.Size = New System.Drawing.Size(287, 27)
        Me.txtSText2.TabStop = False
        Me.txtSText2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(12, 46)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(292, 26)
        Me.LabelX15.TabIndex = 89
        Me.LabelX15.Text = "لطفا کد فعالسازی نرم افزار را وارد نمائید"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Button1
        '
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.Button1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Image = My.Resources.Resources.ok_24
        Me.Button1.Location = New System.Drawing.Point(169, 117)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 52)
        Me.Button1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Button1.TabIndex = 90
        Me.Button1.Text = "تأییــــد"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX3.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX3.Image = My.Resources.Resources._Exit
        Me.ButtonX3.Location = New System.Drawing.Point(17, 117)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(133, 52)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX3.TabIndex = 114
        Me.ButtonX3.TabStop = False
        Me.ButtonX3.Text = "خروج"
        '
        'frmFaalsazi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 185)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelX15)
        Me.Controls.Add(Me.txtCodeF)
        Me.Controls.Add(Me.txtSText2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFaalsazi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فعالسازی نرم افزار"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodeF As System.Windows.Forms.TextBox
    Friend WithEvents txtSText2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Button1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX

End Class
