Partial Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line13 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lstFont5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Line5 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line12 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lstFont4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Line4 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line11 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lstFont3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Line3 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line10 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lstFont2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Line2 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Line9 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lstFont1 As DevComponents.DotNetBar.Controls.ComboBoxEx

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.LabelX17.Size = New System.Drawing.Size(84, 23)
        Me.LabelX17.TabIndex = 24
        Me.LabelX17.Text = "شماره پلاک"
        Me.t26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t26.BackColor = System.Drawing.SystemColors.Menu
        Me.t26.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t26.Location = New System.Drawing.Point(582, 2)
        Me.t26.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t26.Name = "t26"
        Me.t26.Size = New System.Drawing.Size(80, 31)
        Me.t26.TabIndex = 49
        Me.t26.TabStop = False
        Me.t26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.Line13)
        Me.GroupPanel8.Controls.Add(Me.CheckBoxX5)
        Me.GroupPanel8.Controls.Add(Me.lstFont5)
        Me.GroupPanel8.Controls.Add(Me.t25)
        Me.GroupPanel8.Controls.Add(Me.t24)
        Me.GroupPanel8.Controls.Add(Me.t23)
        Me.GroupPanel8.Controls.Add(Me.t22)
        Me.GroupPanel8.Controls.Add(Me.Line5)
        Me.GroupPanel8.Controls.Add(Me.LabelX18)
        Me.GroupPanel8.Controls.Add(Me.t21)
        Me.GroupPanel8.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel8.Location = New System.Drawing.Point(53, 205)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel8.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel8.TabIndex = 37
        Me.Line13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line13.BackColor = System.Drawing.Color.Transparent
        Me.Line13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line13.Location = New System.Drawing.Point(303, -3)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(10, 40)
        Me.Line13.TabIndex = 108
        Me.Line13.Text = "Line13"
        Me.Line13.VerticalLine = True
        Me.CheckBoxX5.AutoSize = True
        Me.CheckBoxX5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX5.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX5.Name = "CheckBoxX5"
        Me.CheckBoxX5.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX5.TabIndex = 107
        Me.CheckBoxX5.Text = "Bold"
        Me.lstFont5.DisplayMember = "Text"
        Me.lstFont5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont5.FormattingEnabled = True
        Me.lstFont5.ItemHeight = 24
        Me.lstFont5.Location = New System.Drawing.Point(9, 2)
        Me.lstFont5.Name = "lstFont5"
        Me.lstFont5.Size = New System.Drawing.Size(198, 30)
        Me.lstFont5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont5.TabIndex = 105
        Me.lstFont5.TabStop = False
        Me.t25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t25.BackColor = System.Drawing.SystemColors.Menu
        Me.t25.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t25.Location = New System.Drawing.Point(212, 1)
        Me.t25.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t25.Name = "t25"
        Me.t25.Size = New System.Drawing.Size(38, 31)
        Me.t25.TabIndex = 53
        Me.t25.TabStop = False
        Me.t25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t24.BackColor = System.Drawing.SystemColors.Menu
        Me.t24.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t24.Location = New System.Drawing.Point(318, 2)
        Me.t24.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t24.Name = "t24"
        Me.t24.Size = New System.Drawing.Size(80, 31)
        Me.t24.TabIndex = 52
        Me.t24.TabStop = False
        Me.t24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t23.BackColor = System.Drawing.SystemColors.Menu
        Me.t23.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t23.Location = New System.Drawing.Point(406, 2)
        Me.t23.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t23.Name = "t23"
        Me.t23.Size = New System.Drawing.Size(80, 31)
        Me.t23.TabIndex = 51
        Me.t23.TabStop = False
        Me.t23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t22.BackColor = System.Drawing.SystemColors.Menu
        Me.t22.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t22.Location = New System.Drawing.Point(494, 2)
        Me.t22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t22.Name = "t22"
        Me.t22.Size = New System.Drawing.Size(80, 31)
        Me.t22.TabIndex = 50
        Me.t22.TabStop = False
        Me.t22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Line5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line5.BackColor = System.Drawing.Color.Transparent
        Me.Line5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line5.Location = New System.Drawing.Point(664, -3)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(10, 39)
        Me.Line5.TabIndex = 47
        Me.Line5.Text = "Line5"
        Me.Line5.VerticalLine = True
        Me.LabelX18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX18.Location = New System.Drawing.Point(689, 5)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(66, 23)
        Me.LabelX18.TabIndex = 24
        Me.LabelX18.Text = "شماره شاسی"
        Me.t21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t21.BackColor = System.Drawing.SystemColors.Menu
        Me.t21.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t21.Location = New System.Drawing.Point(582, 2)
        Me.t21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t21.Name = "t21"
        Me.t21.Size = New System.Drawing.Size(80, 31)
        Me.t21.TabIndex = 49
        Me.t21.TabStop = False
        Me.t21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.Line12)
        Me.GroupPanel3.Controls.Add(Me.CheckBoxX4)
        Me.GroupPanel3.Controls.Add(Me.lstFont4)
        Me.GroupPanel3.Controls.Add(Me.t20)
        Me.GroupPanel3.Controls.Add(Me.t19)
        Me.GroupPanel3.Controls.Add(Me.t18)
        Me.GroupPanel3.Controls.Add(Me.t17)
        Me.GroupPanel3.Controls.Add(Me.Line4)
        Me.GroupPanel3.Controls.Add(Me.LabelX13)
        Me.GroupPanel3.Controls.Add(Me.t16)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(53, 165)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 36
        Me.Line12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line12.BackColor = System.Drawing.Color.Transparent
        Me.Line12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line12.Location = New System.Drawing.Point(303, -3)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(10, 40)
        Me.Line12.TabIndex = 109
        Me.Line12.Text = "Line12"
        Me.Line12.VerticalLine = True
        Me.CheckBoxX4.AutoSize = True
        Me.CheckBoxX4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX4.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX4.Name = "CheckBoxX4"
        Me.CheckBoxX4.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX4.TabIndex = 108
        Me.CheckBoxX4.Text = "Bold"
        Me.lstFont4.DisplayMember = "Text"
        Me.lstFont4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont4.FormattingEnabled = True
        Me.lstFont4.ItemHeight = 24
        Me.lstFont4.Location = New System.Drawing.Point(9, 2)
        Me.lstFont4.Name = "lstFont4"
        Me.lstFont4.Size = New System.Drawing.Size(198, 30)
        Me.lstFont4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont4.TabIndex = 106
        Me.lstFont4.TabStop = False
        Me.t20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t20.BackColor = System.Drawing.SystemColors.Menu
        Me.t20.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t20.Location = New System.Drawing.Point(212, 1)
        Me.t20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t20.Name = "t20"
        Me.t20.Size = New System.Drawing.Size(38, 31)
        Me.t20.TabIndex = 53
        Me.t20.TabStop = False
        Me.t20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t19.BackColor = System.Drawing.SystemColors.Menu
        Me.t19.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t19.Location = New System.Drawing.Point(318, 2)
        Me.t19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t19.Name = "t19"
        Me.t19.Size = New System.Drawing.Size(80, 31)
        Me.t19.TabIndex = 52
        Me.t19.TabStop = False
        Me.t19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t18.BackColor = System.Drawing.SystemColors.Menu
        Me.t18.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t18.Location = New System.Drawing.Point(406, 2)
        Me.t18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t18.Name = "t18"
        Me.t18.Size = New System.Drawing.Size(80, 31)
        Me.t18.TabIndex = 51
        Me.t18.TabStop = False
        Me.t18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t17.BackColor = System.Drawing.SystemColors.Menu
        Me.t17.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t17.Location = New System.Drawing.Point(494, 2)
        Me.t17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t17.Name = "t17"
        Me.t17.Size = New System.Drawing.Size(80, 31)
        Me.t17.TabIndex = 50
        Me.t17.TabStop = False
        Me.t17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Line4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line4.BackColor = System.Drawing.Color.Transparent
        Me.Line4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line4.Location = New System.Drawing.Point(664, -3)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(10, 39)
        Me.Line4.TabIndex = 47
        Me.Line4.Text = "Line4"
        Me.Line4.VerticalLine = True
        Me.LabelX13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX13.Location = New System.Drawing.Point(671, 5)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(84, 23)
        Me.LabelX13.TabIndex = 24
        Me.LabelX13.Text = "رنگ خودرو"
        Me.t16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t16.BackColor = System.Drawing.SystemColors.Menu
        Me.t16.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t16.Location = New System.Drawing.Point(582, 2)
        Me.t16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t16.Name = "t16"
        Me.t16.Size = New System.Drawing.Size(80, 31)
        Me.t16.TabIndex = 49
        Me.t16.TabStop = False
        Me.t16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.Line11)
        Me.GroupPanel4.Controls.Add(Me.CheckBoxX3)
        Me.GroupPanel4.Controls.Add(Me.t15)
        Me.GroupPanel4.Controls.Add(Me.t14)
        Me.GroupPanel4.Controls.Add(Me.t13)
        Me.GroupPanel4.Controls.Add(Me.t12)
        Me.GroupPanel4.Controls.Add(Me.lstFont3)
        Me.GroupPanel4.Controls.Add(Me.Line3)
        Me.GroupPanel4.Controls.Add(Me.LabelX14)
        Me.GroupPanel4.Controls.Add(Me.t11)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Location = New System.Drawing.Point(53, 125)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 35
        Me.Line11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line11.BackColor = System.Drawing.Color.Transparent
        Me.Line11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line11.Location = New System.Drawing.Point(303, -3)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(10, 40)
        Me.Line11.TabIndex = 105
        Me.Line11.Text = "Line11"
        Me.Line11.VerticalLine = True
        Me.CheckBoxX3.AutoSize = True
        Me.CheckBoxX3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX3.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX3.TabIndex = 104
        Me.CheckBoxX3.Text = "Bold"
        Me.t15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t15.BackColor = System.Drawing.SystemColors.Menu
        Me.t15.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t15.Location = New System.Drawing.Point(212, 1)
        Me.t15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t15.Name = "t15"
        Me.t15.Size = New System.Drawing.Size(38, 31)
        Me.t15.TabIndex = 53
        Me.t15.TabStop = False
        Me.t15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t14.BackColor = System.Drawing.SystemColors.Menu
        Me.t14.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t14.Location = New System.Drawing.Point(318, 2)
        Me.t14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t14.Name = "t14"
        Me.t14.Size = New System.Drawing.Size(80, 31)
        Me.t14.TabIndex = 52
        Me.t14.TabStop = False
        Me.t14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t13.BackColor = System.Drawing.SystemColors.Menu
        Me.t13.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t13.Location = New System.Drawing.Point(406, 2)
        Me.t13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t13.Name = "t13"
        Me.t13.Size = New System.Drawing.Size(80, 31)
        Me.t13.TabIndex = 51
        Me.t13.TabStop = False
        Me.t13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t12.BackColor = System.Drawing.SystemColors.Menu
        Me.t12.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t12.Location = New System.Drawing.Point(494, 2)
        Me.t12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t12.Name = "t12"
        Me.t12.Size = New System.Drawing.Size(80, 31)
        Me.t12.TabIndex = 50
        Me.t12.TabStop = False
        Me.t12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lstFont3.DisplayMember = "Text"
        Me.lstFont3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont3.FormattingEnabled = True
        Me.lstFont3.ItemHeight = 24
        Me.lstFont3.Location = New System.Drawing.Point(9, 2)
        Me.lstFont3.Name = "lstFont3"
        Me.lstFont3.Size = New System.Drawing.Size(198, 30)
        Me.lstFont3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont3.TabIndex = 102
        Me.lstFont3.TabStop = False
        Me.Line3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line3.BackColor = System.Drawing.Color.Transparent
        Me.Line3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line3.Location = New System.Drawing.Point(664, -3)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(10, 39)
        Me.Line3.TabIndex = 47
        Me.Line3.Text = "Line3"
        Me.Line3.VerticalLine = True
        Me.LabelX14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX14.Location = New System.Drawing.Point(689, 5)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(66, 23)
        Me.LabelX14.TabIndex = 24
        Me.LabelX14.Text = "نوع خودرو"
        Me.t11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t11.BackColor = System.Drawing.SystemColors.Menu
        Me.t11.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t11.Location = New System.Drawing.Point(582, 2)
        Me.t11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t11.Name = "t11"
        Me.t11.Size = New System.Drawing.Size(80, 31)
        Me.t11.TabIndex = 49
        Me.t11.TabStop = False
        Me.t11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.Line10)
        Me.GroupPanel2.Controls.Add(Me.CheckBoxX2)
        Me.GroupPanel2.Controls.Add(Me.t10)
        Me.GroupPanel2.Controls.Add(Me.t9)
        Me.GroupPanel2.Controls.Add(Me.t8)
        Me.GroupPanel2.Controls.Add(Me.t7)
        Me.GroupPanel2.Controls.Add(Me.lstFont2)
        Me.GroupPanel2.Controls.Add(Me.Line2)
        Me.GroupPanel2.Controls.Add(Me.LabelX21)
        Me.GroupPanel2.Controls.Add(Me.t6)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(53, 85)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 34
        Me.Line10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line10.BackColor = System.Drawing.Color.Transparent
        Me.Line10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line10.Location = New System.Drawing.Point(303, -3)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(10, 40)
        Me.Line10.TabIndex = 104
        Me.Line10.Text = "Line10"
        Me.Line10.VerticalLine = True
        Me.CheckBoxX2.AutoSize = True
        Me.CheckBoxX2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX2.TabIndex = 103
        Me.CheckBoxX2.Text = "Bold"
        Me.t10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t10.BackColor = System.Drawing.SystemColors.Menu
        Me.t10.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t10.Location = New System.Drawing.Point(212, 1)
        Me.t10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(38, 31)
        Me.t10.TabIndex = 53
        Me.t10.TabStop = False
        Me.t10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t9.BackColor = System.Drawing.SystemColors.Menu
        Me.t9.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t9.Location = New System.Drawing.Point(318, 2)
        Me.t9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(80, 31)
        Me.t9.TabIndex = 52
        Me.t9.TabStop = False
        Me.t9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t8.BackColor = System.Drawing.SystemColors.Menu
        Me.t8.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t8.Location = New System.Drawing.Point(406, 2)
        Me.t8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(80, 31)
        Me.t8.TabIndex = 51
        Me.t8.TabStop = False
        Me.t8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t7.BackColor = System.Drawing.SystemColors.Menu
        Me.t7.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t7.Location = New System.Drawing.Point(494, 2)
        Me.t7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(80, 31)
        Me.t7.TabIndex = 50
        Me.t7.TabStop = False
        Me.t7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lstFont2.DisplayMember = "Text"
        Me.lstFont2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFont2.FormattingEnabled = True
        Me.lstFont2.ItemHeight = 24
        Me.lstFont2.Location = New System.Drawing.Point(9, 2)
        Me.lstFont2.Name = "lstFont2"
        Me.lstFont2.Size = New System.Drawing.Size(198, 30)
        Me.lstFont2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lstFont2.TabIndex = 101
        Me.lstFont2.TabStop = False
        Me.Line2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line2.BackColor = System.Drawing.Color.Transparent
        Me.Line2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line2.Location = New System.Drawing.Point(664, -3)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(10, 39)
        Me.Line2.TabIndex = 47
        Me.Line2.Text = "Line2"
        Me.Line2.VerticalLine = True
        Me.LabelX21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX21.Location = New System.Drawing.Point(671, 5)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(84, 23)
        Me.LabelX21.TabIndex = 24
        Me.LabelX21.Text = "ساعت"
        Me.t6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t6.BackColor = System.Drawing.SystemColors.Menu
        Me.t6.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t6.Location = New System.Drawing.Point(582, 2)
        Me.t6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(80, 31)
        Me.t6.TabIndex = 49
        Me.t6.TabStop = False
        Me.t6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.Line9)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxX1)
        Me.GroupPanel1.Controls.Add(Me.t5)
        Me.GroupPanel1.Controls.Add(Me.Line1)
        Me.GroupPanel1.Controls.Add(Me.t4)
        Me.GroupPanel1.Controls.Add(Me.t3)
        Me.GroupPanel1.Controls.Add(Me.t2)
        Me.GroupPanel1.Controls.Add(Me.LabelX12)
        Me.GroupPanel1.Controls.Add(Me.lstFont1)
        Me.GroupPanel1.Controls.Add(Me.t1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(53, 45)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(768, 39)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 33
        Me.Line9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line9.BackColor = System.Drawing.Color.Transparent
        Me.Line9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line9.Location = New System.Drawing.Point(303, -3)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(10, 40)
        Me.Line9.TabIndex = 102
        Me.Line9.Text = "Line9"
        Me.Line9.VerticalLine = True
        Me.CheckBoxX1.AutoSize = True
        Me.CheckBoxX1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Location = New System.Drawing.Point(251, 5)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(51, 24)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 101
        Me.CheckBoxX1.Text = "Bold"
        Me.t5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t5.BackColor = System.Drawing.SystemColors.Menu
        Me.t5.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t5.Location = New System.Drawing.Point(212, 1)
        Me.t5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(38, 31)
        Me.t5.TabIndex = 47
        Me.t5.TabStop = False
        Me.t5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Line1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Line1.Location = New System.Drawing.Point(664, -3)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(10, 40)
        Me.Line1.TabIndex = 46
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        Me.t4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t4.BackColor = System.Drawing.SystemColors.Menu
        Me.t4.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t4.Location = New System.Drawing.Point(318, 2)
        Me.t4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(80, 31)
        Me.t4.TabIndex = 45
        Me.t4.TabStop = False
        Me.t4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t3.BackColor = System.Drawing.SystemColors.Menu
        Me.t3.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t3.Location = New System.Drawing.Point(406, 2)
        Me.t3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(80, 31)
        Me.t3.TabIndex = 43
        Me.t3.TabStop = False
        Me.t3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.t2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t2.BackColor = System.Drawing.SystemColors.Menu
        Me.t2.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.t2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t2.Location = New System.Drawing.Point(494, 2)
        Me.t2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(80, 31)
        Me.t2.TabIndex = 41
        Me.t2.TabStop = False
        Me.t2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LabelX12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
