Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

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
End Class
