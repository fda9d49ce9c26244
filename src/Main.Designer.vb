<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnNamN = New DevComponents.DotNetBar.ButtonX()
        Me.btnShasi = New DevComponents.DotNetBar.ButtonX()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnTanzimat = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnNamN)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Controls.Add(Me.btnTanzimat)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.btnShasi)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 56)
        '
        'btnNamN
        '
        Me.btnNamN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNamN.Font = New System.Drawing.Font("B Zar", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNamN.Name = "btnNamN"
        Me.btnNamN.TabStop = False
        '
        'btnShasi
        '
        Me.btnShasi.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShasi.Image = My.Resources.Resources.Add1
        Me.btnShasi.Name = "btnShasi"
        Me.btnShasi.Size = New System.Drawing.Size(140, 56)
        Me.btnShasi.TabIndex = 0
        Me.btnShasi.Text = "کارشناسی جدید"
        '
        'btnSearch
        '
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Image = My.Resources.Resources.search
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(140, 56)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "بایگانی"
        '
        'btnTanzimat
        '
        Me.btnTanzimat.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnTanzimat.Image = My.Resources.Resources.edit
        Me.btnTanzimat.Name = "btnTanzimat"
        Me.btnTanzimat.Size = New System.Drawing.Size(140, 56)
        Me.btnTanzimat.TabIndex = 2
        Me.btnTanzimat.Text = "تنظیمات"
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnExit.Image = My.Resources.Resources._Exit
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(110, 56)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "خروج"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.IsMdiContainer = True
        Me.Name = "Main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "کارشناسی رنگ و بدنه"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnNamN As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnShasi As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnTanzimat As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
End Class
