' Sets up the settings form on load, adds new colour and vehicle names to a Jet database, and
' fills grouped text boxes with two fixed sets of numbers. Load and both add buttons share one
' pattern: build a new AutoCompleteStringCollection, pass it to addItemsColor or addItemsKhodro,
' then assign it as the text box's custom suggestion source. Each add click opens its own OleDb
' connection, inserts the box's text, closes the connection in Finally, then resets the box and
' rebuilds its suggestions. TanzimatA4 and TanzimatA5 write the same boxes, so calling one
' overwrites what the other wrote.
#Region "Imports"
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Linq
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.IO.StringReader
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing.Bitmap
Imports System.Drawing.Color
Imports System.Drawing.Graphics
Imports DevComponents
Imports Karshenasi.functions
#End Region

Partial Public Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    Public WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Public WithEvents txtMatnN As System.Windows.Forms.TextBox
    Public WithEvents ButtonX17 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Of t51 to t60, the presets below write t51 to t54 and t56 to t59, while t55 and t60 keep
    ''' whatever text they already hold.
    ''' </summary>
    Public WithEvents t60 As System.Windows.Forms.TextBox
    Public WithEvents t59 As System.Windows.Forms.TextBox
    Public WithEvents t58 As System.Windows.Forms.TextBox
    Public WithEvents t57 As System.Windows.Forms.TextBox
    Public WithEvents t56 As System.Windows.Forms.TextBox
    Public WithEvents t55 As System.Windows.Forms.TextBox
    Public WithEvents t54 As System.Windows.Forms.TextBox
    Public WithEvents t53 As System.Windows.Forms.TextBox
    Public WithEvents t52 As System.Windows.Forms.TextBox
    Public WithEvents t51 As System.Windows.Forms.TextBox

    Private Sub frmTanzimat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Moves the form 20 pixels down from its given position and leaves X unchanged.
        Me.Location = New Point(Me.Location.X, Me.Location.Y + 20)
        SuperTabControl1.SelectedTab = SuperTabItem1
        txtColor.AutoCompleteMode = AutoCompleteMode.Suggest
        txtColor.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim ColorCollection As New AutoCompleteStringCollection()
        addItemsColor(ColorCollection)
        txtColor.AutoCompleteCustomSource = ColorCollection
        txtKhodro.AutoCompleteMode = AutoCompleteMode.Suggest
        txtKhodro.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim KhodroCollection As New AutoCompleteStringCollection()
        addItemsKhodro(KhodroCollection)
        txtKhodro.AutoCompleteCustomSource = KhodroCollection
        fontA()
        SheklZaheri()
    End Sub
   
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim con As New OleDb.OleDbConnection
        ' The data source is StartupPath joined to Variabalss.Bank by plain concatenation, so any
        ' path separator has to be part of Variabalss.Bank.
        con.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" + System.Windows.Forms.Application.StartupPath + Variabalss.Bank
        ' Open sits outside the Try, so if it throws there is nothing to close and the handler
        ' stops before the insert.
        con.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = con
        cmd.CommandText = "insert into NovColor (Collor) values( @Collor)"
        ' The text goes in as a parameter rather than being spliced into the SQL, so quotes are
        ' stored literally, and an empty box is inserted too, since nothing checks it first.
        cmd.Parameters.AddWithValue("@Collor", txtColor.Text)
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        txtColor.Text = ""
        txtColor.Focus()
        txtColor.AutoCompleteMode = AutoCompleteMode.Suggest
        txtColor.AutoCompleteSource = AutoCompleteSource.CustomSource
        ' A fresh collection replaces the old source instead of being appended to, so suggestions
        ' hold only what addItemsColor puts in it now.
        Dim ColorCollection As New AutoCompleteStringCollection()
        addItemsColor(ColorCollection)
        txtColor.AutoCompleteCustomSource = ColorCollection
    End Sub
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Dim con As New OleDb.OleDbConnection
        con.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" + System.Windows.Forms.Application.StartupPath + Variabalss.Bank
        con.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = con
        ' Same flow as ButtonX2_Click, but writes txtKhodro into the nCaar column of NovCar.
        cmd.CommandText = "insert into NovCar (nCaar) values( @nCaar)"
        cmd.Parameters.AddWithValue("@nCaar", txtKhodro.Text)
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        txtKhodro.Text = ""
        txtKhodro.Focus()
        txtKhodro.AutoCompleteMode = AutoCompleteMode.Suggest
        txtKhodro.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim KhodroCollection As New AutoCompleteStringCollection()
        addItemsKhodro(KhodroCollection)
        txtKhodro.AutoCompleteCustomSource = KhodroCollection
    End Sub
 
    ''' <summary>
    ''' Fills twelve groups of four boxes (t1 to t4, t6 to t9 and so on) with preset strings, never
    ''' touching every fifth box such as t5, t45 or t50; the values are text using a dot as the
    ''' decimal mark.
    ''' </summary>
    Private Sub TanzimatA4()
        t1.Text = "4.4"
        t2.Text = "25"
        t3.Text = "4.8"
        t4.Text = "0.6"

        t6.Text = "5.6"
        t7.Text = "25.6"
        t8.Text = "4"
        t9.Text = "0.6"

        t11.Text = "5.6"
        t12.Text = "13.6"
        t13.Text = "2.2"
        t14.Text = "0.6"

        t16.Text = "5.6"
        t17.Text = "11.4"
        t18.Text = "2.2"
        t19.Text = "0.6"

        t21.Text = "5.6"
        t22.Text = "16.1"
        t23.Text = "5"
        t24.Text = "0.6"

        t26.Text = "4.4"
        t27.Text = "18.8"
        t28.Text = "5"
        t29.Text = "0.6"

        ' In this group and in t46 to t49 the fourth value is 9.8, not the 0.6 used by the other
        ' groups.
        t31.Text = "7"
        t32.Text = "11.8"
        t33.Text = "19.5"
        t34.Text = "9.8"

        t36.Text = "16.85"
        t37.Text = "13.8"
        t38.Text = "17.45"
        t39.Text = "0.6"

        t41.Text = "16.85"
        t42.Text = "11.4"
        t43.Text = "2"
        t44.Text = "0.6"

        t51.Text = "20"
        t52.Text = "25"
        t53.Text = "3.5"
        t54.Text = "0.6"

        ' t56 sits 0.7 above t51 (20 to 20.7), and TanzimatA5 keeps the same gap (14 to 14.7).
        t56.Text = "20.7"
        t57.Text = "25"
        t58.Text = "3.5"
        t59.Text = "0.6"

        t46.Text = "5.74"
        t47.Text = "2"
        t48.Text = "8.19"
        t49.Text = "9.8"

    End Sub
    ''' <summary>
    ''' Writes the same 48 boxes as TanzimatA4, and no entry is larger than there: t2 becomes 20.6
    ''' instead of 25, t52 17 instead of 25, while t48 (8.19) and every 0.6 entry stay the same.
    ''' </summary>
    Private Sub TanzimatA5()

        t1.Text = "1.6"
        t2.Text = "20.6"
        t3.Text = "2.2"
        t4.Text = "0.6"

        t6.Text = "3"
        t7.Text = "20.8"
        t8.Text = "2"
        t9.Text = "0.6"

        t11.Text = "3"
        t12.Text = "12.4"
        t13.Text = "2.2"
        t14.Text = "0.6"

        t16.Text = "3"
        t17.Text = "10.2"
        t18.Text = "2.2"
        t19.Text = "0.6"

        t21.Text = "3"
        t22.Text = "16"
        t23.Text = "2.2"
        t24.Text = "0.6"

        t26.Text = "1.6"
        t27.Text = "14.2"
        t28.Text = "4"
        t29.Text = "0.6"

        t31.Text = "4"
        t32.Text = "10"
        t33.Text = "13"
        t34.Text = "8.4"

        t36.Text = "12.4"
        t37.Text = "12.1"
        t38.Text = "10.9"
        t39.Text = "0.6"

        t41.Text = "12.4"
        t42.Text = "10"
        t43.Text = "2"
        t44.Text = "0.6"

        t51.Text = "14"
        t52.Text = "17"
        t53.Text = "3.5"
        t54.Text = "0.6"

        t56.Text = "14.7"
        t57.Text = "17"
        t58.Text = "3.5"
        t59.Text = "0.6"

        t46.Text = "3"
        t47.Text = "1.2"
        t48.Text = "8.19"
        t49.Text = "9.8"

    End Sub

End Class
