Partial Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTanzimat))
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(689, 5)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(66, 23)
        Me.LabelX12.TabIndex = 24
        Me.LabelX12.Text = "تاریخ"
        Me.lstFont1.DisplayMember = "Text"
        Me.lstFont1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont1.FormattingEnabled = True
        Me.lstFont1.ItemHeight = 24
        Me.lstFont1.Location = New System.Drawing.Point(9, 2)
        Me.lstFont1.Name = "lstFont1"
        Me.lstFont1.Size = New System.Drawing.Size(198, 30)
        Me.lstFont1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont1.TabIndex = 100
        Me.lstFont1.TabStop = False
        Me.t1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t1.BackColor = System.Drawing.SystemColors.Menu
        Me.t1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t1.Location = New System.Drawing.Point(582, 2)
        Me.t1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(80, 31)
        Me.t1.TabIndex = 25
        Me.t1.TabStop = False
        Me.t1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX20.Location = New System.Drawing.Point(638, 16)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(80, 23)
        Me.LabelX20.TabIndex = 32
        Me.LabelX20.Text = "فاصله از بالا"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX24.Location = New System.Drawing.Point(63, 16)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(199, 23)
        Me.LabelX24.TabIndex = 47
        Me.LabelX24.Text = "نام فونت"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.FixedTabSize = New System.Drawing.Size(130, 30)
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "چاپ"
        Me.SuperTabItem4.TextAlignment = New System.Nullable(Of DevComponents.DotNetBar.eItemAlignment)(DevComponents.DotNetBar.eItemAlignment.Far)
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.btnDelet)
        Me.SuperTabControlPanel1.Controls.Add(Me.btnEdit)
        Me.SuperTabControlPanel1.Controls.Add(Me.btnJadid)
        Me.SuperTabControlPanel1.Controls.Add(Me.GroupJ)
        Me.SuperTabControlPanel1.Controls.Add(Me.GroupT)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(836, 568)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'btnDelet
        '
        Me.btnDelet.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDelet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDelet.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDelet.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelet.Image = My.Resources.Resources.Delet24
        Me.btnDelet.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.btnDelet.Location = New System.Drawing.Point(609, 209)
        Me.btnDelet.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnDelet.Name = "btnDelet"
        Me.btnDelet.Size = New System.Drawing.Size(210, 45)
        Me.btnDelet.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDelet.TabIndex = 27
        Me.btnDelet.Text = "حذف کلمه عبور"
        '
        'btnEdit
        '
        Me.btnEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnEdit.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnEdit.Image = My.Resources.Resources.edit
        Me.btnEdit.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.btnEdit.Location = New System.Drawing.Point(609, 154)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(210, 45)
        Me.btnEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEdit.TabIndex = 26
        Me.btnEdit.Text = "تغییر کلمه عبور"
        '
        'btnJadid
        '
        Me.btnJadid.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnJadid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnJadid.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJadid.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnJadid.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnJadid.Image = My.Resources.Resources.Add1
        Me.btnJadid.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.btnJadid.Location = New System.Drawing.Point(609, 99)
        Me.btnJadid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnJadid.Name = "btnJadid"
        Me.btnJadid.Size = New System.Drawing.Size(210, 45)
        Me.btnJadid.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnJadid.TabIndex = 25
        Me.btnJadid.Text = "افزودن کلمه عبور"
        '
        'GroupJ
        '
        Me.GroupJ.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupJ.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupJ.Controls.Add(Me.ButtonX11)
        Me.GroupJ.Controls.Add(Me.ButtonX10)
        Me.GroupJ.Controls.Add(Me.ButtonX8)
        Me.GroupJ.Controls.Add(Me.btnSabtJ)
        Me.GroupJ.Controls.Add(Me.LabelX7)
        Me.GroupJ.Controls.Add(Me.LabelX8)
        Me.GroupJ.Controls.Add(Me.txtRamzt)
        Me.GroupJ.Controls.Add(Me.txtRamz1)
        Me.GroupJ.Controls.Add(Me.btnDel)
        Me.GroupJ.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupJ.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupJ.Location = New System.Drawing.Point(20, 19)
        Me.GroupJ.Name = "GroupJ"
        Me.GroupJ.Size = New System.Drawing.Size(574, 357)
        Me.GroupJ.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupJ.Style.BackColorGradientAngle = 90
        Me.GroupJ.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupJ.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupJ.Style.BorderBottomWidth = 1
        Me.GroupJ.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupJ.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupJ.Style.BorderLeftWidth = 1
        Me.GroupJ.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupJ.Style.BorderRightWidth = 1
        Me.GroupJ.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupJ.Style.BorderTopWidth = 1
        Me.GroupJ.Style.CornerDiameter = 4
        Me.GroupJ.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupJ.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupJ.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupJ.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupJ.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupJ.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupJ.TabIndex = 0
        Me.GroupJ.Text = "افزودن رمز عبور"
        Me.GroupJ.Visible = False
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX11.Image = My.Resources.Resources.eye1_32
        Me.ButtonX11.Location = New System.Drawing.Point(127, 71)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.TabIndex = 100
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX10.Image = My.Resources.Resources.eye1_32
        Me.ButtonX10.Location = New System.Drawing.Point(127, 30)
        Me.ButtonX10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.TabIndex = 99
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX8.Image = My.Resources.Resources.cancel241
        Me.ButtonX8.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX8.Location = New System.Drawing.Point(27, 255)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(113, 45)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 97
        Me.ButtonX8.Text = "انصــراف"
        '
        'btnSabtJ
        '
        Me.btnSabtJ.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSabtJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSabtJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSabtJ.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSabtJ.Image = My.Resources.Resources.save124
        Me.btnSabtJ.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.btnSabtJ.Location = New System.Drawing.Point(148, 255)
        Me.btnSabtJ.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSabtJ.Name = "btnSabtJ"
        Me.btnSabtJ.Size = New System.Drawing.Size(141, 45)
        Me.btnSabtJ.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSabtJ.TabIndex = 24
        Me.btnSabtJ.Text = "ثبت"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(473, 32)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(84, 23)
        Me.LabelX7.TabIndex = 23
        Me.LabelX7.Text = "رمز عبور"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(473, 73)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(84, 23)
        Me.LabelX8.TabIndex = 22
        Me.LabelX8.Text = "تکرار رمز عبور"
        '
        'txtRamzt
        '
        Me.txtRamzt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRamzt.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtRamzt.Location = New System.Drawing.Point(169, 71)
        Me.txtRamzt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRamzt.Name = "txtRamzt"
        Me.txtRamzt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRamzt.Size = New System.Drawing.Size(301, 31)
        Me.txtRamzt.TabIndex = 21
        '
        'txtRamz1
        '
        Me.txtRamz1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRamz1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtRamz1.Location = New System.Drawing.Point(169, 30)
        Me.txtRamz1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRamz1.Name = "txtRamz1"
        Me.txtRamz1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRamz1.Size = New System.Drawing.Size(301, 31)
        Me.txtRamz1.TabIndex = 20
        '
        'btnDel
        '
        Me.btnDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDel.Image = My.Resources.Resources.Delet24
        Me.btnDel.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.btnDel.Location = New System.Drawing.Point(148, 255)
        Me.btnDel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(141, 45)
        Me.btnDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDel.TabIndex = 98
        Me.btnDel.Text = "حذف کلمه عبور"
        Me.btnDel.Visible = False
        '
        'GroupT
        '
        Me.GroupT.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupT.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupT.Controls.Add(Me.ButtonX14)
        Me.GroupT.Controls.Add(Me.ButtonX13)
        Me.GroupT.Controls.Add(Me.ButtonX12)
        Me.GroupT.Controls.Add(Me.ButtonX9)
        Me.GroupT.Controls.Add(Me.LabelX11)
        Me.GroupT.Controls.Add(Me.txtRamzTTF)
        Me.GroupT.Controls.Add(Me.btnSabtT)
        Me.GroupT.Controls.Add(Me.LabelX9)
        Me.GroupT.Controls.Add(Me.LabelX10)
        Me.GroupT.Controls.Add(Me.txtRamzTTT)
        Me.GroupT.Controls.Add(Me.txtRamzTTJ)
        Me.GroupT.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupT.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupT.Location = New System.Drawing.Point(20, 19)
        Me.GroupT.Name = "GroupT"
        Me.GroupT.Size = New System.Drawing.Size(574, 357)
        Me.GroupT.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupT.Style.BackColorGradientAngle = 90
        Me.GroupT.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupT.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupT.Style.BorderBottomWidth = 1
        Me.GroupT.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupT.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupT.Style.BorderLeftWidth = 1
        Me.GroupT.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupT.Style.BorderRightWidth = 1
        Me.GroupT.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupT.Style.BorderTopWidth = 1
        Me.GroupT.Style.CornerDiameter = 4
        Me.GroupT.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupT.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupT.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupT.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupT.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupT.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupT.TabIndex = 1
        Me.GroupT.Text = "افزودن رمز عبور"
        Me.GroupT.Visible = False
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX14.Image = CType(resources.GetObject("ButtonX14.Image"), System.Drawing.Image)
        Me.ButtonX14.Location = New System.Drawing.Point(123, 94)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX14.TabIndex = 103
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX13.Image = CType(resources.GetObject("ButtonX13.Image"), System.Drawing.Image)
        Me.ButtonX13.Location = New System.Drawing.Point(123, 53)
        Me.ButtonX13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.TabIndex = 102
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX12.Image = CType(resources.GetObject("ButtonX12.Image"), System.Drawing.Image)
        Me.ButtonX12.Location = New System.Drawing.Point(123, 12)
        Me.ButtonX12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.TabIndex = 101
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX9.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX9.Image = My.Resources.Resources.cancel241
        Me.ButtonX9.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX9.Location = New System.Drawing.Point(27, 255)
        Me.ButtonX9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(113, 45)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 98
        Me.ButtonX9.Text = "انصــراف"
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(470, 14)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(84, 23)
        Me.LabelX11.TabIndex = 26
        Me.LabelX11.Text = "رمز عبورقبلی"
        '
        'txtRamzTTF
        '
        Me.txtRamzTTF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRamzTTF.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtRamzTTF.Location = New System.Drawing.Point(162, 12)
        Me.txtRamzTTF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRamzTTF.Name = "txtRamzTTF"
        Me.txtRamzTTF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRamzTTF.Size = New System.Drawing.Size(301, 31)
        Me.txtRamzTTF.TabIndex = 25
        '
        'btnSabtT
        '
        Me.btnSabtT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSabtT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSabtT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSabtT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSabtT.Image = My.Resources.Resources.ok_24
        Me.btnSabtT.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.btnSabtT.Location = New System.Drawing.Point(148, 255)
        Me.btnSabtT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSabtT.Name = "btnSabtT"
        Me.btnSabtT.Size = New System.Drawing.Size(137, 45)
        Me.btnSabtT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSabtT.TabIndex = 24
        Me.btnSabtT.Text = "اعمال تغییرات"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX9.Location = New System.Drawing.Point(470, 55)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(84, 23)
        Me.LabelX9.TabIndex = 23
        Me.LabelX9.Text = "رمز عبورجدید"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(470, 96)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(84, 23)
        Me.LabelX10.TabIndex = 22
        Me.LabelX10.Text = "تکرار رمز عبور"
        '
        'txtRamzTTT
        '
        Me.txtRamzTTT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRamzTTT.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtRamzTTT.Location = New System.Drawing.Point(162, 94)
        Me.txtRamzTTT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRamzTTT.Name = "txtRamzTTT"
        Me.txtRamzTTT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRamzTTT.Size = New System.Drawing.Size(301, 31)
        Me.txtRamzTTT.TabIndex = 21
        '
        'txtRamzTTJ
        '
        Me.txtRamzTTJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRamzTTJ.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtRamzTTJ.Location = New System.Drawing.Point(162, 53)
        Me.txtRamzTTJ.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRamzTTJ.Name = "txtRamzTTJ"
        Me.txtRamzTTJ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRamzTTJ.Size = New System.Drawing.Size(301, 31)
        Me.txtRamzTTJ.TabIndex = 20
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.FixedTabSize = New System.Drawing.Size(130, 30)
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Icon = CType(resources.GetObject("SuperTabItem1.Icon"), System.Drawing.Icon)
        Me.SuperTabItem1.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopRight
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "حفاظتی"
        Me.SuperTabItem1.TextAlignment = New System.Nullable(Of DevComponents.DotNetBar.eItemAlignment)(DevComponents.DotNetBar.eItemAlignment.Far)
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.GroupPanel12)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(836, 568)
        Me.SuperTabControlPanel5.TabIndex = 4
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        '
        'GroupPanel12
        '
        Me.GroupPanel12.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel12.Controls.Add(Me.LabelX29)
        Me.GroupPanel12.Controls.Add(Me.ButtonX16)
        Me.GroupPanel12.Controls.Add(Me.ButtonX15)
        Me.GroupPanel12.Controls.Add(Me.ButtonX18)
        Me.GroupPanel12.Controls.Add(Me.lblMasir)
        Me.GroupPanel12.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel12.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupPanel12.Location = New System.Drawing.Point(131, 65)
        Me.GroupPanel12.Name = "GroupPanel12"
        Me.GroupPanel12.Size = New System.Drawing.Size(574, 357)
        Me.GroupPanel12.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel12.Style.BackColorGradientAngle = 90
        Me.GroupPanel12.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel12.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderBottomWidth = 1
        Me.GroupPanel12.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel12.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderLeftWidth = 1
        Me.GroupPanel12.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderRightWidth = 1
        Me.GroupPanel12.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderTopWidth = 1
        Me.GroupPanel12.Style.CornerDiameter = 4
        Me.GroupPanel12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel12.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel12.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel12.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel12.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel12.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel12.TabIndex = 1
        Me.GroupPanel12.Text = "پشتیبان گیری"
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(21, 284)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(535, 23)
        Me.LabelX29.TabIndex = 27
        Me.LabelX29.Text = "قبل از پشتیبان گیری یا بازگردانی،مسیر مورد نظر خود را انتخاب نمائید"
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX16.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX16.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX16.Location = New System.Drawing.Point(21, 231)
        Me.ButtonX16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(75, 45)
        Me.ButtonX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX16.TabIndex = 26
        Me.ButtonX16.Text = "انتخاب مسیر"
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX15.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX15.Location = New System.Drawing.Point(212, 120)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(141, 45)
        Me.ButtonX15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX15.TabIndex = 25
        Me.ButtonX15.Text = "بازگردانی"
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX18.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX18.Location = New System.Drawing.Point(212, 65)
        Me.ButtonX18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(141, 45)
        Me.ButtonX18.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX18.TabIndex = 24
        Me.ButtonX18.Text = "پشتیبان گیری"
        '
        'lblMasir
        '
        Me.lblMasir.BackColor = System.Drawing.Color.Transparent
        Me.lblMasir.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMasir.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMasir.Location = New System.Drawing.Point(104, 243)
        Me.lblMasir.Name = "lblMasir"
        Me.lblMasir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMasir.Size = New System.Drawing.Size(452, 23)
        Me.lblMasir.TabIndex = 22
        Me.lblMasir.Text = "C:"
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.FixedTabSize = New System.Drawing.Size(130, 30)
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Text = "پشتیبان گیری"
        Me.SuperTabItem5.TextAlignment = New System.Nullable(Of DevComponents.DotNetBar.eItemAlignment)(DevComponents.DotNetBar.eItemAlignment.Far)
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTabControlPanel2.Controls.Add(Me.txtNamM)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX6)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX5)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX4)
        Me.SuperTabControlPanel2.Controls.Add(Me.btnSkin)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX3)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX4)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX6)
        Me.SuperTabControlPanel2.Controls.Add(Me.PictureBox1)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(836, 487)
        Me.SuperTabControlPanel2.TabIndex = 1
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'txtNamM
        '
        Me.txtNamM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNamM.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNamM.Location = New System.Drawing.Point(120, 20)
        Me.txtNamM.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNamM.Name = "txtNamM"
        Me.txtNamM.Size = New System.Drawing.Size(490, 31)
        Me.txtNamM.TabIndex = 100
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(617, 20)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(199, 29)
        Me.LabelX6.TabIndex = 99
        Me.LabelX6.Text = "نام مرکز کارشناسی رنگ خودرو"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX5.Location = New System.Drawing.Point(382, 110)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(202, 46)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 95
        Me.ButtonX5.Text = "بازکردن تصویر جدید"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(591, 119)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(225, 29)
        Me.LabelX4.TabIndex = 94
        Me.LabelX4.Text = "تصویر زمینه مورد نظر خود را انتخاب کنید"
        '
        'btnSkin
        '
        Me.btnSkin.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSkin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSkin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSkin.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSkin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnSkin.Location = New System.Drawing.Point(382, 58)
        Me.btnSkin.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSkin.Name = "btnSkin"
        Me.btnSkin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSkin.Size = New System.Drawing.Size(228, 46)
        Me.btnSkin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSkin.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btn1, Me.btn2, Me.btn3, Me.btn4, Me.btn5, Me.btn6, Me.btn7, Me.btn8})
        Me.btnSkin.TabIndex = 92
        Me.btnSkin.Text = "سالم"
        '
        'btn1
        '
        Me.btn1.Name = "btn1"
        Me.btn1.Text = "Office2007Blue"
        '
        'btn2
        '
        Me.btn2.GlobalItem = False
        Me.btn2.Name = "btn2"
        Me.btn2.Text = "Office2007Silver"
        '
        'btn3
        '
        Me.btn3.GlobalItem = False
        Me.btn3.Name = "btn3"
        Me.btn3.Text = "Office2007Black"
        '
        'btn4
        '
        Me.btn4.Name = "btn4"
        Me.btn4.Text = "Office2007VistaGlass"
        '
        'btn5
        '
        Me.btn5.Name = "btn5"
        Me.btn5.Text = "Office2010Silver"
        '
        'btn6
        '
        Me.btn6.Name = "btn6"
        Me.btn6.Text = "Office2010Blue"
        '
        'btn7
        '
        Me.btn7.Name = "btn7"
        Me.btn7.Text = "Office2010Black"
        '
        'btn8
        '
        Me.btn8.Name = "btn8"
        Me.btn8.Text = "Windows7Blue"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(617, 69)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(199, 23)
        Me.LabelX3.TabIndex = 20
        Me.LabelX3.Text = "پوسته مورد نظر خود را انتخاب کنید"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX4.Image = My.Resources.Resources.ok_24
        Me.ButtonX4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX4.Location = New System.Drawing.Point(22, 270)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(147, 46)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 98
        Me.ButtonX4.Text = "اعمال تغییرات"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX6.Image = My.Resources.Resources.cancel241
        Me.ButtonX6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
    End Sub

End Class
