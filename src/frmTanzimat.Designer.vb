Partial Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.ChkPortrait = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ChkBackground = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ChkTel = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ChkName = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line23 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX12 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.t60 = New System.Windows.Forms.TextBox
        Me.Line24 = New DevComponents.DotNetBar.Controls.Line
        Me.t59 = New System.Windows.Forms.TextBox
        Me.t58 = New System.Windows.Forms.TextBox
        Me.t57 = New System.Windows.Forms.TextBox
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX
        Me.lstFont12 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t56 = New System.Windows.Forms.TextBox
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line21 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX11 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.t55 = New System.Windows.Forms.TextBox
        Me.Line22 = New DevComponents.DotNetBar.Controls.Line
        Me.t54 = New System.Windows.Forms.TextBox
        Me.t53 = New System.Windows.Forms.TextBox
        Me.t52 = New System.Windows.Forms.TextBox
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX
        Me.lstFont11 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t51 = New System.Windows.Forms.TextBox
        Me.ChkA5 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ChkA4 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ChkAks = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line19 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX10 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.lstFont10 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t50 = New System.Windows.Forms.TextBox
        Me.t49 = New System.Windows.Forms.TextBox
        Me.t48 = New System.Windows.Forms.TextBox
        Me.t47 = New System.Windows.Forms.TextBox
        Me.Line20 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX
        Me.t46 = New System.Windows.Forms.TextBox
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line17 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX9 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.lstFont9 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t45 = New System.Windows.Forms.TextBox
        Me.t44 = New System.Windows.Forms.TextBox
        Me.t43 = New System.Windows.Forms.TextBox
        Me.t42 = New System.Windows.Forms.TextBox
        Me.Line18 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX
        Me.t41 = New System.Windows.Forms.TextBox
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX23 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line16 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX8 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.lstFont8 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t40 = New System.Windows.Forms.TextBox
        Me.t39 = New System.Windows.Forms.TextBox
        Me.t38 = New System.Windows.Forms.TextBox
        Me.t37 = New System.Windows.Forms.TextBox
        Me.Line8 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.t36 = New System.Windows.Forms.TextBox
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line15 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX7 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.lstFont7 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t35 = New System.Windows.Forms.TextBox
        Me.t34 = New System.Windows.Forms.TextBox
        Me.t33 = New System.Windows.Forms.TextBox
        Me.t32 = New System.Windows.Forms.TextBox
        Me.Line7 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.t31 = New System.Windows.Forms.TextBox
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line14 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX6 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.lstFont6 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t30 = New System.Windows.Forms.TextBox
        Me.t29 = New System.Windows.Forms.TextBox
        Me.t28 = New System.Windows.Forms.TextBox
        Me.t27 = New System.Windows.Forms.TextBox
        Me.Line6 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.t26 = New System.Windows.Forms.TextBox
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line13 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX5 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.lstFont5 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t25 = New System.Windows.Forms.TextBox
        Me.t24 = New System.Windows.Forms.TextBox
        Me.t23 = New System.Windows.Forms.TextBox
        Me.t22 = New System.Windows.Forms.TextBox
        Me.Line5 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.t21 = New System.Windows.Forms.TextBox
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line12 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX4 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.lstFont4 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t20 = New System.Windows.Forms.TextBox
        Me.t19 = New System.Windows.Forms.TextBox
        Me.t18 = New System.Windows.Forms.TextBox
        Me.t17 = New System.Windows.Forms.TextBox
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.t16 = New System.Windows.Forms.TextBox
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line11 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.t15 = New System.Windows.Forms.TextBox
        Me.t14 = New System.Windows.Forms.TextBox
        Me.t13 = New System.Windows.Forms.TextBox
        Me.t12 = New System.Windows.Forms.TextBox
        Me.lstFont3 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.t11 = New System.Windows.Forms.TextBox
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line10 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.t10 = New System.Windows.Forms.TextBox
        Me.t9 = New System.Windows.Forms.TextBox
        Me.t8 = New System.Windows.Forms.TextBox
        Me.t7 = New System.Windows.Forms.TextBox
        Me.lstFont2 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX
        Me.t6 = New System.Windows.Forms.TextBox
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Line9 = New DevComponents.DotNetBar.Controls.Line
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.t5 = New System.Windows.Forms.TextBox
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line
        Me.t4 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.TextBox
        Me.t2 = New System.Windows.Forms.TextBox
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.lstFont1 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.t1 = New System.Windows.Forms.TextBox
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.btnDelet = New DevComponents.DotNetBar.ButtonX
        Me.btnEdit = New DevComponents.DotNetBar.ButtonX
        Me.btnJadid = New DevComponents.DotNetBar.ButtonX
        Me.GroupJ = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX
        Me.btnSabtJ = New DevComponents.DotNetBar.ButtonX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.txtRamzt = New System.Windows.Forms.TextBox
        Me.txtRamz1 = New System.Windows.Forms.TextBox
        Me.btnDel = New DevComponents.DotNetBar.ButtonX
        Me.GroupT = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.txtRamzTTF = New System.Windows.Forms.TextBox
        Me.btnSabtT = New DevComponents.DotNetBar.ButtonX
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.txtRamzTTT = New System.Windows.Forms.TextBox
        Me.txtRamzTTJ = New System.Windows.Forms.TextBox
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.GroupPanel12 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX
        Me.lblMasir = New DevComponents.DotNetBar.LabelX
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.txtNamM = New System.Windows.Forms.TextBox
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.btnSkin = New DevComponents.DotNetBar.ButtonX
        Me.btn1 = New DevComponents.DotNetBar.ButtonItem
        Me.btn2 = New DevComponents.DotNetBar.ButtonItem
        Me.btn3 = New DevComponents.DotNetBar.ButtonItem
        Me.btn4 = New DevComponents.DotNetBar.ButtonItem
        Me.btn5 = New DevComponents.DotNetBar.ButtonItem
        Me.btn6 = New DevComponents.DotNetBar.ButtonItem
        Me.btn7 = New DevComponents.DotNetBar.ButtonItem
        Me.btn8 = New DevComponents.DotNetBar.ButtonItem
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX
        Me.txtMatnN = New System.Windows.Forms.TextBox
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX
        Me.txtMatn = New System.Windows.Forms.TextBox
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.txtSalem = New System.Windows.Forms.TextBox
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.txtKhodro = New System.Windows.Forms.TextBox
        Me.txtColor = New System.Windows.Forms.TextBox
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.GroupPanel14.SuspendLayout()
        Me.GroupPanel13.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.GroupJ.SuspendLayout()
        Me.GroupT.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.GroupPanel12.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.GroupPanel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.CausesValidation = False
        Me.SuperTabControl1.CloseButtonOnTabsAlwaysDisplayed = False
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.CloseBox, Me.SuperTabControl1.ControlBox.MenuBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.FixedTabSize = New System.Drawing.Size(130, 30)
        Me.SuperTabControl1.Location = New System.Drawing.Point(6, 14)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 3
        Me.SuperTabControl1.Size = New System.Drawing.Size(836, 600)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SuperTabControl1.TabIndex = 1
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3, Me.SuperTabItem4, Me.SuperTabItem5})
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTabControlPanel4.Controls.Add(Me.ChkPortrait)
        Me.SuperTabControlPanel4.Controls.Add(Me.ChkBackground)
        Me.SuperTabControlPanel4.Controls.Add(Me.ChkTel)
        Me.SuperTabControlPanel4.Controls.Add(Me.ChkName)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel14)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel13)
        Me.SuperTabControlPanel4.Controls.Add(Me.ChkA5)
        Me.SuperTabControlPanel4.Controls.Add(Me.ChkA4)
        Me.SuperTabControlPanel4.Controls.Add(Me.ChkAks)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel10)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel9)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX25)
        Me.SuperTabControlPanel4.Controls.Add(Me.ButtonX23)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX23)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX22)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX19)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel5)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel6)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel7)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel8)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel3)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel4)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel2)
        Me.SuperTabControlPanel4.Controls.Add(Me.GroupPanel1)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX20)
        Me.SuperTabControlPanel4.Controls.Add(Me.LabelX24)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(836, 568)
        Me.SuperTabControlPanel4.TabIndex = 3
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'ChkPortrait
        '
        Me.ChkPortrait.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ChkPortrait.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ChkPortrait.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkPortrait.Location = New System.Drawing.Point(110, 534)
        Me.ChkPortrait.Name = "ChkPortrait"
        Me.ChkPortrait.Size = New System.Drawing.Size(52, 27)
        Me.ChkPortrait.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChkPortrait.TabIndex = 114
        Me.ChkPortrait.Text = "عمودی"
        '
        'ChkBackground
        '
        Me.ChkBackground.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ChkBackground.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ChkBackground.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkBackground.Location = New System.Drawing.Point(638, 530)
        Me.ChkBackground.Name = "ChkBackground"
        Me.ChkBackground.Size = New System.Drawing.Size(95, 27)
        Me.ChkBackground.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChkBackground.TabIndex = 113
        Me.ChkBackground.Text = " نمایش زمینه فرم"
        '
        'ChkTel
        '
        Me.ChkTel.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ChkTel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ChkTel.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkTel.Location = New System.Drawing.Point(416, 530)
        Me.ChkTel.Name = "ChkTel"
        Me.ChkTel.Size = New System.Drawing.Size(109, 27)
        Me.ChkTel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChkTel.TabIndex = 111
        Me.ChkTel.Text = " نمایش تلفن مشتری"
        '
        'ChkName
        '
        Me.ChkName.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ChkName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ChkName.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkName.Location = New System.Drawing.Point(531, 530)
        Me.ChkName.Name = "ChkName"
        Me.ChkName.Size = New System.Drawing.Size(101, 27)
        Me.ChkName.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChkName.TabIndex = 110
        Me.ChkName.Text = " نمایش نام مشتری"
        '
        'GroupPanel14
        '
        Me.GroupPanel14.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel14.Controls.Add(Me.Line23)
        Me.GroupPanel14.Controls.Add(Me.CheckBoxX12)
        Me.GroupPanel14.Controls.Add(Me.t60)
        Me.GroupPanel14.Controls.Add(Me.Line24)
        Me.GroupPanel14.Controls.Add(Me.t59)
        Me.GroupPanel14.Controls.Add(Me.t58)
        Me.GroupPanel14.Controls.Add(Me.t57)
        Me.GroupPanel14.Controls.Add(Me.LabelX32)
        Me.GroupPanel14.Controls.Add(Me.lstFont12)
        Me.GroupPanel14.Controls.Add(Me.t56)
        Me.GroupPanel14.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel14.Location = New System.Drawing.Point(53, 445)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(768, 39)
        '
        '
        '
        Me.GroupPanel14.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel14.Style.BackColorGradientAngle = 90
        Me.GroupPanel14.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel14.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderBottomWidth = 1
        Me.GroupPanel14.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel14.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderLeftWidth = 1
        Me.GroupPanel14.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderRightWidth = 1
        Me.GroupPanel14.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderTopWidth = 1
        Me.GroupPanel14.Style.CornerDiameter = 4
        Me.GroupPanel14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel14.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel14.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel14.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel14.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel14.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel14.TabIndex = 109
        '
        'Line23
        '
        Me.Line23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line23.BackColor = System.Drawing.Color.Transparent
        Me.Line23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line23.Location = New System.Drawing.Point(303, -3)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(10, 40)
        Me.Line23.TabIndex = 102
        Me.Line23.Text = "Line23"
        Me.Line23.VerticalLine = True
        '
        'CheckBoxX12
        '
        Me.CheckBoxX12.AutoSize = True
        Me.CheckBoxX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX12.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX12.Name = "CheckBoxX12"
        Me.CheckBoxX12.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX12.TabIndex = 101
        Me.CheckBoxX12.Text = "Bold"
        '
        't60
        '
        Me.t60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t60.BackColor = System.Drawing.SystemColors.Menu
        Me.t60.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t60.Location = New System.Drawing.Point(212, 1)
        Me.t60.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t60.Name = "t60"
        Me.t60.Size = New System.Drawing.Size(38, 31)
        Me.t60.TabIndex = 47
        Me.t60.TabStop = False
        Me.t60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Line24
        '
        Me.Line24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line24.BackColor = System.Drawing.Color.Transparent
        Me.Line24.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line24.Location = New System.Drawing.Point(664, -3)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(10, 40)
        Me.Line24.TabIndex = 46
        Me.Line24.Text = "Line24"
        Me.Line24.VerticalLine = True
        '
        't59
        '
        Me.t59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t59.BackColor = System.Drawing.SystemColors.Menu
        Me.t59.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t59.Location = New System.Drawing.Point(318, 2)
        Me.t59.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t59.Name = "t59"
        Me.t59.Size = New System.Drawing.Size(80, 31)
        Me.t59.TabIndex = 45
        Me.t59.TabStop = False
        Me.t59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't58
        '
        Me.t58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t58.BackColor = System.Drawing.SystemColors.Menu
        Me.t58.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t58.Location = New System.Drawing.Point(406, 2)
        Me.t58.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t58.Name = "t58"
        Me.t58.Size = New System.Drawing.Size(80, 31)
        Me.t58.TabIndex = 43
        Me.t58.TabStop = False
        Me.t58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't57
        '
        Me.t57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t57.BackColor = System.Drawing.SystemColors.Menu
        Me.t57.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t57.Location = New System.Drawing.Point(494, 2)
        Me.t57.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t57.Name = "t57"
        Me.t57.Size = New System.Drawing.Size(80, 31)
        Me.t57.TabIndex = 41
        Me.t57.TabStop = False
        Me.t57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX32
        '
        Me.LabelX32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX32.Location = New System.Drawing.Point(683, 5)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(66, 23)
        Me.LabelX32.TabIndex = 24
        Me.LabelX32.Text = "تلفن مشتری"
        '
        'lstFont12
        '
        Me.lstFont12.DisplayMember = "Text"
        Me.lstFont12.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont12.FormattingEnabled = True
        Me.lstFont12.ItemHeight = 24
        Me.lstFont12.Location = New System.Drawing.Point(9, 2)
        Me.lstFont12.Name = "lstFont12"
        Me.lstFont12.Size = New System.Drawing.Size(198, 30)
        Me.lstFont12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont12.TabIndex = 100
        Me.lstFont12.TabStop = False
        '
        't56
        '
        Me.t56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t56.BackColor = System.Drawing.SystemColors.Menu
        Me.t56.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t56.Location = New System.Drawing.Point(582, 2)
        Me.t56.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t56.Name = "t56"
        Me.t56.Size = New System.Drawing.Size(80, 31)
        Me.t56.TabIndex = 25
        Me.t56.TabStop = False
        Me.t56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupPanel13
        '
        Me.GroupPanel13.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel13.Controls.Add(Me.Line21)
        Me.GroupPanel13.Controls.Add(Me.CheckBoxX11)
        Me.GroupPanel13.Controls.Add(Me.t55)
        Me.GroupPanel13.Controls.Add(Me.Line22)
        Me.GroupPanel13.Controls.Add(Me.t54)
        Me.GroupPanel13.Controls.Add(Me.t53)
        Me.GroupPanel13.Controls.Add(Me.t52)
        Me.GroupPanel13.Controls.Add(Me.LabelX31)
        Me.GroupPanel13.Controls.Add(Me.lstFont11)
        Me.GroupPanel13.Controls.Add(Me.t51)
        Me.GroupPanel13.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel13.Location = New System.Drawing.Point(53, 405)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(768, 39)
        '
        '
        '
        Me.GroupPanel13.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel13.Style.BackColorGradientAngle = 90
        Me.GroupPanel13.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel13.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderBottomWidth = 1
        Me.GroupPanel13.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel13.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderLeftWidth = 1
        Me.GroupPanel13.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderRightWidth = 1
        Me.GroupPanel13.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderTopWidth = 1
        Me.GroupPanel13.Style.CornerDiameter = 4
        Me.GroupPanel13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel13.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel13.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel13.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel13.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel13.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel13.TabIndex = 108
        '
        'Line21
        '
        Me.Line21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line21.BackColor = System.Drawing.Color.Transparent
        Me.Line21.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line21.Location = New System.Drawing.Point(303, -3)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(10, 40)
        Me.Line21.TabIndex = 102
        Me.Line21.Text = "Line21"
        Me.Line21.VerticalLine = True
        '
        'CheckBoxX11
        '
        Me.CheckBoxX11.AutoSize = True
        Me.CheckBoxX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX11.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX11.Name = "CheckBoxX11"
        Me.CheckBoxX11.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX11.TabIndex = 101
        Me.CheckBoxX11.Text = "Bold"
        '
        't55
        '
        Me.t55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t55.BackColor = System.Drawing.SystemColors.Menu
        Me.t55.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t55.Location = New System.Drawing.Point(212, 1)
        Me.t55.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t55.Name = "t55"
        Me.t55.Size = New System.Drawing.Size(38, 31)
        Me.t55.TabIndex = 47
        Me.t55.TabStop = False
        Me.t55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Line22
        '
        Me.Line22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line22.BackColor = System.Drawing.Color.Transparent
        Me.Line22.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line22.Location = New System.Drawing.Point(664, -3)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(10, 40)
        Me.Line22.TabIndex = 46
        Me.Line22.Text = "Line22"
        Me.Line22.VerticalLine = True
        '
        't54
        '
        Me.t54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t54.BackColor = System.Drawing.SystemColors.Menu
        Me.t54.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t54.Location = New System.Drawing.Point(318, 2)
        Me.t54.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t54.Name = "t54"
        Me.t54.Size = New System.Drawing.Size(80, 31)
        Me.t54.TabIndex = 45
        Me.t54.TabStop = False
        Me.t54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't53
        '
        Me.t53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t53.BackColor = System.Drawing.SystemColors.Menu
        Me.t53.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t53.Location = New System.Drawing.Point(406, 2)
        Me.t53.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t53.Name = "t53"
        Me.t53.Size = New System.Drawing.Size(80, 31)
        Me.t53.TabIndex = 43
        Me.t53.TabStop = False
        Me.t53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        't52
        '
        Me.t52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t52.BackColor = System.Drawing.SystemColors.Menu
        Me.t52.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t52.Location = New System.Drawing.Point(494, 2)
        Me.t52.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t52.Name = "t52"
        Me.t52.Size = New System.Drawing.Size(80, 31)
        Me.t52.TabIndex = 41
        Me.t52.TabStop = False
        Me.t52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX31
        '
        Me.LabelX31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX31.Location = New System.Drawing.Point(683, 5)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(66, 23)
        Me.LabelX31.TabIndex = 24
        Me.LabelX31.Text = "نام مشتری"
        '
        'lstFont11
        '
        Me.lstFont11.DisplayMember = "Text"
        Me.lstFont11.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont11.FormattingEnabled = True
        Me.lstFont11.ItemHeight = 24
        Me.lstFont11.Location = New System.Drawing.Point(9, 2)
        Me.lstFont11.Name = "lstFont11"
        Me.lstFont11.Size = New System.Drawing.Size(198, 30)
        Me.lstFont11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont11.TabIndex = 100
        Me.lstFont11.TabStop = False
        '
        't51
        '
        Me.t51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t51.BackColor = System.Drawing.SystemColors.Menu
        Me.t51.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t51.Location = New System.Drawing.Point(582, 2)
        Me.t51.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t51.Name = "t51"
        Me.t51.Size = New System.Drawing.Size(80, 31)
        Me.t51.TabIndex = 25
        Me.t51.TabStop = False
        Me.t51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChkA5
        '
        Me.ChkA5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ChkA5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ChkA5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkA5.Location = New System.Drawing.Point(64, 534)
        Me.ChkA5.Name = "ChkA5"
        Me.ChkA5.Size = New System.Drawing.Size(40, 27)
        Me.ChkA5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChkA5.TabIndex = 107
        Me.ChkA5.Text = "A5"
        '
        'ChkA4
        '
        Me.ChkA4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ChkA4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ChkA4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkA4.Location = New System.Drawing.Point(18, 534)
        Me.ChkA4.Name = "ChkA4"
        Me.ChkA4.Size = New System.Drawing.Size(40, 27)
        Me.ChkA4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChkA4.TabIndex = 106
        Me.ChkA4.Text = "A4"
        '
        'ChkAks
        '
        Me.ChkAks.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ChkAks.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ChkAks.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChkAks.Location = New System.Drawing.Point(739, 530)
        Me.ChkAks.Name = "ChkAks"
        Me.ChkAks.Size = New System.Drawing.Size(79, 27)
        Me.ChkAks.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChkAks.TabIndex = 105
        Me.ChkAks.Text = " نمایش عکس"
        '
        'GroupPanel10
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.Line19)
        Me.GroupPanel10.Controls.Add(Me.CheckBoxX10)
        Me.GroupPanel10.Controls.Add(Me.lstFont10)
        Me.GroupPanel10.Controls.Add(Me.t50)
        Me.GroupPanel10.Controls.Add(Me.t49)
        Me.GroupPanel10.Controls.Add(Me.t48)
        Me.GroupPanel10.Controls.Add(Me.t47)
        Me.GroupPanel10.Controls.Add(Me.Line20)
        Me.GroupPanel10.Controls.Add(Me.LabelX27)
        Me.GroupPanel10.Controls.Add(Me.t46)
        Me.GroupPanel10.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel10.Location = New System.Drawing.Point(53, 485)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(768, 39)
        '
        '
        '
        Me.GroupPanel10.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.TabIndex = 104
        '
        'Line19
        '
        Me.Line19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line19.BackColor = System.Drawing.Color.Transparent
        Me.Line19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line19.Location = New System.Drawing.Point(303, -3)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(10, 40)
        Me.Line19.TabIndex = 103
        Me.Line19.Text = "Line19"
        Me.Line19.VerticalLine = True
        Me.Line19.Visible = False
        '
        'CheckBoxX10
        '
        Me.CheckBoxX10.AutoSize = True
        Me.CheckBoxX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX10.Enabled = False
        Me.CheckBoxX10.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX10.Name = "CheckBoxX10"
        Me.CheckBoxX10.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX10.TabIndex = 102
        Me.CheckBoxX10.Text = "Bold"
        Me.CheckBoxX10.Visible = False
        '
        'lstFont10
        '
        Me.lstFont10.DisplayMember = "Text"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel5 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem5 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Public WithEvents txtColor As System.Windows.Forms.TextBox
    Public WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Public WithEvents txtKhodro As System.Windows.Forms.TextBox
    Public WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Public WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents btnSkin As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn8 As DevComponents.DotNetBar.ButtonItem
    Public WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtSalem As System.Windows.Forms.TextBox
    Public WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Public WithEvents txtNamM As System.Windows.Forms.TextBox
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupJ As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupT As DevComponents.DotNetBar.Controls.GroupPanel
    Public WithEvents btnSabtT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtRamzTTT As System.Windows.Forms.TextBox
    Public WithEvents txtRamzTTJ As System.Windows.Forms.TextBox
    Public WithEvents btnSabtJ As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtRamzt As System.Windows.Forms.TextBox
    Public WithEvents txtRamz1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtRamzTTF As System.Windows.Forms.TextBox
    Public WithEvents btnDelet As DevComponents.DotNetBar.ButtonX
    Public WithEvents btnEdit As DevComponents.DotNetBar.ButtonX
    Public WithEvents btnJadid As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Public WithEvents btnDel As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Public WithEvents t4 As System.Windows.Forms.TextBox
    Public WithEvents t3 As System.Windows.Forms.TextBox
    Public WithEvents t2 As System.Windows.Forms.TextBox
    Public WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents Line8 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line7 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line6 As DevComponents.DotNetBar.Controls.Line
    Public WithEvents t40 As System.Windows.Forms.TextBox
    Public WithEvents t39 As System.Windows.Forms.TextBox
    Public WithEvents t38 As System.Windows.Forms.TextBox
    Public WithEvents t37 As System.Windows.Forms.TextBox
    Public WithEvents t36 As System.Windows.Forms.TextBox
    Public WithEvents t35 As System.Windows.Forms.TextBox
    Public WithEvents t34 As System.Windows.Forms.TextBox
    Public WithEvents t33 As System.Windows.Forms.TextBox
    Public WithEvents t32 As System.Windows.Forms.TextBox
    Public WithEvents t31 As System.Windows.Forms.TextBox
    Public WithEvents t30 As System.Windows.Forms.TextBox
    Public WithEvents t29 As System.Windows.Forms.TextBox
    Public WithEvents t28 As System.Windows.Forms.TextBox
    Public WithEvents t27 As System.Windows.Forms.TextBox
    Public WithEvents t26 As System.Windows.Forms.TextBox
    Public WithEvents t25 As System.Windows.Forms.TextBox
    Public WithEvents t24 As System.Windows.Forms.TextBox
    Public WithEvents t23 As System.Windows.Forms.TextBox
    Public WithEvents t22 As System.Windows.Forms.TextBox
    Public WithEvents t21 As System.Windows.Forms.TextBox
    Public WithEvents t20 As System.Windows.Forms.TextBox
    Public WithEvents t19 As System.Windows.Forms.TextBox
    Public WithEvents t18 As System.Windows.Forms.TextBox
    Public WithEvents t17 As System.Windows.Forms.TextBox
    Public WithEvents t16 As System.Windows.Forms.TextBox
    Public WithEvents t15 As System.Windows.Forms.TextBox
    Public WithEvents t14 As System.Windows.Forms.TextBox
    Public WithEvents t13 As System.Windows.Forms.TextBox
    Public WithEvents t12 As System.Windows.Forms.TextBox
    Public WithEvents t11 As System.Windows.Forms.TextBox
    Public WithEvents t10 As System.Windows.Forms.TextBox
    Public WithEvents t9 As System.Windows.Forms.TextBox
    Public WithEvents t8 As System.Windows.Forms.TextBox
    Public WithEvents t7 As System.Windows.Forms.TextBox
    Public WithEvents t6 As System.Windows.Forms.TextBox
    Public WithEvents t5 As System.Windows.Forms.TextBox
    Public WithEvents ButtonX23 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lstFont8 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lstFont6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lstFont7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents CheckBoxX8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Line16 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line15 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line14 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line19 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lstFont10 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Public WithEvents t50 As System.Windows.Forms.TextBox
    Public WithEvents t49 As System.Windows.Forms.TextBox
    Public WithEvents t48 As System.Windows.Forms.TextBox
    Public WithEvents t47 As System.Windows.Forms.TextBox
    Friend WithEvents Line20 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Public WithEvents t46 As System.Windows.Forms.TextBox
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line17 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX9 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lstFont9 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Public WithEvents t45 As System.Windows.Forms.TextBox
    Public WithEvents t44 As System.Windows.Forms.TextBox
    Public WithEvents t43 As System.Windows.Forms.TextBox
    Public WithEvents t42 As System.Windows.Forms.TextBox
    Friend WithEvents Line18 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Public WithEvents t41 As System.Windows.Forms.TextBox
    Friend WithEvents ChkA5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChkA4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ChkAks As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel11 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtMatn As System.Windows.Forms.TextBox
    Friend WithEvents GroupPanel12 As DevComponents.DotNetBar.Controls.GroupPanel
    Public WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX

End Class
