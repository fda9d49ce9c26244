Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSabtE))
        Me.txtDate = New HM_FarsiCalendar.HM_FarsiCalendar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SabtE = New DevComponents.DotNetBar.ButtonX
        Me.btnEnseraf = New DevComponents.DotNetBar.ButtonX
        Me.DataGridView1 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Serial = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Saat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tarikh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NamFamil = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ncolor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ncar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MablaghD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pelak = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numShasi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.shBcolor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.shBshasi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tovzihat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TColor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tell = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX
        Me.txtTovzihat = New System.Windows.Forms.ComboBox
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX
        Me.txtMablaghK = New System.Windows.Forms.TextBox
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX
        Me.txtMablaghN = New System.Windows.Forms.TextBox
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.lblP = New System.Windows.Forms.Label
        Me.TxtP = New System.Windows.Forms.TextBox
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.lblSerial = New DevComponents.DotNetBar.LabelX
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.txtTell = New System.Windows.Forms.TextBox
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.lblSaat = New DevComponents.DotNetBar.LabelX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.lblL = New DevComponents.DotNetBar.LabelX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.txtMablagh = New System.Windows.Forms.TextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.lbl2 = New System.Windows.Forms.Label
        Me.txtNP2 = New System.Windows.Forms.TextBox
        Me.lbl3 = New System.Windows.Forms.Label
        Me.txtNP3 = New System.Windows.Forms.TextBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.txtNP1 = New System.Windows.Forms.TextBox
        Me.lbl4 = New System.Windows.Forms.Label
        Me.txtNP4 = New System.Windows.Forms.TextBox
        Me.cmbNcar = New System.Windows.Forms.ComboBox
        Me.cmbNcolor = New System.Windows.Forms.ComboBox
        Me.txtShBcolor = New System.Windows.Forms.TextBox
        Me.txtNam = New System.Windows.Forms.TextBox
        Me.lblShasi = New System.Windows.Forms.Label
        Me.txtNumShasi = New System.Windows.Forms.TextBox
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX
        Me.Boreshha = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX
        Me.Label44 = New System.Windows.Forms.Label
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX
        Me.Label43 = New System.Windows.Forms.Label
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX
        Me.Label42 = New System.Windows.Forms.Label
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX
        Me.Label41 = New System.Windows.Forms.Label
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.Label40 = New System.Windows.Forms.Label
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX
        Me.Joshkari = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX
        Me.ShasiVaSini = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX
        Me.Estok = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.ListB1 = New DevComponents.DotNetBar.ListBoxAdv
        Me.Label19 = New System.Windows.Forms.Label
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.BtnBazneshani = New DevComponents.DotNetBar.ButtonX
        Me.panel11 = New System.Windows.Forms.Panel
        Me.panel10 = New System.Windows.Forms.Panel
        Me.panel5 = New System.Windows.Forms.Panel
        Me.panel9 = New System.Windows.Forms.Panel
        Me.panel4 = New System.Windows.Forms.Panel
        Me.panel8 = New System.Windows.Forms.Panel
        Me.panel3 = New System.Windows.Forms.Panel
        Me.panel1 = New System.Windows.Forms.Panel
        Me.panel7 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.SabtEV = New DevComponents.DotNetBar.ButtonX
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SabtEs = New DevComponents.DotNetBar.ButtonX
        Me.SabtEs1 = New DevComponents.DotNetBar.ButtonX
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.Boreshha.SuspendLayout()
        Me.Joshkari.SuspendLayout()
        Me.ShasiVaSini.SuspendLayout()
        Me.Estok.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDate
        '
        Me.txtDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDate.BodyBackColor = System.Drawing.Color.White
        Me.txtDate.BodyForeColor = System.Drawing.Color.Black
        Me.txtDate.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtDate.HeaderBackColor = System.Drawing.Color.Gray
        Me.txtDate.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDate.HeaderForeColor = System.Drawing.Color.White
        Me.txtDate.Location = New System.Drawing.Point(375, 16)
        Me.txtDate.Max_Date = "1500/12/30"
        Me.txtDate.Min_Date = "1350/01/01"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.SelectedBackColor = System.Drawing.Color.Blue
        Me.txtDate.SelectedForeColor = System.Drawing.Color.White
        Me.txtDate.Size = New System.Drawing.Size(125, 31)
        Me.txtDate.TabIndex = 77
        Me.txtDate.TitleFont = New System.Drawing.Font("Tahoma", 8.25!)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'SabtE
        '
        Me.SabtE.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SabtE.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.SabtE.Enabled = False
        Me.SabtE.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SabtE.Location = New System.Drawing.Point(14, 477)
        Me.SabtE.Name = "SabtE"
        Me.SabtE.Size = New System.Drawing.Size(96, 40)
        Me.SabtE.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SabtE.TabIndex = 58
        Me.SabtE.Text = "ثبت و چاپ"
        '
        'btnEnseraf
        '
        Me.btnEnseraf.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEnseraf.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnEnseraf.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnEnseraf.Location = New System.Drawing.Point(128, 477)
        Me.btnEnseraf.Name = "btnEnseraf"
        Me.btnEnseraf.Size = New System.Drawing.Size(53, 120)
        Me.btnEnseraf.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnEnseraf.TabIndex = 59
        Me.btnEnseraf.Text = "انصراف"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Serial, Me.Saat, Me.Tarikh, Me.NamFamil, Me.Ncolor, Me.Ncar, Me.MablaghD, Me.Pelak1, Me.Pelak2, Me.Pelak3, Me.Pelak4, Me.Pelak, Me.numShasi, Me.shBcolor, Me.shBshasi, Me.Tovzihat, Me.imgE, Me.TColor, Me.Tell})
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle43.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(187, 477)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(866, 120)
        Me.DataGridView1.TabIndex = 0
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
        'Serial
        '
        Me.Serial.DataPropertyName = "Serial"
        Me.Serial.HeaderText = "Serial"
        Me.Serial.Name = "Serial"
        Me.Serial.ReadOnly = True
        Me.Serial.Visible = False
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
        'Tarikh
        '
        Me.Tarikh.DataPropertyName = "Tarikh"
        Me.Tarikh.HeaderText = "تاریخ"
        Me.Tarikh.Name = "Tarikh"
        Me.Tarikh.ReadOnly = True
        Me.Tarikh.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Tarikh.Width = 90
        '
        'NamFamil
        '
        Me.NamFamil.DataPropertyName = "NamFamil"
        Me.NamFamil.HeaderText = "نام مشتری"
        Me.NamFamil.Name = "NamFamil"
        Me.NamFamil.ReadOnly = True
        Me.NamFamil.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NamFamil.Width = 220
        '
        'Ncolor
        '
        Me.Ncolor.DataPropertyName = "Ncolor"
        Me.Ncolor.HeaderText = "رنگ خودرو"
        Me.Ncolor.Name = "Ncolor"
        Me.Ncolor.ReadOnly = True
        Me.Ncolor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ncolor.Width = 220
        '
        'Ncar
        '
        Me.Ncar.DataPropertyName = "Ncar"
        Me.Ncar.HeaderText = "نوع خودرو"
        Me.Ncar.Name = "Ncar"
        Me.Ncar.ReadOnly = True
        Me.Ncar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ncar.Width = 210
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
        'Pelak
        '
        Me.Pelak.DataPropertyName = "Pelak"
        Me.Pelak.HeaderText = "Pelak"
        Me.Pelak.Name = "Pelak"
        Me.Pelak.ReadOnly = True
        Me.Pelak.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Pelak.Visible = False
        '
        'numShasi
        '
        Me.numShasi.DataPropertyName = "numShasi"
        Me.numShasi.HeaderText = "numShasi"
        Me.numShasi.Name = "numShasi"
        Me.numShasi.ReadOnly = True
        Me.numShasi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.numShasi.Visible = False
        '
        'shBcolor
        '
        Me.shBcolor.DataPropertyName = "shBcolor"
        Me.shBcolor.HeaderText = "شرح بازدید خودرو"
        Me.shBcolor.Name = "shBcolor"
        Me.shBcolor.ReadOnly = True
        Me.shBcolor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.shBcolor.Visible = False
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
        Me.TColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TColor.Width = 80
        '
        'Tell
        '
        Me.Tell.DataPropertyName = "Tell"
        Me.Tell.HeaderText = "Tell"
        Me.Tell.Name = "Tell"
        Me.Tell.ReadOnly = True
        Me.Tell.Visible = False
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ButtonX10)
        Me.GroupPanel1.Controls.Add(Me.ButtonX11)
        Me.GroupPanel1.Controls.Add(Me.ButtonX12)
        Me.GroupPanel1.Controls.Add(Me.ButtonX9)
        Me.GroupPanel1.Controls.Add(Me.txtTovzihat)
        Me.GroupPanel1.Controls.Add(Me.LabelX29)
        Me.GroupPanel1.Controls.Add(Me.txtMablaghK)
        Me.GroupPanel1.Controls.Add(Me.LabelX28)
        Me.GroupPanel1.Controls.Add(Me.txtMablaghN)
        Me.GroupPanel1.Controls.Add(Me.LabelX27)
        Me.GroupPanel1.Controls.Add(Me.Panel13)
        Me.GroupPanel1.Controls.Add(Me.ButtonX4)
        Me.GroupPanel1.Controls.Add(Me.LabelX18)
        Me.GroupPanel1.Controls.Add(Me.LabelX17)
        Me.GroupPanel1.Controls.Add(Me.lblSerial)
        Me.GroupPanel1.Controls.Add(Me.LabelX16)
        Me.GroupPanel1.Controls.Add(Me.txtTell)
        Me.GroupPanel1.Controls.Add(Me.ButtonX3)
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.ButtonX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX15)
        Me.GroupPanel1.Controls.Add(Me.lblSaat)
        Me.GroupPanel1.Controls.Add(Me.LabelX8)
        Me.GroupPanel1.Controls.Add(Me.LabelX7)
        Me.GroupPanel1.Controls.Add(Me.lblL)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.txtMablagh)
        Me.GroupPanel1.Controls.Add(Me.txtDate)
        Me.GroupPanel1.Controls.Add(Me.Panel12)
        Me.GroupPanel1.Controls.Add(Me.cmbNcar)
        Me.GroupPanel1.Controls.Add(Me.cmbNcolor)
        Me.GroupPanel1.Controls.Add(Me.txtShBcolor)
        Me.GroupPanel1.Controls.Add(Me.txtNam)
        Me.GroupPanel1.Controls.Add(Me.lblShasi)
        Me.GroupPanel1.Controls.Add(Me.txtNumShasi)
        Me.GroupPanel1.Controls.Add(Me.ButtonX13)
        Me.GroupPanel1.Controls.Add(Me.ButtonX5)
        Me.GroupPanel1.Controls.Add(Me.ButtonX6)
        Me.GroupPanel1.Controls.Add(Me.ButtonX7)
        Me.GroupPanel1.Controls.Add(Me.ButtonX8)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(499, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(554, 459)
        '
        '
        '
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
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 60
        Me.GroupPanel1.Text = "اطلاعات خودرو"
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX10.Image = My.Resources.Resources.Delet16
        Me.ButtonX10.Location = New System.Drawing.Point(52, 167)
        Me.ButtonX10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.TabIndex = 116
        Me.ButtonX10.Tooltip = "حذف"
        Me.ButtonX10.Visible = False
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX11.Image = My.Resources.Resources.edit
        Me.ButtonX11.Location = New System.Drawing.Point(91, 167)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.TabIndex = 115
        Me.ButtonX11.Tooltip = "ویرایش"
        Me.ButtonX11.Visible = False
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX12.Image = My.Resources.Resources.Delet16
        Me.ButtonX12.Location = New System.Drawing.Point(51, 128)
        Me.ButtonX12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.TabIndex = 114
        Me.ButtonX12.Tooltip = "حذف"
        Me.ButtonX12.Visible = False
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX9.Image = My.Resources.Resources.Delet16
        Me.ButtonX9.Location = New System.Drawing.Point(4, 348)
        Me.ButtonX9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 110
        Me.ButtonX9.Tooltip = "حذف"
        Me.ButtonX9.Visible = False
        '
        'txtTovzihat
        '
        Me.txtTovzihat.BackColor = System.Drawing.SystemColors.Window
        Me.txtTovzihat.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtTovzihat.FormattingEnabled = True
        Me.txtTovzihat.Location = New System.Drawing.Point(82, 350)
        Me.txtTovzihat.Name = "txtTovzihat"
        Me.txtTovzihat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTovzihat.Size = New System.Drawing.Size(343, 29)
        Me.txtTovzihat.Sorted = True
        Me.txtTovzihat.TabIndex = 108
        Me.txtTovzihat.TabStop = False
        '
        'LabelX29
        '
        Me.LabelX29.AutoSize = True
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX29.Location = New System.Drawing.Point(334, 15)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(35, 26)
        Me.LabelX29.TabIndex = 106
        Me.LabelX29.Text = "ساعت"
        '
        'txtMablaghK
        '
        Me.txtMablaghK.BackColor = System.Drawing.SystemColors.Window
        Me.txtMablaghK.Enabled = False
        Me.txtMablaghK.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtMablaghK.Location = New System.Drawing.Point(5, 391)
        Me.txtMablaghK.Name = "txtMablaghK"
        Me.txtMablaghK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMablaghK.Size = New System.Drawing.Size(81, 28)
        Me.txtMablaghK.TabIndex = 105
        Me.txtMablaghK.TabStop = False
        Me.txtMablaghK.Text = "0"
        '
        'LabelX28
        '
        Me.LabelX28.AutoSize = True
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(92, 389)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelX28.Size = New System.Drawing.Size(56, 26)
        Me.LabelX28.TabIndex = 104
        Me.LabelX28.Text = "کارتخوان"
        '
        'txtMablaghN
        '
        Me.txtMablaghN.BackColor = System.Drawing.SystemColors.Window
        Me.txtMablaghN.Enabled = False
        Me.txtMablaghN.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtMablaghN.Location = New System.Drawing.Point(154, 391)
        Me.txtMablaghN.Name = "txtMablaghN"
        Me.txtMablaghN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMablaghN.Size = New System.Drawing.Size(81, 28)
        Me.txtMablaghN.TabIndex = 103
        Me.txtMablaghN.TabStop = False
        Me.txtMablaghN.Text = "0"
        '
        'LabelX27
        '
        Me.LabelX27.AutoSize = True
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX27.Location = New System.Drawing.Point(241, 389)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelX27.Size = New System.Drawing.Size(58, 26)
        Me.LabelX27.TabIndex = 102
        Me.LabelX27.Text = "مبلغ نقدی"
        '
        'Panel13
        '
        Me.Panel13.BackgroundImage = My.Resources.Resources._306_232_2_
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.Controls.Add(Me.lblP)
        Me.Panel13.Controls.Add(Me.TxtP)
        Me.Panel13.Location = New System.Drawing.Point(6, 80)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel13.Size = New System.Drawing.Size(119, 42)
        Me.Panel13.TabIndex = 101
        '
        'lblP
        '
        Me.lblP.BackColor = System.Drawing.SystemColors.Window
        Me.lblP.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblP.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lblP.Location = New System.Drawing.Point(48, 8)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(62, 26)
        Me.lblP.TabIndex = 32
        Me.lblP.Text = "1234567"
        Me.lblP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtP
        '
        Me.TxtP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP.Location = New System.Drawing.Point(48, 8)
        Me.TxtP.MaxLength = 7
        Me.TxtP.Name = "TxtP"
        Me.TxtP.Size = New System.Drawing.Size(65, 26)
        Me.TxtP.TabIndex = 3
        Me.TxtP.TabStop = False
        Me.TxtP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX4.Image = My.Resources.Resources.eraser_icon
        Me.ButtonX4.Location = New System.Drawing.Point(4, 161)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 98
        Me.ButtonX4.Visible = False
        '
        'LabelX18
        '
        Me.LabelX18.AutoSize = True
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX18.Location = New System.Drawing.Point(68, 50)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(36, 26)
        Me.LabelX18.TabIndex = 97
        Me.LabelX18.Text = "سریال"
        '
        'LabelX17
        '
        Me.LabelX17.AutoSize = True
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(5, 128)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(68, 26)
        Me.LabelX17.TabIndex = 96
        Me.LabelX17.Text = "شماره شاسی"
        Me.LabelX17.Visible = False
        '
        'lblSerial
        '
        Me.lblSerial.AutoSize = True
        Me.lblSerial.BackColor = System.Drawing.Color.Transparent
        Me.lblSerial.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSerial.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSerial.Location = New System.Drawing.Point(9, 50)
        Me.lblSerial.Name = "lblSerial"
        Me.lblSerial.Size = New System.Drawing.Size(53, 26)
        Me.lblSerial.TabIndex = 95
        Me.lblSerial.Text = "0000000"
        '
        'LabelX16
        '
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(470, 86)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(62, 26)
        Me.LabelX16.TabIndex = 93
        Me.LabelX16.Text = "تلفن همراه"
        '
        'txtTell
        '
        Me.txtTell.BackColor = System.Drawing.SystemColors.Window
        Me.txtTell.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtTell.Location = New System.Drawing.Point(366, 88)
        Me.txtTell.MaxLength = 11
        Me.txtTell.Name = "txtTell"
        Me.txtTell.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTell.Size = New System.Drawing.Size(97, 28)
        Me.txtTell.TabIndex = 92
        Me.txtTell.TabStop = False
        Me.txtTell.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(5, 256)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(71, 36)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 91
        Me.ButtonX3.Text = "سالم"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX1.Image = My.Resources.Resources.eraser_icon
        Me.ButtonX1.Location = New System.Drawing.Point(9, 14)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 90
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX2.Image = My.Resources.Resources._7514_64x64x32
        Me.ButtonX2.Location = New System.Drawing.Point(5, 210)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(71, 36)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 89
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX15.Location = New System.Drawing.Point(178, 14)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(68, 26)
        Me.LabelX15.TabIndex = 88
        Me.LabelX15.Text = "شماره شاسی"
        '
        'lblSaat
        '
        Me.lblSaat.BackColor = System.Drawing.Color.Transparent
        Me.lblSaat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSaat.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSaat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSaat.Location = New System.Drawing.Point(273, 16)
        Me.lblSaat.Name = "lblSaat"
        Me.lblSaat.Size = New System.Drawing.Size(55, 23)
        Me.lblSaat.TabIndex = 87
        Me.lblSaat.Text = "رسم فلش"
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(426, 389)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelX8.Size = New System.Drawing.Size(105, 26)
        Me.LabelX8.TabIndex = 86
        Me.LabelX8.Text = "مبلغ دریافتی(ریال)"
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(433, 353)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(99, 26)
        Me.LabelX7.TabIndex = 85
        Me.LabelX7.Text = "توضیحــــــــات"
        '
        'lblL
        '
        Me.lblL.AutoSize = True
        Me.lblL.BackColor = System.Drawing.Color.Transparent
        Me.lblL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblL.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblL.Location = New System.Drawing.Point(427, 208)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(105, 26)
        Me.lblL.TabIndex = 84
        Me.lblL.Text = "شرح بازدید خودرو"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(463, 161)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(68, 26)
        Me.LabelX5.TabIndex = 83
        Me.LabelX5.Text = "رنگ خودرو"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(468, 126)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(64, 26)
        Me.LabelX4.TabIndex = 82
        Me.LabelX4.Text = "نوع خودرو"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(292, 86)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(68, 26)
        Me.LabelX3.TabIndex = 81
        Me.LabelX3.Text = "شماره پلاک"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(475, 46)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(56, 26)
        Me.LabelX1.TabIndex = 80
        Me.LabelX1.Text = "نام مشتری"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(500, 14)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(31, 26)
        Me.LabelX2.TabIndex = 79
        Me.LabelX2.Text = "تاریخ"
        '
        'txtMablagh
        '
        Me.txtMablagh.BackColor = System.Drawing.SystemColors.Window
        Me.txtMablagh.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtMablagh.Location = New System.Drawing.Point(305, 391)
        Me.txtMablagh.Name = "txtMablagh"
        Me.txtMablagh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMablagh.Size = New System.Drawing.Size(120, 28)
        Me.txtMablagh.TabIndex = 78
        Me.txtMablagh.TabStop = False
        Me.txtMablagh.Text = "0"
        '
        'Panel12
        '
        Me.Panel12.BackgroundImage = My.Resources.Resources._306_232_1_
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Controls.Add(Me.lbl2)
        Me.Panel12.Controls.Add(Me.txtNP2)
        Me.Panel12.Controls.Add(Me.lbl3)
        Me.Panel12.Controls.Add(Me.txtNP3)
        Me.Panel12.Controls.Add(Me.lbl1)
        Me.Panel12.Controls.Add(Me.txtNP1)
        Me.Panel12.Controls.Add(Me.lbl4)
        Me.Panel12.Controls.Add(Me.txtNP4)
        Me.Panel12.Location = New System.Drawing.Point(131, 80)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel12.Size = New System.Drawing.Size(161, 42)
        Me.Panel12.TabIndex = 76
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.SystemColors.Window
        Me.lbl2.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lbl2.Location = New System.Drawing.Point(80, 8)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(36, 26)
        Me.lbl2.TabIndex = 32
        Me.lbl2.Text = "365"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNP2
        '
        Me.txtNP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNP2.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNP2.Location = New System.Drawing.Point(82, 8)
        Me.txtNP2.MaxLength = 3
        Me.txtNP2.Name = "txtNP2"
        Me.txtNP2.Size = New System.Drawing.Size(30, 26)
        Me.txtNP2.TabIndex = 3
        Me.txtNP2.TabStop = False
        Me.txtNP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.SystemColors.Window
        Me.lbl3.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lbl3.Location = New System.Drawing.Point(60, 8)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(20, 26)
        Me.lbl3.TabIndex = 31
        Me.lbl3.Text = "ب"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNP3
        '
        Me.txtNP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNP3.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNP3.Location = New System.Drawing.Point(59, 8)
        Me.txtNP3.MaxLength = 1
        Me.txtNP3.Name = "txtNP3"
        Me.txtNP3.Size = New System.Drawing.Size(20, 26)
        Me.txtNP3.TabIndex = 2
        Me.txtNP3.TabStop = False
        Me.txtNP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.SystemColors.Window
        Me.lbl1.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lbl1.Location = New System.Drawing.Point(129, 16)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(28, 19)
        Me.lbl1.TabIndex = 33
        Me.lbl1.Text = "11"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNP1
        '
        Me.txtNP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNP1.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNP1.Location = New System.Drawing.Point(128, 16)
        Me.txtNP1.MaxLength = 2
        Me.txtNP1.Name = "txtNP1"
        Me.txtNP1.Size = New System.Drawing.Size(28, 19)
        Me.txtNP1.TabIndex = 5
        Me.txtNP1.TabStop = False
        Me.txtNP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.SystemColors.Window
        Me.lbl4.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lbl4.Location = New System.Drawing.Point(27, 8)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(30, 26)
        Me.lbl4.TabIndex = 23
        Me.lbl4.Text = "12"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNP4
        '
        Me.txtNP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNP4.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNP4.Location = New System.Drawing.Point(26, 8)
        Me.txtNP4.MaxLength = 2
        Me.txtNP4.Name = "txtNP4"
        Me.txtNP4.Size = New System.Drawing.Size(30, 26)
        Me.txtNP4.TabIndex = 1
        Me.txtNP4.TabStop = False
        Me.txtNP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbNcar
        '
        Me.cmbNcar.BackColor = System.Drawing.SystemColors.Window
        Me.cmbNcar.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmbNcar.FormattingEnabled = True
        Me.cmbNcar.Location = New System.Drawing.Point(131, 128)
        Me.cmbNcar.Name = "cmbNcar"
        Me.cmbNcar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbNcar.Size = New System.Drawing.Size(332, 29)
        Me.cmbNcar.Sorted = True
        Me.cmbNcar.TabIndex = 71
        Me.cmbNcar.TabStop = False
        '
        'cmbNcolor
        '
        Me.cmbNcolor.BackColor = System.Drawing.SystemColors.Window
        Me.cmbNcolor.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmbNcolor.FormattingEnabled = True
        Me.cmbNcolor.Location = New System.Drawing.Point(131, 163)
        Me.cmbNcolor.Name = "cmbNcolor"
        Me.cmbNcolor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbNcolor.Size = New System.Drawing.Size(332, 29)
        Me.cmbNcolor.Sorted = True
        Me.cmbNcolor.TabIndex = 72
        Me.cmbNcolor.TabStop = False
        '
        'txtShBcolor
        '
        Me.txtShBcolor.BackColor = System.Drawing.SystemColors.Window
        Me.txtShBcolor.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtShBcolor.Location = New System.Drawing.Point(82, 205)
        Me.txtShBcolor.Multiline = True
        Me.txtShBcolor.Name = "txtShBcolor"
        Me.txtShBcolor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtShBcolor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtShBcolor.Size = New System.Drawing.Size(343, 136)
        Me.txtShBcolor.TabIndex = 73
        Me.txtShBcolor.TabStop = False
        '
        'txtNam
        '
        Me.txtNam.BackColor = System.Drawing.SystemColors.Window
        Me.txtNam.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNam.Location = New System.Drawing.Point(256, 48)
        Me.txtNam.Name = "txtNam"
        Me.txtNam.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNam.Size = New System.Drawing.Size(207, 28)
        Me.txtNam.TabIndex = 69
        Me.txtNam.TabStop = False
        '
        'lblShasi
        '
        Me.lblShasi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblShasi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShasi.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblShasi.ForeColor = System.Drawing.Color.Blue
        Me.lblShasi.Location = New System.Drawing.Point(51, 16)
        Me.lblShasi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblShasi.Name = "lblShasi"
        Me.lblShasi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblShasi.Size = New System.Drawing.Size(120, 27)
        Me.lblShasi.TabIndex = 70
        Me.lblShasi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNumShasi
        '
        Me.txtNumShasi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNumShasi.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNumShasi.Location = New System.Drawing.Point(50, 14)
        Me.txtNumShasi.Name = "txtNumShasi"
        Me.txtNumShasi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNumShasi.Size = New System.Drawing.Size(120, 33)
        Me.txtNumShasi.TabIndex = 94
        Me.txtNumShasi.TabStop = False
        Me.txtNumShasi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNumShasi.Visible = False
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX13.Image = My.Resources.Resources.edit
        Me.ButtonX13.Location = New System.Drawing.Point(90, 128)
        Me.ButtonX13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.TabIndex = 113
        Me.ButtonX13.Tooltip = "ویرایش"
        Me.ButtonX13.Visible = False
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX5.Image = My.Resources.Resources.Save
        Me.ButtonX5.Location = New System.Drawing.Point(90, 128)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 99
        Me.ButtonX5.Tooltip = "ذخیره"
        Me.ButtonX5.Visible = False
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX6.Image = My.Resources.Resources.Save
        Me.ButtonX6.Location = New System.Drawing.Point(90, 161)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 100
        Me.ButtonX6.Tooltip = "ذخیره"
        Me.ButtonX6.Visible = False
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX7.Image = My.Resources.Resources.Save
        Me.ButtonX7.Location = New System.Drawing.Point(43, 348)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 107
        Me.ButtonX7.Tooltip = "ذخیره"
        Me.ButtonX7.Visible = False
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX8.Image = My.Resources.Resources.edit
        Me.ButtonX8.Location = New System.Drawing.Point(43, 348)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 109
        Me.ButtonX8.Tooltip = "ویرایش"
        Me.ButtonX8.Visible = False
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.Label47)
        Me.GroupPanel2.Controls.Add(Me.Label46)
        Me.GroupPanel2.Controls.Add(Me.LabelX20)
        Me.GroupPanel2.Controls.Add(Me.Label39)
        Me.GroupPanel2.Controls.Add(Me.Label38)
        Me.GroupPanel2.Controls.Add(Me.Label37)
        Me.GroupPanel2.Controls.Add(Me.Label36)
        Me.GroupPanel2.Controls.Add(Me.Label35)
        Me.GroupPanel2.Controls.Add(Me.Label34)
        Me.GroupPanel2.Controls.Add(Me.ButtonX17)
        Me.GroupPanel2.Controls.Add(Me.Boreshha)
        Me.GroupPanel2.Controls.Add(Me.ButtonX14)
        Me.GroupPanel2.Controls.Add(Me.Joshkari)
        Me.GroupPanel2.Controls.Add(Me.ButtonX15)
        Me.GroupPanel2.Controls.Add(Me.ShasiVaSini)
        Me.GroupPanel2.Controls.Add(Me.ButtonX16)
        Me.GroupPanel2.Controls.Add(Me.Estok)
        Me.GroupPanel2.Controls.Add(Me.ListB1)
        Me.GroupPanel2.Controls.Add(Me.Label19)
        Me.GroupPanel2.Controls.Add(Me.LabelX26)
        Me.GroupPanel2.Controls.Add(Me.Label18)
        Me.GroupPanel2.Controls.Add(Me.LabelX25)
        Me.GroupPanel2.Controls.Add(Me.Label17)
        Me.GroupPanel2.Controls.Add(Me.Label15)
        Me.GroupPanel2.Controls.Add(Me.Label16)
        Me.GroupPanel2.Controls.Add(Me.Label13)
        Me.GroupPanel2.Controls.Add(Me.Label12)
        Me.GroupPanel2.Controls.Add(Me.Line1)
        Me.GroupPanel2.Controls.Add(Me.LabelX23)
        Me.GroupPanel2.Controls.Add(Me.Label11)
        Me.GroupPanel2.Controls.Add(Me.LabelX19)
        Me.GroupPanel2.Controls.Add(Me.Label5)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.Label4)
        Me.GroupPanel2.Controls.Add(Me.LabelX12)
        Me.GroupPanel2.Controls.Add(Me.LabelX11)
        Me.GroupPanel2.Controls.Add(Me.LabelX10)
        Me.GroupPanel2.Controls.Add(Me.LabelX9)
        Me.GroupPanel2.Controls.Add(Me.BtnBazneshani)
        Me.GroupPanel2.Controls.Add(Me.panel11)
        Me.GroupPanel2.Controls.Add(Me.panel10)
        Me.GroupPanel2.Controls.Add(Me.panel5)
        Me.GroupPanel2.Controls.Add(Me.panel9)
        Me.GroupPanel2.Controls.Add(Me.panel4)
        Me.GroupPanel2.Controls.Add(Me.panel8)
        Me.GroupPanel2.Controls.Add(Me.panel3)
        Me.GroupPanel2.Controls.Add(Me.panel1)
        Me.GroupPanel2.Controls.Add(Me.panel7)
        Me.GroupPanel2.Controls.Add(Me.Panel6)
        Me.GroupPanel2.Controls.Add(Me.Panel2)
        Me.GroupPanel2.Controls.Add(Me.PictureBox1)
        Me.GroupPanel2.Controls.Add(Me.Label1)
        Me.GroupPanel2.Controls.Add(Me.Label2)
        Me.GroupPanel2.Controls.Add(Me.Label3)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupPanel2.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(481, 459)
        '
        '
        '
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
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 61
        Me.GroupPanel2.Text = "تصویر"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.DarkRed
        Me.Label47.Location = New System.Drawing.Point(289, 383)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(29, 22)
        Me.Label47.TabIndex = 141
        Me.Label47.Text = "√"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.DarkRed
        Me.Label46.Location = New System.Drawing.Point(289, 354)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 26)
        Me.Label46.TabIndex = 140
        Me.Label46.Text = "ض"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX20
        '
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX20.Location = New System.Drawing.Point(322, 383)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(79, 21)
        Me.LabelX20.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX20.TabIndex = 139
        Me.LabelX20.Text = "علامت سالم"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Segoe UI SymbolS", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkRed
        Me.Label39.Location = New System.Drawing.Point(473, 196)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(153, 108)
        Me.Label39.TabIndex = 137
        Me.Label39.Tag = ""
        Me.Label39.Text = "↾"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label39.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Segoe UI SymbolS", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkRed
        Me.Label38.Location = New System.Drawing.Point(488, 211)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(153, 108)
        Me.Label38.TabIndex = 136
        Me.Label38.Tag = ""
        Me.Label38.Text = "↿"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label38.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Segoe UI SymbolS", 70.0!)
        Me.Label37.ForeColor = System.Drawing.Color.DarkRed
        Me.Label37.Location = New System.Drawing.Point(502, 223)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(180, 127)
        Me.Label37.TabIndex = 135
        Me.Label37.Tag = ""
        Me.Label37.Text = "↽"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label37.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Segoe UI SymbolS", 70.0!)
        Me.Label36.ForeColor = System.Drawing.Color.DarkRed
        Me.Label36.Location = New System.Drawing.Point(517, 235)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(180, 127)
        Me.Label36.TabIndex = 134
        Me.Label36.Tag = ""
        Me.Label36.Text = "↼"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Segoe UI SymbolS", 70.0!)
        Me.Label35.ForeColor = System.Drawing.Color.DarkRed
        Me.Label35.Location = New System.Drawing.Point(536, 249)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(180, 127)
        Me.Label35.TabIndex = 133
        Me.Label35.Tag = ""
        Me.Label35.Text = "↴"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Segoe UI SymbolS", 70.0!)
        Me.Label34.ForeColor = System.Drawing.Color.DarkRed
        Me.Label34.Location = New System.Drawing.Point(551, 267)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(180, 127)
        Me.Label34.TabIndex = 132
        Me.Label34.Tag = ""
        Me.Label34.Text = "↵"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.Visible = False
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX17.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX17.Location = New System.Drawing.Point(289, 48)
        Me.ButtonX17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(113, 27)
        Me.ButtonX17.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX17.TabIndex = 130
        Me.ButtonX17.Text = "علائم برش اتاق"
        Me.ButtonX17.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'Boreshha
        '
        Me.Boreshha.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Boreshha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Boreshha.Controls.Add(Me.Label45)
        Me.Boreshha.Controls.Add(Me.LabelX31)
        Me.Boreshha.Controls.Add(Me.Label44)
        Me.Boreshha.Controls.Add(Me.LabelX30)
        Me.Boreshha.Controls.Add(Me.Label43)
        Me.Boreshha.Controls.Add(Me.LabelX24)
        Me.Boreshha.Controls.Add(Me.Label42)
        Me.Boreshha.Controls.Add(Me.LabelX22)
        Me.Boreshha.Controls.Add(Me.Label41)
        Me.Boreshha.Controls.Add(Me.LabelX14)
        Me.Boreshha.Controls.Add(Me.Label40)
        Me.Boreshha.Controls.Add(Me.LabelX13)
        Me.Boreshha.Controls.Add(Me.LabelX32)
        Me.Boreshha.Controls.Add(Me.LabelX33)
        Me.Boreshha.Controls.Add(Me.Label6)
        Me.Boreshha.Controls.Add(Me.Label9)
        Me.Boreshha.Cursor = System.Windows.Forms.Cursors.Default
        Me.Boreshha.Location = New System.Drawing.Point(841, 79)
        Me.Boreshha.Name = "Boreshha"
        Me.Boreshha.Padding = New System.Windows.Forms.Padding(1)
        Me.Boreshha.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Boreshha.Size = New System.Drawing.Size(114, 232)
        Me.Boreshha.TabIndex = 129
        Me.Boreshha.TabStop = False
        Me.Boreshha.Visible = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.DarkRed
        Me.Label45.Location = New System.Drawing.Point(8, 202)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 22)
        Me.Label45.TabIndex = 110
        Me.Label45.Text = "⇤"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX31
        '
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX31.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX31.Location = New System.Drawing.Point(38, 202)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(68, 23)
        Me.LabelX31.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX31.TabIndex = 111
        Me.LabelX31.Text = "برش 1/5"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DarkRed
        Me.Label44.Location = New System.Drawing.Point(8, 175)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 22)
        Me.Label44.TabIndex = 108
        Me.Label44.Text = "⇥"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX30.Location = New System.Drawing.Point(38, 175)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(68, 23)
        Me.LabelX30.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX30.TabIndex = 109
        Me.LabelX30.Text = "برش 1/5"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DarkRed
        Me.Label43.Location = New System.Drawing.Point(8, 149)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 22)
        Me.Label43.TabIndex = 106
        Me.Label43.Text = "⇣"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX24
        '
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX24.Location = New System.Drawing.Point(38, 149)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(68, 23)
        Me.LabelX24.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX24.TabIndex = 107
        Me.LabelX24.Text = "برش 1/4"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkRed
        Me.Label42.Location = New System.Drawing.Point(7, 123)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 22)
        Me.Label42.TabIndex = 104
        Me.Label42.Text = "⇢"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX22.Location = New System.Drawing.Point(37, 123)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(68, 23)
        Me.LabelX22.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX22.TabIndex = 105
        Me.LabelX22.Text = "برش 1/4"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DarkRed
        Me.Label41.Location = New System.Drawing.Point(7, 97)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 22)
        Me.Label41.TabIndex = 102
        Me.Label41.Text = "⇠"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX14.Location = New System.Drawing.Point(37, 97)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(68, 23)
        Me.LabelX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX14.TabIndex = 103
        Me.LabelX14.Text = "برش 1/4"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkRed
        Me.Label40.Location = New System.Drawing.Point(7, 70)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 22)
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "⇡"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX13.Location = New System.Drawing.Point(37, 70)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(68, 23)
        Me.LabelX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX13.TabIndex = 101
        Me.LabelX13.Text = "برش 1/4"
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX32.Location = New System.Drawing.Point(37, 44)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(68, 23)
        Me.LabelX32.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX32.TabIndex = 97
        Me.LabelX32.Text = "نیم اتاق عقب"
        '
        'LabelX33
        '
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        Me.LabelX33.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX33.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX33.Location = New System.Drawing.Point(37, 19)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(68, 23)
        Me.LabelX33.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX33.TabIndex = 99
        Me.LabelX33.Text = "نیم اتاق جلو"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!)
        Me.Label6.ForeColor = System.Drawing.Color.DarkRed
        Me.Label6.Location = New System.Drawing.Point(7, 20)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 22)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "⇟"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!)
        Me.Label9.ForeColor = System.Drawing.Color.DarkRed
        Me.Label9.Location = New System.Drawing.Point(7, 45)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 22)
        Me.Label9.TabIndex = 96
        Me.Label9.Text = "⇞"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX14.Location = New System.Drawing.Point(289, 81)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(113, 27)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX14.TabIndex = 123
        Me.ButtonX14.Text = "علائم جوشکاری"
        Me.ButtonX14.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'Joshkari
        '
        Me.Joshkari.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Joshkari.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Joshkari.Controls.Add(Me.Label14)
        Me.Joshkari.Controls.Add(Me.Label25)
        Me.Joshkari.Controls.Add(Me.Label10)
        Me.Joshkari.Controls.Add(Me.Label24)
        Me.Joshkari.Controls.Add(Me.Label20)
        Me.Joshkari.Controls.Add(Me.Label23)
        Me.Joshkari.Controls.Add(Me.Label21)
        Me.Joshkari.Controls.Add(Me.Label22)
        Me.Joshkari.Cursor = System.Windows.Forms.Cursors.Default
        Me.Joshkari.Location = New System.Drawing.Point(824, 117)
        Me.Joshkari.Name = "Joshkari"
        Me.Joshkari.Padding = New System.Windows.Forms.Padding(1)
        Me.Joshkari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Joshkari.Size = New System.Drawing.Size(39, 198)
        Me.Joshkari.TabIndex = 122
        Me.Joshkari.TabStop = False
        Me.Joshkari.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.DarkRed
        Me.Label14.Location = New System.Drawing.Point(5, 18)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 22)
        Me.Label14.TabIndex = 107
        Me.Label14.Text = "↡"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkRed
        Me.Label25.Location = New System.Drawing.Point(5, 171)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 22)
        Me.Label25.TabIndex = 121
        Me.Label25.Text = "↦"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkRed
        Me.Label10.Location = New System.Drawing.Point(5, 40)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 22)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "↟"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkRed
        Me.Label24.Location = New System.Drawing.Point(5, 150)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 22)
        Me.Label24.TabIndex = 120
        Me.Label24.Text = "↥ "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DarkRed
        Me.Label20.Location = New System.Drawing.Point(5, 62)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 22)
        Me.Label20.TabIndex = 116
        Me.Label20.Text = "↠"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkRed
        Me.Label23.Location = New System.Drawing.Point(5, 128)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 22)
        Me.Label23.TabIndex = 119
        Me.Label23.Text = "↤"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkRed
        Me.Label21.Location = New System.Drawing.Point(5, 84)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 22)
        Me.Label21.TabIndex = 117
        Me.Label21.Text = "↢"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkRed
        Me.Label22.Location = New System.Drawing.Point(5, 106)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 22)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "↣"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX15.Location = New System.Drawing.Point(289, 114)
        Me.ButtonX15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(113, 27)
        Me.ButtonX15.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX15.TabIndex = 124
        Me.ButtonX15.Text = "علائم شاسی و سینی"
        Me.ButtonX15.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'ShasiVaSini
        '
        Me.ShasiVaSini.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ShasiVaSini.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ShasiVaSini.Controls.Add(Me.Label31)
        Me.ShasiVaSini.Controls.Add(Me.Label30)
        Me.ShasiVaSini.Controls.Add(Me.Label29)
        Me.ShasiVaSini.Controls.Add(Me.Label28)
        Me.ShasiVaSini.Controls.Add(Me.Label27)
        Me.ShasiVaSini.Controls.Add(Me.Label26)
        Me.ShasiVaSini.Controls.Add(Me.Label7)
        Me.ShasiVaSini.Controls.Add(Me.Label8)
        Me.ShasiVaSini.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShasiVaSini.Location = New System.Drawing.Point(785, 150)
        Me.ShasiVaSini.Name = "ShasiVaSini"
        Me.ShasiVaSini.Padding = New System.Windows.Forms.Padding(1)
        Me.ShasiVaSini.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShasiVaSini.Size = New System.Drawing.Size(39, 198)
        Me.ShasiVaSini.TabIndex = 123
        Me.ShasiVaSini.TabStop = False
        Me.ShasiVaSini.Visible = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkRed
        Me.Label31.Location = New System.Drawing.Point(5, 169)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 22)
        Me.Label31.TabIndex = 78
        Me.Label31.Text = "↘"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkRed
        Me.Label30.Location = New System.Drawing.Point(5, 147)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 22)
        Me.Label30.TabIndex = 77
        Me.Label30.Text = "↙"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkRed
        Me.Label29.Location = New System.Drawing.Point(5, 128)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 22)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "↗"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkRed
        Me.Label28.Location = New System.Drawing.Point(5, 107)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 22)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "↖"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkRed
        Me.Label27.Location = New System.Drawing.Point(5, 85)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 22)
        Me.Label27.TabIndex = 74
        Me.Label27.Text = "←"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkRed
        Me.Label26.Location = New System.Drawing.Point(5, 63)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 22)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "→"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkRed
        Me.Label7.Location = New System.Drawing.Point(5, 19)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 22)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "↓"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(5, 41)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 22)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "↑"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX16.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX16.Location = New System.Drawing.Point(289, 148)
        Me.ButtonX16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(113, 27)
        Me.ButtonX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX16.TabIndex = 125
        Me.ButtonX16.Text = "علائم  استوک"
        Me.ButtonX16.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'Estok
        '
        Me.Estok.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Estok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Estok.Controls.Add(Me.Label33)
        Me.Estok.Controls.Add(Me.Label32)
        Me.Estok.Cursor = System.Windows.Forms.Cursors.Default
        Me.Estok.Location = New System.Drawing.Point(732, 184)
        Me.Estok.Name = "Estok"
        Me.Estok.Padding = New System.Windows.Forms.Padding(1)
        Me.Estok.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Estok.Size = New System.Drawing.Size(73, 167)
        Me.Estok.TabIndex = 123
        Me.Estok.TabStop = False
        Me.Estok.Visible = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Segoe UI SymbolS", 36.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.DarkRed
        Me.Label33.Location = New System.Drawing.Point(5, 87)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 73)
        Me.Label33.TabIndex = 127
        Me.Label33.Text = "↧"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Segoe UI SymbolS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkRed
        Me.Label32.Location = New System.Drawing.Point(5, 18)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 70)
        Me.Label32.TabIndex = 125
        Me.Label32.Text = "↚"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListB1
        '
        Me.ListB1.AutoScroll = True
        Me.ListB1.BackgroundStyle.Class = "ListBoxAdv"
        Me.ListB1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ListB1.ContainerControlProcessDialogKey = True
        Me.ListB1.DragDropSupport = True
        Me.ListB1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListB1.Location = New System.Drawing.Point(407, 48)
        Me.ListB1.Name = "ListB1"
        Me.ListB1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListB1.Size = New System.Drawing.Size(63, 371)
        Me.ListB1.TabIndex = 64
        Me.ListB1.Text = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("B Zar", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkRed
        Me.Label19.Location = New System.Drawing.Point(493, 199)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 44)
        Me.Label19.TabIndex = 115
        Me.Label19.Text = "∎"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Visible = False
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX26.Location = New System.Drawing.Point(322, 355)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(79, 21)
        Me.LabelX26.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX26.TabIndex = 114
        Me.LabelX26.Text = "علامت ضربه"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkRed
        Me.Label18.Image = My.Resources.Resources.eraser_icon
        Me.Label18.Location = New System.Drawing.Point(425, 20)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 27)
        Me.Label18.TabIndex = 113
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX25.Location = New System.Drawing.Point(322, 179)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(79, 21)
        Me.LabelX25.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX25.TabIndex = 112
        Me.LabelX25.Text = "علامت تعویض"
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkRed
        Me.Label17.Location = New System.Drawing.Point(289, 180)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 22)
        Me.Label17.TabIndex = 111
        Me.Label17.Text = "ت"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Segoe UI SymbolS", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkRed
        Me.Label15.Location = New System.Drawing.Point(583, 135)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 55)
        Me.Label15.TabIndex = 110
        Me.Label15.Tag = ""
        Me.Label15.Text = "↷"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Segoe UI SymbolS", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkRed
        Me.Label16.Location = New System.Drawing.Point(493, 135)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 55)
        Me.Label16.TabIndex = 109
        Me.Label16.Text = "↶"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkRed
        Me.Label13.Location = New System.Drawing.Point(496, 102)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(292, 28)
        Me.Label13.TabIndex = 106
        Me.Label13.Text = "↑ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ ˍ↑"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkRed
        Me.Label12.Location = New System.Drawing.Point(496, 72)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(262, 28)
        Me.Label12.TabIndex = 105
        Me.Label12.Text = "↓ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ ˉ↓"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Visible = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.Location = New System.Drawing.Point(517, 64)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(112, 8)
        Me.Line1.TabIndex = 104
        Me.Line1.Text = "Line1"
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX23.Location = New System.Drawing.Point(322, 204)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(79, 21)
        Me.LabelX23.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX23.TabIndex = 103
        Me.LabelX23.Text = "علامت گریسی"
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Segoe UI SymbolS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkRed
        Me.Label11.Location = New System.Drawing.Point(289, 205)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 22)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "↞"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Font = New System.Drawing.Font("B Zar", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX19.Location = New System.Drawing.Point(323, 229)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(79, 20)
        Me.LabelX19.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX19.TabIndex = 95
        Me.LabelX19.Text = "خوابیدگی به راست"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkRed
        Me.Label5.Location = New System.Drawing.Point(289, 230)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 22)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "↷"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX6.Location = New System.Drawing.Point(323, 304)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelX6.Size = New System.Drawing.Size(79, 23)
        Me.LabelX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX6.TabIndex = 93
        Me.LabelX6.Text = "رنگ(چهارضلعی)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.DarkRed
        Me.Label4.Image = My.Resources.Resources.paint_bucket24
        Me.Label4.Location = New System.Drawing.Point(289, 305)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 22)
        Me.Label4.TabIndex = 92
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX12.Location = New System.Drawing.Point(323, 328)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(79, 23)
        Me.LabelX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX12.TabIndex = 89
        Me.LabelX12.Text = "علامت آبرنگ"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("B Zar", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX11.Location = New System.Drawing.Point(323, 254)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(79, 20)
        Me.LabelX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX11.TabIndex = 88
        Me.LabelX11.Text = "خوابیدگی به چپ"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX10.Location = New System.Drawing.Point(323, 279)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelX10.Size = New System.Drawing.Size(79, 23)
        Me.LabelX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LabelX10.TabIndex = 87
        Me.LabelX10.Text = "رنگ(چندضلعی)"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelX9.Location = New System.Drawing.Point(543, 46)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(83, 23)
        Me.LabelX9.TabIndex = 86
        Me.LabelX9.Text = "رنگ انتخاب شده"
        '
        'BtnBazneshani
        '
        Me.BtnBazneshani.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnBazneshani.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BtnBazneshani.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnBazneshani.Location = New System.Drawing.Point(289, 7)
        Me.BtnBazneshani.Name = "BtnBazneshani"
        Me.BtnBazneshani.Size = New System.Drawing.Size(181, 28)
        Me.BtnBazneshani.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnBazneshani.TabIndex = 85
        Me.BtnBazneshani.Text = "بازنشانی عکس"
        '
        'panel11
        '
        Me.panel11.BackColor = System.Drawing.Color.Maroon
        Me.panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel11.ForeColor = System.Drawing.Color.Black
        Me.panel11.Location = New System.Drawing.Point(522, 50)
        Me.panel11.Name = "panel11"
        Me.panel11.Size = New System.Drawing.Size(15, 15)
        Me.panel11.TabIndex = 83
        '
        'panel10
        '
        Me.panel10.BackColor = System.Drawing.Color.Green
        Me.panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel10.Location = New System.Drawing.Point(590, 30)
        Me.panel10.Name = "panel10"
        Me.panel10.Size = New System.Drawing.Size(15, 15)
        Me.panel10.TabIndex = 82
        '
        'panel5
        '
        Me.panel5.BackColor = System.Drawing.Color.Olive
        Me.panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel5.Location = New System.Drawing.Point(590, 13)
        Me.panel5.Name = "panel5"
        Me.panel5.Size = New System.Drawing.Size(15, 15)
        Me.panel5.TabIndex = 80
        '
        'panel9
        '
        Me.panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel9.Location = New System.Drawing.Point(573, 30)
        Me.panel9.Name = "panel9"
        Me.panel9.Size = New System.Drawing.Size(15, 15)
        Me.panel9.TabIndex = 81
        '
        'panel4
        '
        Me.panel4.BackColor = System.Drawing.Color.Fuchsia
        Me.panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel4.Location = New System.Drawing.Point(573, 13)
        Me.panel4.Name = "panel4"
        Me.panel4.Size = New System.Drawing.Size(15, 15)
        Me.panel4.TabIndex = 78
        '
        'panel8
        '
        Me.panel8.BackColor = System.Drawing.Color.Blue
        Me.panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel8.Location = New System.Drawing.Point(556, 30)
        Me.panel8.Name = "panel8"
        Me.panel8.Size = New System.Drawing.Size(15, 15)
        Me.panel8.TabIndex = 79
        '
        'panel3
        '
        Me.panel3.BackColor = System.Drawing.Color.Cyan
        Me.panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel3.Location = New System.Drawing.Point(556, 13)
        Me.panel3.Name = "panel3"
        Me.panel3.Size = New System.Drawing.Size(15, 15)
        Me.panel3.TabIndex = 77
        '
        'panel1
        '
        Me.panel1.BackColor = System.Drawing.Color.Black
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel1.Location = New System.Drawing.Point(522, 13)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(15, 15)
        Me.panel1.TabIndex = 75
        '
        'panel7
        '
        Me.panel7.BackColor = System.Drawing.Color.Lime
        Me.panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panel7.Location = New System.Drawing.Point(539, 30)
        Me.panel7.Name = "panel7"
        Me.panel7.Size = New System.Drawing.Size(15, 15)
        Me.panel7.TabIndex = 74
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Red
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel6.Location = New System.Drawing.Point(522, 30)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(15, 15)
        Me.Panel6.TabIndex = 73
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Maroon
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Location = New System.Drawing.Point(539, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(15, 15)
        Me.Panel2.TabIndex = 76
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(7, 13)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(275, 402)
        Me.PictureBox1.TabIndex = 67
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("B Zar", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(289, 329)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 22)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "x"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Segoe UI SymbolS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(289, 255)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 22)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "↶"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Image = My.Resources.Resources.Paint
        Me.Label3.Location = New System.Drawing.Point(289, 280)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 22)
        Me.Label3.TabIndex = 68
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(1075, 282)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(131, 63)
        Me.PictureBox2.TabIndex = 84
        Me.PictureBox2.TabStop = False
        '
        'CheckBoxX1
        '
        '
        '
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Checked = True
        Me.CheckBoxX1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1.CheckValue = "Y"
        Me.CheckBoxX1.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBoxX1.Location = New System.Drawing.Point(14, 568)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxX1.Size = New System.Drawing.Size(96, 23)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 62
        Me.CheckBoxX1.TabStop = False
        Me.CheckBoxX1.Text = "ثبت مورد جدید"
        '
        'SabtEV
        '
        Me.SabtEV.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SabtEV.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.SabtEV.Enabled = False
        Me.SabtEV.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SabtEV.Location = New System.Drawing.Point(14, 477)
        Me.SabtEV.Name = "SabtEV"
        Me.SabtEV.Size = New System.Drawing.Size(96, 40)
        Me.SabtEV.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SabtEV.TabIndex = 63
        Me.SabtEV.Text = "ثبت و چاپ"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 10
        '
        'SabtEs
        '
        Me.SabtEs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SabtEs.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.SabtEs.Enabled = False
        Me.SabtEs.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SabtEs.Location = New System.Drawing.Point(14, 523)
        Me.SabtEs.Name = "SabtEs"
        Me.SabtEs.Size = New System.Drawing.Size(96, 40)
        Me.SabtEs.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SabtEs.TabIndex = 64
        Me.SabtEs.Text = "ثبت"
        '
        'SabtEs1
        '
        Me.SabtEs1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SabtEs1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.SabtEs1.Enabled = False
        Me.SabtEs1.Font = New System.Drawing.Font("B Zar", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SabtEs1.Location = New System.Drawing.Point(14, 523)
        Me.SabtEs1.Name = "SabtEs1"
        Me.SabtEs1.Size = New System.Drawing.Size(96, 40)
        Me.SabtEs1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SabtEs1.TabIndex = 65
        Me.SabtEs1.Text = "ثبت"
        '
        'frmSabtE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 601)
        Me.Controls.Add(Me.SabtEs)
        Me.Controls.Add(Me.CheckBoxX1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnEnseraf)
        Me.Controls.Add(Me.SabtE)
        Me.Controls.Add(Me.SabtEV)
        Me.Controls.Add(Me.SabtEs1)
        Me.Controls.Add(Me.PictureBox2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSabtE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  ثبت اطلاعات"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.Boreshha.ResumeLayout(False)
        Me.Joshkari.ResumeLayout(False)
        Me.ShasiVaSini.ResumeLayout(False)
        Me.Estok.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Public WithEvents txtShBcolor As System.Windows.Forms.TextBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents SabtE As DevComponents.DotNetBar.ButtonX
    Public WithEvents btnEnseraf As DevComponents.DotNetBar.ButtonX
    Public WithEvents DataGridView1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Public WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Public WithEvents lblSaat As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Public WithEvents lblL As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtMablagh As System.Windows.Forms.TextBox
    Public WithEvents lblShasi As System.Windows.Forms.Label
    Public WithEvents Panel12 As System.Windows.Forms.Panel
    Public WithEvents lbl2 As System.Windows.Forms.Label
    Public WithEvents lbl3 As System.Windows.Forms.Label
    Public WithEvents txtNP2 As System.Windows.Forms.TextBox
    Public WithEvents txtNP3 As System.Windows.Forms.TextBox
    Public WithEvents lbl4 As System.Windows.Forms.Label
    Public WithEvents txtNP4 As System.Windows.Forms.TextBox
    Public WithEvents lbl1 As System.Windows.Forms.Label
    Public WithEvents txtNP1 As System.Windows.Forms.TextBox
    Public WithEvents cmbNcar As System.Windows.Forms.ComboBox
    Public WithEvents cmbNcolor As System.Windows.Forms.ComboBox
    Public WithEvents txtNam As System.Windows.Forms.TextBox
    Public WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Public WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Public WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Public WithEvents BtnBazneshani As DevComponents.DotNetBar.ButtonX
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents panel11 As System.Windows.Forms.Panel
    Public WithEvents panel10 As System.Windows.Forms.Panel
    Public WithEvents panel5 As System.Windows.Forms.Panel
    Public WithEvents panel9 As System.Windows.Forms.Panel
    Public WithEvents panel4 As System.Windows.Forms.Panel
    Public WithEvents panel8 As System.Windows.Forms.Panel
    Public WithEvents panel3 As System.Windows.Forms.Panel
    Public WithEvents panel1 As System.Windows.Forms.Panel
    Public WithEvents panel7 As System.Windows.Forms.Panel
    Public WithEvents Panel6 As System.Windows.Forms.Panel
    Public WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Public WithEvents txtDate As HM_FarsiCalendar.HM_FarsiCalendar
    Public WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtTell As System.Windows.Forms.TextBox
    Public WithEvents SabtEV As DevComponents.DotNetBar.ButtonX
    Public WithEvents txtNumShasi As System.Windows.Forms.TextBox
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblSerial As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Public WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Public WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ListB1 As DevComponents.DotNetBar.ListBoxAdv
    Public WithEvents SabtEs As DevComponents.DotNetBar.ButtonX
    Public WithEvents SabtEs1 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tarikh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamFamil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ncolor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ncar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MablaghD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pelak As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numShasi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shBcolor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shBshasi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tovzihat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents imgE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tell As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Panel13 As System.Windows.Forms.Panel
    Public WithEvents lblP As System.Windows.Forms.Label
    Public WithEvents TxtP As System.Windows.Forms.TextBox
    Public WithEvents txtMablaghK As System.Windows.Forms.TextBox
    Public WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Public WithEvents txtMablaghN As System.Windows.Forms.TextBox
    Public WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Public WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Public WithEvents txtTovzihat As System.Windows.Forms.ComboBox
    Public WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Joshkari As System.Windows.Forms.GroupBox
    Public WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ShasiVaSini As System.Windows.Forms.GroupBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Estok As System.Windows.Forms.GroupBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Public WithEvents ButtonX17 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Boreshha As System.Windows.Forms.GroupBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Public WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents LabelX20 As DevComponents.DotNetBar.LabelX

End Class
