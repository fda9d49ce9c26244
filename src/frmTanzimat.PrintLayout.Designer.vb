Partial Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lstFont10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont10.Enabled = False
        Me.lstFont10.FormattingEnabled = True
        Me.lstFont10.ItemHeight = 24
        Me.lstFont10.Location = New System.Drawing.Point(9, 2)
        Me.lstFont10.Name = "lstFont10"
        Me.lstFont10.Size = New System.Drawing.Size(198, 30)
        Me.lstFont10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont10.TabIndex = 49
        Me.lstFont10.TabStop = False
        Me.lstFont10.Visible = False
        't50
        Me.t50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t50.BackColor = System.Drawing.SystemColors.Menu
        Me.t50.Enabled = False
        Me.t50.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t50.Location = New System.Drawing.Point(212, 1)
        Me.t50.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t50.Name = "t50"
        Me.t50.Size = New System.Drawing.Size(38, 31)
        Me.t50.TabIndex = 53
        Me.t50.TabStop = False
        Me.t50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t50.Visible = False
        't49
        Me.t49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t49.BackColor = System.Drawing.SystemColors.Menu
        Me.t49.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t49.Location = New System.Drawing.Point(318, 2)
        Me.t49.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t49.Name = "t49"
        Me.t49.Size = New System.Drawing.Size(80, 31)
        Me.t49.TabIndex = 52
        Me.t49.TabStop = False
        Me.t49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't48
        Me.t48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t48.BackColor = System.Drawing.SystemColors.Menu
        Me.t48.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t48.Location = New System.Drawing.Point(406, 2)
        Me.t48.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t48.Name = "t48"
        Me.t48.Size = New System.Drawing.Size(80, 31)
        Me.t48.TabIndex = 51
        Me.t48.TabStop = False
        Me.t48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't47
        Me.t47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t47.BackColor = System.Drawing.SystemColors.Menu
        Me.t47.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t47.Location = New System.Drawing.Point(494, 2)
        Me.t47.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t47.Name = "t47"
        Me.t47.Size = New System.Drawing.Size(80, 31)
        Me.t47.TabIndex = 50
        Me.t47.TabStop = False
        Me.t47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Line20
        Me.Line20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line20.BackColor = System.Drawing.Color.Transparent
        Me.Line20.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line20.Location = New System.Drawing.Point(664, -3)
        Me.Line20.Name = "Line20"
        Me.Line20.Size = New System.Drawing.Size(10, 39)
        Me.Line20.TabIndex = 47
        Me.Line20.Text = "Line20"
        Me.Line20.VerticalLine = True
        'LabelX27
        Me.LabelX27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX27.Location = New System.Drawing.Point(665, 5)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(84, 23)
        Me.LabelX27.TabIndex = 24
        Me.LabelX27.Text = "عکس"
        't46
        Me.t46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t46.BackColor = System.Drawing.SystemColors.Menu
        Me.t46.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t46.Location = New System.Drawing.Point(582, 2)
        Me.t46.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t46.Name = "t46"
        Me.t46.Size = New System.Drawing.Size(80, 31)
        Me.t46.TabIndex = 49
        Me.t46.TabStop = False
        Me.t46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupPanel9
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.Line17)
        Me.GroupPanel9.Controls.Add(Me.CheckBoxX9)
        Me.GroupPanel9.Controls.Add(Me.lstFont9)
        Me.GroupPanel9.Controls.Add(Me.t45)
        Me.GroupPanel9.Controls.Add(Me.t44)
        Me.GroupPanel9.Controls.Add(Me.t43)
        Me.GroupPanel9.Controls.Add(Me.t42)
        Me.GroupPanel9.Controls.Add(Me.Line18)
        Me.GroupPanel9.Controls.Add(Me.LabelX26)
        Me.GroupPanel9.Controls.Add(Me.t41)
        Me.GroupPanel9.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel9.Location = New System.Drawing.Point(53, 365)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel9.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel9.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel9.TabIndex = 104
        'Line17
        Me.Line17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line17.BackColor = System.Drawing.Color.Transparent
        Me.Line17.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line17.Location = New System.Drawing.Point(303, -3)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(10, 40)
        Me.Line17.TabIndex = 103
        Me.Line17.Text = "Line17"
        Me.Line17.VerticalLine = True
        'CheckBoxX9
        Me.CheckBoxX9.AutoSize = True
        Me.CheckBoxX9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX9.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX9.Name = "CheckBoxX9"
        Me.CheckBoxX9.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX9.TabIndex = 102
        Me.CheckBoxX9.Text = "Bold"
        'lstFont9
        Me.lstFont9.DisplayMember = "Text"
        Me.lstFont9.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont9.FormattingEnabled = True
        Me.lstFont9.ItemHeight = 24
        Me.lstFont9.Location = New System.Drawing.Point(9, 2)
        Me.lstFont9.Name = "lstFont9"
        Me.lstFont9.Size = New System.Drawing.Size(198, 30)
        Me.lstFont9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont9.TabIndex = 49
        Me.lstFont9.TabStop = False
        't45
        Me.t45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t45.BackColor = System.Drawing.SystemColors.Menu
        Me.t45.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t45.Location = New System.Drawing.Point(212, 1)
        Me.t45.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t45.Name = "t45"
        Me.t45.Size = New System.Drawing.Size(38, 31)
        Me.t45.TabIndex = 53
        Me.t45.TabStop = False
        Me.t45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't44
        Me.t44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t44.BackColor = System.Drawing.SystemColors.Menu
        Me.t44.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t44.Location = New System.Drawing.Point(318, 2)
        Me.t44.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t44.Name = "t44"
        Me.t44.Size = New System.Drawing.Size(80, 31)
        Me.t44.TabIndex = 52
        Me.t44.TabStop = False
        Me.t44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't43
        Me.t43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t43.BackColor = System.Drawing.SystemColors.Menu
        Me.t43.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t43.Location = New System.Drawing.Point(406, 2)
        Me.t43.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t43.Name = "t43"
        Me.t43.Size = New System.Drawing.Size(80, 31)
        Me.t43.TabIndex = 51
        Me.t43.TabStop = False
        Me.t43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't42
        Me.t42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t42.BackColor = System.Drawing.SystemColors.Menu
        Me.t42.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t42.Location = New System.Drawing.Point(494, 2)
        Me.t42.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t42.Name = "t42"
        Me.t42.Size = New System.Drawing.Size(80, 31)
        Me.t42.TabIndex = 50
        Me.t42.TabStop = False
        Me.t42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Line18
        Me.Line18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line18.BackColor = System.Drawing.Color.Transparent
        Me.Line18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line18.Location = New System.Drawing.Point(664, -3)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(10, 39)
        Me.Line18.TabIndex = 47
        Me.Line18.Text = "Line18"
        Me.Line18.VerticalLine = True
        'LabelX26
        Me.LabelX26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX26.Location = New System.Drawing.Point(665, 5)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(84, 23)
        Me.LabelX26.TabIndex = 24
        Me.LabelX26.Text = "سریال"
        't41
        Me.t41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t41.BackColor = System.Drawing.SystemColors.Menu
        Me.t41.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t41.Location = New System.Drawing.Point(582, 2)
        Me.t41.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t41.Name = "t41"
        Me.t41.Size = New System.Drawing.Size(80, 31)
        Me.t41.TabIndex = 49
        Me.t41.TabStop = False
        Me.t41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX25
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX25.Location = New System.Drawing.Point(251, 16)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(80, 23)
        Me.LabelX25.TabIndex = 48
        Me.LabelX25.Text = "سایز فونت"
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Center
        'ButtonX23
        Me.ButtonX23.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX23.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX23.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX23.Image = My.Resources.Resources.ok_24
        Me.ButtonX23.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.ButtonX23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonX23.Location = New System.Drawing.Point(7, 45)
        Me.ButtonX23.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX23.Name = "ButtonX23"
        Me.ButtonX23.Size = New System.Drawing.Size(41, 481)
        Me.ButtonX23.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX23.TabIndex = 99
        Me.ButtonX23.TabStop = False
        Me.ButtonX23.Text = "ثبت"
        'LabelX23
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX23.Location = New System.Drawing.Point(374, 16)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(80, 23)
        Me.LabelX23.TabIndex = 46
        Me.LabelX23.Text = "ارتفاع"
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX22
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX22.Location = New System.Drawing.Point(462, 16)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(80, 23)
        Me.LabelX22.TabIndex = 44
        Me.LabelX22.Text = "عرض"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Center
        'LabelX19
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX19.Location = New System.Drawing.Point(548, 16)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(80, 23)
        Me.LabelX19.TabIndex = 42
        Me.LabelX19.Text = "فاصله از چپ"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Center
        'GroupPanel5
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.Line16)
        Me.GroupPanel5.Controls.Add(Me.CheckBoxX8)
        Me.GroupPanel5.Controls.Add(Me.lstFont8)
        Me.GroupPanel5.Controls.Add(Me.t40)
        Me.GroupPanel5.Controls.Add(Me.t39)
        Me.GroupPanel5.Controls.Add(Me.t38)
        Me.GroupPanel5.Controls.Add(Me.t37)
        Me.GroupPanel5.Controls.Add(Me.Line8)
        Me.GroupPanel5.Controls.Add(Me.LabelX15)
        Me.GroupPanel5.Controls.Add(Me.t36)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Location = New System.Drawing.Point(53, 325)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 40
        'Line16
        Me.Line16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line16.BackColor = System.Drawing.Color.Transparent
        Me.Line16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line16.Location = New System.Drawing.Point(303, -3)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(10, 40)
        Me.Line16.TabIndex = 103
        Me.Line16.Text = "Line16"
        Me.Line16.VerticalLine = True
        'CheckBoxX8
        Me.CheckBoxX8.AutoSize = True
        Me.CheckBoxX8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX8.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX8.Name = "CheckBoxX8"
        Me.CheckBoxX8.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX8.TabIndex = 102
        Me.CheckBoxX8.Text = "Bold"
        'lstFont8
        Me.lstFont8.DisplayMember = "Text"
        Me.lstFont8.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont8.FormattingEnabled = True
        Me.lstFont8.ItemHeight = 24
        Me.lstFont8.Location = New System.Drawing.Point(9, 2)
        Me.lstFont8.Name = "lstFont8"
        Me.lstFont8.Size = New System.Drawing.Size(198, 30)
        Me.lstFont8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont8.TabIndex = 49
        Me.lstFont8.TabStop = False
        't40
        Me.t40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t40.BackColor = System.Drawing.SystemColors.Menu
        Me.t40.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t40.Location = New System.Drawing.Point(212, 1)
        Me.t40.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t40.Name = "t40"
        Me.t40.Size = New System.Drawing.Size(38, 31)
        Me.t40.TabIndex = 53
        Me.t40.TabStop = False
        Me.t40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't39
        Me.t39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t39.BackColor = System.Drawing.SystemColors.Menu
        Me.t39.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t39.Location = New System.Drawing.Point(318, 2)
        Me.t39.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t39.Name = "t39"
        Me.t39.Size = New System.Drawing.Size(80, 31)
        Me.t39.TabIndex = 52
        Me.t39.TabStop = False
        Me.t39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't38
        Me.t38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t38.BackColor = System.Drawing.SystemColors.Menu
        Me.t38.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t38.Location = New System.Drawing.Point(406, 2)
        Me.t38.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t38.Name = "t38"
        Me.t38.Size = New System.Drawing.Size(80, 31)
        Me.t38.TabIndex = 51
        Me.t38.TabStop = False
        Me.t38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't37
        Me.t37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t37.BackColor = System.Drawing.SystemColors.Menu
        Me.t37.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t37.Location = New System.Drawing.Point(494, 2)
        Me.t37.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t37.Name = "t37"
        Me.t37.Size = New System.Drawing.Size(80, 31)
        Me.t37.TabIndex = 50
        Me.t37.TabStop = False
        Me.t37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Line8
        Me.Line8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line8.BackColor = System.Drawing.Color.Transparent
        Me.Line8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line8.Location = New System.Drawing.Point(664, -3)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(10, 39)
        Me.Line8.TabIndex = 47
        Me.Line8.Text = "Line8"
        Me.Line8.VerticalLine = True
        'LabelX15
        Me.LabelX15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(671, 5)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(84, 23)
        Me.LabelX15.TabIndex = 24
        Me.LabelX15.Text = "توضیحات"
        't36
        Me.t36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t36.BackColor = System.Drawing.SystemColors.Menu
        Me.t36.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t36.Location = New System.Drawing.Point(582, 2)
        Me.t36.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t36.Name = "t36"
        Me.t36.Size = New System.Drawing.Size(80, 31)
        Me.t36.TabIndex = 49
        Me.t36.TabStop = False
        Me.t36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupPanel6
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.Line15)
        Me.GroupPanel6.Controls.Add(Me.CheckBoxX7)
        Me.GroupPanel6.Controls.Add(Me.lstFont7)
        Me.GroupPanel6.Controls.Add(Me.t35)
        Me.GroupPanel6.Controls.Add(Me.t34)
        Me.GroupPanel6.Controls.Add(Me.t33)
        Me.GroupPanel6.Controls.Add(Me.t32)
        Me.GroupPanel6.Controls.Add(Me.Line7)
        Me.GroupPanel6.Controls.Add(Me.LabelX16)
        Me.GroupPanel6.Controls.Add(Me.t31)
        Me.GroupPanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel6.Location = New System.Drawing.Point(53, 285)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 39
        'Line15
        Me.Line15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line15.BackColor = System.Drawing.Color.Transparent
        Me.Line15.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line15.Location = New System.Drawing.Point(303, -3)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(10, 40)
        Me.Line15.TabIndex = 106
        Me.Line15.Text = "Line15"
        Me.Line15.VerticalLine = True
        'CheckBoxX7
        Me.CheckBoxX7.AutoSize = True
        Me.CheckBoxX7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX7.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX7.Name = "CheckBoxX7"
        Me.CheckBoxX7.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX7.TabIndex = 105
        Me.CheckBoxX7.Text = "Bold"
        'lstFont7
        Me.lstFont7.DisplayMember = "Text"
        Me.lstFont7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont7.FormattingEnabled = True
        Me.lstFont7.ItemHeight = 24
        Me.lstFont7.Location = New System.Drawing.Point(9, 2)
        Me.lstFont7.Name = "lstFont7"
        Me.lstFont7.Size = New System.Drawing.Size(198, 30)
        Me.lstFont7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont7.TabIndex = 103
        Me.lstFont7.TabStop = False
        't35
        Me.t35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t35.BackColor = System.Drawing.SystemColors.Menu
        Me.t35.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t35.Location = New System.Drawing.Point(212, 1)
        Me.t35.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t35.Name = "t35"
        Me.t35.Size = New System.Drawing.Size(38, 31)
        Me.t35.TabIndex = 53
        Me.t35.TabStop = False
        Me.t35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't34
        Me.t34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t34.BackColor = System.Drawing.SystemColors.Menu
        Me.t34.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t34.Location = New System.Drawing.Point(318, 2)
        Me.t34.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t34.Name = "t34"
        Me.t34.Size = New System.Drawing.Size(80, 31)
        Me.t34.TabIndex = 52
        Me.t34.TabStop = False
        Me.t34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't33
        Me.t33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t33.BackColor = System.Drawing.SystemColors.Menu
        Me.t33.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t33.Location = New System.Drawing.Point(406, 2)
        Me.t33.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t33.Name = "t33"
        Me.t33.Size = New System.Drawing.Size(80, 31)
        Me.t33.TabIndex = 51
        Me.t33.TabStop = False
        Me.t33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't32
        Me.t32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t32.BackColor = System.Drawing.SystemColors.Menu
        Me.t32.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t32.Location = New System.Drawing.Point(494, 2)
        Me.t32.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t32.Name = "t32"
        Me.t32.Size = New System.Drawing.Size(80, 31)
        Me.t32.TabIndex = 50
        Me.t32.TabStop = False
        Me.t32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Line7
        Me.Line7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line7.BackColor = System.Drawing.Color.Transparent
        Me.Line7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line7.Location = New System.Drawing.Point(664, -3)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(10, 39)
        Me.Line7.TabIndex = 47
        Me.Line7.Text = "Line7"
        Me.Line7.VerticalLine = True
        'LabelX16
        Me.LabelX16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(689, 5)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(66, 23)
        Me.LabelX16.TabIndex = 24
        Me.LabelX16.Text = "شرح بازدید"
        't31
        Me.t31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t31.BackColor = System.Drawing.SystemColors.Menu
        Me.t31.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t31.Location = New System.Drawing.Point(582, 2)
        Me.t31.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t31.Name = "t31"
        Me.t31.Size = New System.Drawing.Size(80, 31)
        Me.t31.TabIndex = 49
        Me.t31.TabStop = False
        Me.t31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupPanel7
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.Line14)
        Me.GroupPanel7.Controls.Add(Me.CheckBoxX6)
        Me.GroupPanel7.Controls.Add(Me.lstFont6)
        Me.GroupPanel7.Controls.Add(Me.t30)
        Me.GroupPanel7.Controls.Add(Me.t29)
        Me.GroupPanel7.Controls.Add(Me.t28)
        Me.GroupPanel7.Controls.Add(Me.t27)
        Me.GroupPanel7.Controls.Add(Me.Line6)
        Me.GroupPanel7.Controls.Add(Me.LabelX17)
        Me.GroupPanel7.Controls.Add(Me.t26)
        Me.GroupPanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel7.Location = New System.Drawing.Point(53, 245)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel7.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 38
        'Line14
        Me.Line14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line14.BackColor = System.Drawing.Color.Transparent
        Me.Line14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line14.Location = New System.Drawing.Point(303, -3)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(10, 40)
        Me.Line14.TabIndex = 107
        Me.Line14.Text = "Line14"
        Me.Line14.VerticalLine = True
        'CheckBoxX6
        Me.CheckBoxX6.AutoSize = True
        Me.CheckBoxX6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX6.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX6.Name = "CheckBoxX6"
        Me.CheckBoxX6.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX6.TabIndex = 106
        Me.CheckBoxX6.Text = "Bold"
        'lstFont6
        Me.lstFont6.DisplayMember = "Text"
        Me.lstFont6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont6.FormattingEnabled = True
        Me.lstFont6.ItemHeight = 24
        Me.lstFont6.Location = New System.Drawing.Point(9, 2)
        Me.lstFont6.Name = "lstFont6"
        Me.lstFont6.Size = New System.Drawing.Size(198, 30)
        Me.lstFont6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont6.TabIndex = 104
        Me.lstFont6.TabStop = False
        't30
        Me.t30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t30.BackColor = System.Drawing.SystemColors.Menu
        Me.t30.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t30.Location = New System.Drawing.Point(212, 1)
        Me.t30.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t30.Name = "t30"
        Me.t30.Size = New System.Drawing.Size(38, 31)
        Me.t30.TabIndex = 53
        Me.t30.TabStop = False
        Me.t30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't29
        Me.t29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t29.BackColor = System.Drawing.SystemColors.Menu
        Me.t29.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t29.Location = New System.Drawing.Point(318, 2)
        Me.t29.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t29.Name = "t29"
        Me.t29.Size = New System.Drawing.Size(80, 31)
        Me.t29.TabIndex = 52
        Me.t29.TabStop = False
        Me.t29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't28
        Me.t28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t28.BackColor = System.Drawing.SystemColors.Menu
        Me.t28.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t28.Location = New System.Drawing.Point(406, 2)
        Me.t28.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t28.Name = "t28"
        Me.t28.Size = New System.Drawing.Size(80, 31)
        Me.t28.TabIndex = 51
        Me.t28.TabStop = False
        Me.t28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        't27
        Me.t27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t27.BackColor = System.Drawing.SystemColors.Menu
        Me.t27.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t27.Location = New System.Drawing.Point(494, 2)
        Me.t27.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t27.Name = "t27"
        Me.t27.Size = New System.Drawing.Size(80, 31)
        Me.t27.TabIndex = 50
        Me.t27.TabStop = False
        Me.t27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Line6
        Me.Line6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line6.BackColor = System.Drawing.Color.Transparent
        Me.Line6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line6.Location = New System.Drawing.Point(664, -3)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(10, 39)
        Me.Line6.TabIndex = 47
        Me.Line6.Text = "Line6"
        Me.Line6.VerticalLine = True
        'LabelX17
        Me.LabelX17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(671, 5)
        Me.LabelX17.Name = "LabelX17"
    End Sub

End Class
