<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearch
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearch))
        Me.DataGridView1 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.Lab = New DevComponents.DotNetBar.LabelX
        Me.lblMe = New DevComponents.DotNetBar.LabelX
        Me.lblTe = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.khToday = New DevComponents.DotNetBar.ButtonX
        Me.txtMablagh = New System.Windows.Forms.TextBox
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.txtP = New System.Windows.Forms.TextBox
        Me.txtSerial = New System.Windows.Forms.TextBox
        Me.chkSr = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.txtP4 = New System.Windows.Forms.TextBox
        Me.txtP3 = New System.Windows.Forms.TextBox
        Me.txtP2 = New System.Windows.Forms.TextBox
        Me.txtP1 = New System.Windows.Forms.TextBox
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.chkPe = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.txtDate = New HM_FarsiCalendar.HM_FarsiCalendar
        Me.chkTa = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.txtNmSh = New System.Windows.Forms.TextBox
        Me.chkNsh = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.txtNamF = New System.Windows.Forms.TextBox
        Me.chkNam = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.DataGridViewButtonXColumn1 = New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Saat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnDelet = New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
        Me.Tarikh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NamFamil = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tell = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ncar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ncolor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MablaghD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numShasi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.shBcolor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.shBshasi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tovzihat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TColor = New System.Windows.Forms.DataGridViewImageColumn
        Me.Pelak5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MablaghDN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MablaghDK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblN = New DevComponents.DotNetBar.LabelX
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.lblK = New DevComponents.DotNetBar.LabelX
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.txtMablaghK = New System.Windows.Forms.TextBox
        Me.txtMablaghN = New System.Windows.Forms.TextBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Saat, Me.btnDelet, Me.Tarikh, Me.NamFamil, Me.Tell, Me.Ncar, Me.Ncolor, Me.MablaghD, Me.Pelak1, Me.Pelak2, Me.Pelak3, Me.Pelak4, Me.numShasi, Me.Pelak, Me.shBcolor, Me.shBshasi, Me.Tovzihat, Me.imgE, Me.TColor, Me.Pelak5, Me.MablaghDN, Me.MablaghDK})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(8, 196)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1064, 254)
        Me.DataGridView1.TabIndex = 1
        '
        'GroupPanel1
        '
        '
        '
        '
        Me.GroupPanel1.BackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GroupPanel1.BackgroundStyle.BackColorGradientAngle = 90
        Me.GroupPanel1.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.BackgroundStyle.BorderBottomWidth = 1
        Me.GroupPanel1.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.BackgroundStyle.BorderLeftWidth = 1
        Me.GroupPanel1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.BackgroundStyle.BorderRightWidth = 1
        Me.GroupPanel1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.BackgroundStyle.BorderTopWidth = 1
        Me.GroupPanel1.BackgroundStyle.CornerDiameter = 4
        Me.GroupPanel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.GroupPanel1.BackgroundStyle.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.GroupPanel1.BackgroundStyle.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.lblK)
        Me.GroupPanel1.Controls.Add(Me.LabelX12)
        Me.GroupPanel1.Controls.Add(Me.lblN)
        Me.GroupPanel1.Controls.Add(Me.LabelX10)
        Me.GroupPanel1.Controls.Add(Me.ButtonX3)
        Me.GroupPanel1.Controls.Add(Me.lblMe)
        Me.GroupPanel1.Controls.Add(Me.lblTe)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.khToday)
        Me.GroupPanel1.Controls.Add(Me.txtMablagh)
        Me.GroupPanel1.Controls.Add(Me.txtMablaghK)
        Me.GroupPanel1.Controls.Add(Me.txtMablaghN)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(8, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(1064, 72)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 104
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX3.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX3.Image = My.Resources.Resources._Exit
        Me.ButtonX3.Location = New System.Drawing.Point(7, 7)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(102, 52)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 112
        Me.ButtonX3.Text = "خروج"
        '
        'Lab
        '
        Me.Lab.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Lab.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Lab.Location = New System.Drawing.Point(719, 3)
        Me.Lab.Name = "Lab"
        Me.Lab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lab.Size = New System.Drawing.Size(328, 23)
        Me.Lab.TabIndex = 104
        Me.Lab.Text = "توجه : برای ویرایش،روی ردیف مورد نظر دابل کلیک نمایید."
        '
        'lblMe
        '
        Me.lblMe.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblMe.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMe.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMe.Location = New System.Drawing.Point(499, 30)
        Me.lblMe.Name = "lblMe"
        Me.lblMe.Size = New System.Drawing.Size(134, 29)
        Me.lblMe.TabIndex = 110
        Me.lblMe.Text = "0"
        '
        'lblTe
        '
        Me.lblTe.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblTe.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTe.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTe.Location = New System.Drawing.Point(499, 3)
        Me.lblTe.Name = "lblTe"
        Me.lblTe.Size = New System.Drawing.Size(134, 29)
        Me.lblTe.TabIndex = 109
        Me.lblTe.Text = "0"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(639, 30)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(126, 29)
        Me.LabelX1.TabIndex = 108
        Me.LabelX1.Text = "مجموع مبــــلغ امروز"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(639, 3)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(126, 29)
        Me.LabelX6.TabIndex = 107
        Me.LabelX6.Text = "تعداد خودروهای امروز"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX1.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(779, 7)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(131, 47)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 106
        Me.ButtonX1.Text = "نمایش تمام موارد"
        '
        'khToday
        '
        Me.khToday.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.khToday.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.khToday.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.khToday.Location = New System.Drawing.Point(916, 7)
        Me.khToday.Name = "khToday"
        Me.khToday.Size = New System.Drawing.Size(131, 47)
        Me.khToday.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.khToday.TabIndex = 105
        Me.khToday.Text = "خودروهای امروز"
        '
        'txtMablagh
        '
        Me.txtMablagh.Location = New System.Drawing.Point(489, 31)
        Me.txtMablagh.Name = "txtMablagh"
        Me.txtMablagh.Size = New System.Drawing.Size(143, 31)
        Me.txtMablagh.TabIndex = 111
        Me.txtMablagh.Visible = False
        '
        'GroupPanel2
        '
        '
        '
        '
        Me.GroupPanel2.BackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GroupPanel2.BackgroundStyle.BackColorGradientAngle = 90
        Me.GroupPanel2.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.BackgroundStyle.BorderBottomWidth = 1
        Me.GroupPanel2.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.BackgroundStyle.BorderLeftWidth = 1
        Me.GroupPanel2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.BackgroundStyle.BorderRightWidth = 1
        Me.GroupPanel2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.BackgroundStyle.BorderTopWidth = 1
        Me.GroupPanel2.BackgroundStyle.CornerDiameter = 4
        Me.GroupPanel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.GroupPanel2.BackgroundStyle.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.GroupPanel2.BackgroundStyle.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.txtP)
        Me.GroupPanel2.Controls.Add(Me.Lab)
        Me.GroupPanel2.Controls.Add(Me.txtSerial)
        Me.GroupPanel2.Controls.Add(Me.chkSr)
        Me.GroupPanel2.Controls.Add(Me.txtP4)
        Me.GroupPanel2.Controls.Add(Me.txtP3)
        Me.GroupPanel2.Controls.Add(Me.txtP2)
        Me.GroupPanel2.Controls.Add(Me.txtP1)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.chkPe)
        Me.GroupPanel2.Controls.Add(Me.txtDate)
        Me.GroupPanel2.Controls.Add(Me.chkTa)
        Me.GroupPanel2.Controls.Add(Me.txtNmSh)
        Me.GroupPanel2.Controls.Add(Me.chkNsh)
        Me.GroupPanel2.Controls.Add(Me.txtNamF)
        Me.GroupPanel2.Controls.Add(Me.chkNam)
        Me.GroupPanel2.Controls.Add(Me.ButtonX2)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(8, 86)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(1064, 104)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 105
        '
        'txtP
        '
        Me.txtP.Enabled = False
        Me.txtP.Location = New System.Drawing.Point(252, 58)
        Me.txtP.MaxLength = 7
        Me.txtP.Name = "txtP"
        Me.txtP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtP.Size = New System.Drawing.Size(149, 31)
        Me.txtP.TabIndex = 128
        Me.txtP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSerial
        '
        Me.txtSerial.Enabled = False
        Me.txtSerial.Location = New System.Drawing.Point(114, 41)
        Me.txtSerial.MaxLength = 7
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSerial.Size = New System.Drawing.Size(82, 31)
        Me.txtSerial.TabIndex = 127
        Me.txtSerial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkSr
        '
        Me.chkSr.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkSr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSr.Location = New System.Drawing.Point(194, 41)
        Me.chkSr.Name = "chkSr"
        Me.chkSr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSr.Size = New System.Drawing.Size(52, 29)
        Me.chkSr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSr.TabIndex = 126
        Me.chkSr.Text = "سریال"
        Me.chkSr.TextColor = System.Drawing.SystemColors.ControlText
        '
        'txtP4
        '
        Me.txtP4.Enabled = False
        Me.txtP4.Location = New System.Drawing.Point(252, 21)
        Me.txtP4.MaxLength = 2
        Me.txtP4.Name = "txtP4"
        Me.txtP4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtP4.Size = New System.Drawing.Size(35, 31)
        Me.txtP4.TabIndex = 125
        Me.txtP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3
        '
        Me.txtP3.Enabled = False
        Me.txtP3.Location = New System.Drawing.Point(290, 21)
        Me.txtP3.MaxLength = 1
        Me.txtP3.Name = "txtP3"
        Me.txtP3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtP3.Size = New System.Drawing.Size(35, 31)
        Me.txtP3.TabIndex = 124
        Me.txtP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2
        '
        Me.txtP2.Enabled = False
        Me.txtP2.Location = New System.Drawing.Point(329, 21)
        Me.txtP2.MaxLength = 3
        Me.txtP2.Name = "txtP2"
        Me.txtP2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtP2.Size = New System.Drawing.Size(35, 31)
        Me.txtP2.TabIndex = 123
        Me.txtP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1
        '
        Me.txtP1.Enabled = False
        Me.txtP1.Location = New System.Drawing.Point(367, 21)
        Me.txtP1.MaxLength = 2
        Me.txtP1.Name = "txtP1"
        Me.txtP1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtP1.Size = New System.Drawing.Size(34, 31)
        Me.txtP1.TabIndex = 122
        Me.txtP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(261, 1)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(19, 19)
        Me.LabelX5.TabIndex = 121
        Me.LabelX5.Text = "00"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(295, 1)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(28, 20)
        Me.LabelX4.TabIndex = 120
        Me.LabelX4.Text = "حرف"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(334, 1)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(28, 19)
        Me.LabelX3.TabIndex = 119
        Me.LabelX3.Text = "000"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(370, -3)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(31, 26)
        Me.LabelX2.TabIndex = 118
        Me.LabelX2.Text = "ایران"
        '
        'chkPe
        '
        Me.chkPe.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkPe.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPe.Location = New System.Drawing.Point(407, 41)
        Me.chkPe.Name = "chkPe"
        Me.chkPe.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPe.Size = New System.Drawing.Size(84, 29)
        Me.chkPe.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkPe.TabIndex = 117
        Me.chkPe.Text = "شماره پلاک"
        Me.chkPe.TextColor = System.Drawing.SystemColors.ControlText
        '
        'txtDate
        '
        Me.txtDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDate.BodyBackColor = System.Drawing.Color.White
        Me.txtDate.BodyForeColor = System.Drawing.Color.Black
        Me.txtDate.Enabled = False
        Me.txtDate.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtDate.HeaderBackColor = System.Drawing.Color.Gray
        Me.txtDate.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDate.HeaderForeColor = System.Drawing.Color.White
        Me.txtDate.Location = New System.Drawing.Point(496, 41)
        Me.txtDate.Max_Date = "1500/12/30"
        Me.txtDate.Min_Date = "1350/01/01"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.SelectedBackColor = System.Drawing.Color.Blue
        Me.txtDate.SelectedForeColor = System.Drawing.Color.White
        Me.txtDate.Size = New System.Drawing.Size(125, 31)
        Me.txtDate.TabIndex = 116
        Me.txtDate.TitleFont = New System.Drawing.Font("Tahoma", 8.25!)
        '
        'chkTa
        '
        Me.chkTa.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkTa.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkTa.Location = New System.Drawing.Point(618, 41)
        Me.chkTa.Name = "chkTa"
        Me.chkTa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTa.Size = New System.Drawing.Size(51, 29)
        Me.chkTa.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkTa.TabIndex = 115
        Me.chkTa.Text = "تاریخ"
        Me.chkTa.TextColor = System.Drawing.SystemColors.ControlText
        '
        'txtNmSh
        '
        Me.txtNmSh.Enabled = False
        Me.txtNmSh.Location = New System.Drawing.Point(672, 41)
        Me.txtNmSh.Name = "txtNmSh"
        Me.txtNmSh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNmSh.Size = New System.Drawing.Size(91, 31)
        Me.txtNmSh.TabIndex = 114
        Me.txtNmSh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkNsh
        '
        Me.chkNsh.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkNsh.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNsh.Location = New System.Drawing.Point(759, 41)
        Me.chkNsh.Name = "chkNsh"
        Me.chkNsh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkNsh.Size = New System.Drawing.Size(90, 29)
        Me.chkNsh.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNsh.TabIndex = 113
        Me.chkNsh.Text = "شماره شاسی"
        Me.chkNsh.TextColor = System.Drawing.SystemColors.ControlText
        '
        'txtNamF
        '
        Me.txtNamF.Enabled = False
        Me.txtNamF.Location = New System.Drawing.Point(854, 41)
        Me.txtNamF.Name = "txtNamF"
        Me.txtNamF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNamF.Size = New System.Drawing.Size(125, 31)
        Me.txtNamF.TabIndex = 112
        Me.txtNamF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkNam
        '
        Me.chkNam.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkNam.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNam.Location = New System.Drawing.Point(975, 41)
        Me.chkNam.Name = "chkNam"
        Me.chkNam.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkNam.Size = New System.Drawing.Size(76, 29)
        Me.chkNam.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNam.TabIndex = 108
        Me.chkNam.Text = " نام مشتری"
        Me.chkNam.TextColor = System.Drawing.SystemColors.ControlText
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX2.Enabled = False
        Me.ButtonX2.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX2.Image = My.Resources.Resources.search
        Me.ButtonX2.Location = New System.Drawing.Point(7, 33)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(101, 47)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 106
        Me.ButtonX2.Text = "جستجو"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX8.Location = New System.Drawing.Point(18, 453)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(105, 29)
        Me.LabelX8.TabIndex = 127
        Me.LabelX8.Text = "0"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(123, 453)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(130, 26)
        Me.LabelX7.TabIndex = 126
        Me.LabelX7.Text = "تعداد موارد بازیابی شده"
        '
        'DataGridViewButtonXColumn1
        '
        Me.DataGridViewButtonXColumn1.HeaderText = "حذف"
        Me.DataGridViewButtonXColumn1.Image = CType(resources.GetObject("DataGridViewButtonXColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewButtonXColumn1.Name = "DataGridViewButtonXColumn1"
        Me.DataGridViewButtonXColumn1.ReadOnly = True
        Me.DataGridViewButtonXColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonXColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonXColumn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DataGridViewButtonXColumn1.Text = "حذف"
        Me.DataGridViewButtonXColumn1.Width = 50
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID.Visible = False
        '
        'Saat
        '
        Me.Saat.DataPropertyName = "Saat"
        Me.Saat.HeaderText = "Saat"
        Me.Saat.Name = "Saat"
        Me.Saat.ReadOnly = True
        Me.Saat.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Saat.Visible = False
        '
        'btnDelet
        '
        Me.btnDelet.HeaderText = ""
        Me.btnDelet.Image = CType(resources.GetObject("btnDelet.Image"), System.Drawing.Image)
        Me.btnDelet.Name = "btnDelet"
        Me.btnDelet.ReadOnly = True
        Me.btnDelet.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.btnDelet.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDelet.Text = "حذف"
        Me.btnDelet.Width = 25
        '
        'Tarikh
        '
        Me.Tarikh.DataPropertyName = "Tarikh"
        Me.Tarikh.HeaderText = "تاریخ"
        Me.Tarikh.Name = "Tarikh"
        Me.Tarikh.ReadOnly = True
        Me.Tarikh.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Tarikh.Width = 85
        '
        'NamFamil
        '
        Me.NamFamil.DataPropertyName = "NamFamil"
        Me.NamFamil.HeaderText = "نام مشتری"
        Me.NamFamil.Name = "NamFamil"
        Me.NamFamil.ReadOnly = True
        Me.NamFamil.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NamFamil.Width = 150
        '
        'Tell
        '
        Me.Tell.DataPropertyName = "Tell"
        Me.Tell.HeaderText = "شماره تلفن"
        Me.Tell.Name = "Tell"
        Me.Tell.ReadOnly = True
        Me.Tell.Width = 95
        '
        'Ncar
        '
        Me.Ncar.DataPropertyName = "Ncar"
        Me.Ncar.HeaderText = "نوع خودرو"
        Me.Ncar.Name = "Ncar"
        Me.Ncar.ReadOnly = True
        Me.Ncar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Ncolor
        '
        Me.Ncolor.DataPropertyName = "Ncolor"
        Me.Ncolor.HeaderText = "رنگ خودرو"
        Me.Ncolor.Name = "Ncolor"
        Me.Ncolor.ReadOnly = True
        Me.Ncolor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'MablaghD
        '
        Me.MablaghD.DataPropertyName = "MablaghD"
        Me.MablaghD.HeaderText = "MablaghD"
        Me.MablaghD.Name = "MablaghD"
        Me.MablaghD.ReadOnly = True
        Me.MablaghD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MablaghD.Visible = False
        '
        'Pelak1
        '
        Me.Pelak1.DataPropertyName = "Pelak1"
        Me.Pelak1.HeaderText = "Pelak1"
        Me.Pelak1.Name = "Pelak1"
        Me.Pelak1.ReadOnly = True
        Me.Pelak1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Pelak1.Visible = False
        '
        'Pelak2
        '
        Me.Pelak2.DataPropertyName = "Pelak2"
        Me.Pelak2.HeaderText = "Pelak2"
        Me.Pelak2.Name = "Pelak2"
        Me.Pelak2.ReadOnly = True
        Me.Pelak2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Pelak2.Visible = False
        '
        'Pelak3
        '
        Me.Pelak3.DataPropertyName = "Pelak3"
        Me.Pelak3.HeaderText = "Pelak3"
        Me.Pelak3.Name = "Pelak3"
        Me.Pelak3.ReadOnly = True
        Me.Pelak3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Pelak3.Visible = False
        '
        'Pelak4
        '
        Me.Pelak4.DataPropertyName = "Pelak4"
        Me.Pelak4.HeaderText = "Pelak4"
        Me.Pelak4.Name = "Pelak4"
        Me.Pelak4.ReadOnly = True
        Me.Pelak4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Pelak4.Visible = False
        '
        'numShasi
        '
        Me.numShasi.DataPropertyName = "numShasi"
        Me.numShasi.HeaderText = "شماره شاسی"
        Me.numShasi.Name = "numShasi"
        Me.numShasi.ReadOnly = True
        Me.numShasi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Pelak
        '
        Me.Pelak.DataPropertyName = "Pelak"
        Me.Pelak.HeaderText = "پلاک"
        Me.Pelak.Name = "Pelak"
        Me.Pelak.ReadOnly = True
        Me.Pelak.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Pelak.Width = 125
        '
        'shBcolor
        '
        Me.shBcolor.DataPropertyName = "shBcolor"
        Me.shBcolor.HeaderText = "شرح بازدید خودرو"
        Me.shBcolor.Name = "shBcolor"
        Me.shBcolor.ReadOnly = True
        Me.shBcolor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.shBcolor.Width = 245
        '
        'shBshasi
        '
        Me.shBshasi.DataPropertyName = "shBshasi"
        Me.shBshasi.HeaderText = "shBshasi"
        Me.shBshasi.Name = "shBshasi"
        Me.shBshasi.ReadOnly = True
        Me.shBshasi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.shBshasi.Visible = False
        '
        'Tovzihat
        '
        Me.Tovzihat.DataPropertyName = "Tovzihat"
        Me.Tovzihat.HeaderText = "توضیحات"
        Me.Tovzihat.Name = "Tovzihat"
        Me.Tovzihat.ReadOnly = True
        Me.Tovzihat.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Tovzihat.Visible = False
        '
        'imgE
        '
        Me.imgE.DataPropertyName = "imgE"
        Me.imgE.HeaderText = "imgE"
        Me.imgE.Name = "imgE"
        Me.imgE.ReadOnly = True
        Me.imgE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgE.Visible = False
        '
        'TColor
        '
        Me.TColor.DataPropertyName = "TColor"
        Me.TColor.HeaderText = "تغییر رنگ"
        Me.TColor.Name = "TColor"
        Me.TColor.ReadOnly = True
        Me.TColor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TColor.Visible = False
        Me.TColor.Width = 80
        '
        'Pelak5
        '
        Me.Pelak5.DataPropertyName = "Pelak5"
        Me.Pelak5.HeaderText = "Pelak5"
        Me.Pelak5.Name = "Pelak5"
        Me.Pelak5.ReadOnly = True
        Me.Pelak5.Visible = False
        '
        'MablaghDN
        '
        Me.MablaghDN.DataPropertyName = "MablaghDN"
        Me.MablaghDN.HeaderText = "MablaghDN"
        Me.MablaghDN.Name = "MablaghDN"
        Me.MablaghDN.ReadOnly = True
        '
        'MablaghDK
        '
        Me.MablaghDK.DataPropertyName = "MablaghDK"
        Me.MablaghDK.HeaderText = "MablaghDK"
        Me.MablaghDK.Name = "MablaghDK"
        Me.MablaghDK.ReadOnly = True
        '
        'lblN
        '
        Me.lblN.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblN.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblN.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblN.Location = New System.Drawing.Point(178, 3)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(134, 29)
        Me.lblN.TabIndex = 114
        Me.lblN.Text = "0"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(318, 3)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(165, 29)
        Me.LabelX10.TabIndex = 113
        Me.LabelX10.Text = "مجموع مبــــلغ  نقدی امروز"
        '
        'lblK
        '
        Me.lblK.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblK.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblK.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblK.Location = New System.Drawing.Point(178, 30)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(134, 29)
        Me.lblK.TabIndex = 116
        Me.lblK.Text = "0"
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(318, 30)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(165, 29)
        Me.LabelX12.TabIndex = 115
        Me.LabelX12.Text = "مجموع مبلغ  کارتخوان امروز"
        '
        'txtMablaghK
        '
        Me.txtMablaghK.Location = New System.Drawing.Point(115, 34)
        Me.txtMablaghK.Name = "txtMablaghK"
        Me.txtMablaghK.Size = New System.Drawing.Size(143, 31)
        Me.txtMablaghK.TabIndex = 117
        Me.txtMablaghK.Visible = False
        '
        'txtMablaghN
        '
        Me.txtMablaghN.Location = New System.Drawing.Point(115, 1)
        Me.txtMablaghN.Name = "txtMablaghN"
        Me.txtMablaghN.Size = New System.Drawing.Size(143, 31)
        Me.txtMablaghN.TabIndex = 118
        Me.txtMablaghN.Visible = False
        '
        'frmSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 480)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "جستجو"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents DataGridViewButtonXColumn1 As DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Lab As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblMe As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblTe As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents khToday As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtMablagh As System.Windows.Forms.TextBox
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtNamF As System.Windows.Forms.TextBox
    Friend WithEvents chkNam As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkTa As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtNmSh As System.Windows.Forms.TextBox
    Friend WithEvents chkNsh As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkPe As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtDate As HM_FarsiCalendar.HM_FarsiCalendar
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtSerial As System.Windows.Forms.TextBox
    Friend WithEvents chkSr As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtP As System.Windows.Forms.TextBox
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnDelet As DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
    Friend WithEvents Tarikh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamFamil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tell As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ncar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ncolor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MablaghD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numShasi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shBcolor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shBshasi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tovzihat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents imgE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TColor As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Pelak5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MablaghDN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MablaghDK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtMablaghK As System.Windows.Forms.TextBox
    Friend WithEvents lblK As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblN As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMablaghN As System.Windows.Forms.TextBox
End Class
