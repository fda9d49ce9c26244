' Handles the events of a vehicle entry form. It reformats amounts and the txtNP boxes, keeps the
' lists of car models (NovCar), colours (NovColor) and remarks (Tovzihatt) in an Access database,
' switches side panels, and picks the bitmap that drawing goes onto. The three list combo boxes
' follow one pattern: picking an item stores its text in CarN, ColorN or Tovzihh and shows the
' rename and delete buttons. Each add, rename or delete opens a Jet OLE DB connection to
' Application.StartupPath & Bank, runs one command, clears the box, and rebuilds its suggestions
' and item list from the database. Timer2 polls the required fields to enable the SabtE buttons.
' Closing the form while Variabalss.virayesh is True releases the picture and fs and shows
' frmSearch again.
Option Explicit On
Option Strict Off
Imports System.Data.OleDb
Partial Public Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' The label hides itself and hands focus to TxtP only while all four txtNP boxes are empty.
    ''' Once any of them holds text, a click does nothing.
    ''' </summary>
    Private Sub lblP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblP.Click
        If txtNP1.Text = "" And txtNP2.Text = "" And txtNP3.Text = "" And txtNP4.Text = "" Then
            ' sender is typed Object, so with Option Strict Off the Visible property is resolved
            ' at run time.
            sender.visible = False
            TxtP.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only when Variabalss.virayesh is True does closing clear PictureBox1's image, close fs, and
    ''' show frmSearch again as an MDI child of Main. Otherwise nothing else happens on close.
    ''' </summary>
    Private Sub frmSabtE_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If Variabalss.virayesh = False Then
            Exit Sub
        Else
            PictureBox1.Image = Nothing
            fs.Close()

            frmSearch.MdiParent = Main
            frmSearch.Show()
        End If
    End Sub


    Private Sub txtShBcolor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShBcolor.TextChanged
    End Sub

    ''' <summary>
    ''' lblShasi copies the chassis text on every change. Timer2 checks lblShasi as well as
    ''' txtNumShasi, so clearing this box also disables the SabtE buttons.
    ''' </summary>
    Private Sub txtNumShasi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumShasi.TextChanged
        lblShasi.Text = txtNumShasi.Text
    End Sub


#Region "TextBox Price Currency"
    ''' <summary>
    ''' Regroups the amount on every change. Commas are stripped, Val reads the leading number, and
    ''' Format "#,0" rounds to a whole number with thousands separators. For example, "1234567"
    ''' becomes "1,234,567", "12.7" becomes "13", and "abc" or "12a3" becomes "0" or "12". Setting
    ''' Text here raises TextChanged again, but that second pass produces the same text.
    ''' </summary>
    Private Sub txtMablaghN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMablaghN.TextChanged
        sender.Text = Format(Val(sender.Text.Trim.Replace(",", "")), "#,0")
        ' Replacing Text moves the caret to the start, so it is put back at the end and typing
        ' carries on after the last digit.
        sender.SelectionStart = sender.TextLength
        Dim x As Double = CLng(Replace(sender.Text, ",", ""))
    End Sub

    ''' <summary>
    ''' Serves both txtMablagh and txtMablaghK. Each is formatted like txtMablaghN, and then
    ''' txtMablaghN is set to txtMablagh minus txtMablaghK.
    ''' </summary>
    Private Sub txtMablaghK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMablaghK.TextChanged, txtMablagh.TextChanged
        sender.Text = Format(Val(sender.Text.Trim.Replace(",", "")), "#,0")
        sender.SelectionStart = sender.TextLength
        Dim x As Double = CLng(Replace(sender.Text, ",", ""))

        Dim nx, Cx As Double
        ' Double.TryParse accepts group separators, so formatted text such as "1,500,000" parses.
        ' If either box fails to parse, txtMablaghN keeps its old value.
        If Double.TryParse(txtMablagh.Text, nx) And Double.TryParse(txtMablaghK.Text, Cx) Then
            ' The difference is written without separators, for example 1500000 - 300000 gives
            ' "1200000". Writing it raises txtMablaghN_TextChanged, which turns it into
            ' "1,200,000".
            Me.txtMablaghN.Text = (nx - Cx).ToString
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on to txtNam. The Enter character is not in blockedChars, so it then passes
    ''' through the check below untouched.
    ''' </summary>
    Private Sub txtNumShasi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumShasi.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtNam.Focus()
        End If
        ' Lowercase Latin letters, punctuation, symbols and Persian and Arabic letters are
        ' swallowed. Digits and uppercase Latin letters still get through.
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        ' Backspace is always let through, even if blockedChars were to contain it.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole chassis text on focus, so the first keystroke replaces it.
    ''' </summary>
    Private Sub txtNumShasi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumShasi.GotFocus
        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length
    End Sub

#End Region

#Region "Add New Items"
    ''' <summary>
    ''' ColorN keeps the colour as it was picked. ButtonX11 later searches for it to rename the row,
    ''' and ButtonX10 to delete it. The add button X6 is hidden in both branches.
    ''' </summary>
    Private Sub cmbNcolor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNcolor.SelectedIndexChanged
        ColorN = cmbNcolor.Text
        If ColorN = "" Then
            ButtonX10.Visible = False
            ButtonX11.Visible = False
            ButtonX6.Visible = False
        Else
            ButtonX10.Visible = True
            ButtonX11.Visible = True
            ButtonX6.Visible = False
        End If
    End Sub

    Private Sub cmbNcar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNcar.SelectedIndexChanged
        ' Same rule as the colour box: rename (X13) and delete (X12) for a picked model.
        CarN = cmbNcar.Text
        If CarN = "" Then
            ButtonX12.Visible = False
            ButtonX13.Visible = False
            ButtonX5.Visible = False
        Else
            ButtonX12.Visible = True
            ButtonX13.Visible = True
            ButtonX5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Inserts the typed remark as a new Tovzihatt row. The text is not checked against existing
    ''' rows, so the same remark can be added twice.
    ''' </summary>
    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "insert into Tovzihatt (Tovzih) values( @Tovzih)"
        cmd.Parameters.AddWithValue("@Tovzih", txtTovzihat.Text)
        cmd.ExecuteNonQuery()
        cn.Close()
        ' After the insert the box is emptied and refocused, so the next remark can be typed
        ' straight away.
        txtTovzihat.SelectedIndex = -1
        txtTovzihat.Text = ""
        txtTovzihat.Focus()
        ' Suggestions come from addItemsTovzihat filling a new collection, so the new row shows up
        ' among them. ListItems then copies them into the drop-down list.
        txtTovzihat.AutoCompleteMode = AutoCompleteMode.Suggest
        txtTovzihat.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        addItemsTovzihat(suggestions)
        txtTovzihat.AutoCompleteCustomSource = suggestions
        ListItems(txtTovzihat)
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        ' Adds a car model to NovCar and refills cmbNcar through addItemsKhodro.
        AddNew(cmbNcar, "insert into NovCar (nCaar) values( @nCaar)", AddressOf addItemsKhodro)
    End Sub

    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        ' Adds a colour to NovColor and refills cmbNcolor through addItemsColor.
        AddNew(cmbNcolor, "insert into NovColor (Collor) values( @Collor)", AddressOf addItemsColor)
    End Sub

    ''' <summary>
    ''' Adds the typed car model or colour as ButtonX7 adds a remark: inserts it, clears the box and
    ''' rebuilds its suggestions with fill.
    ''' </summary>
    Private Sub AddNew(ByVal box As ComboBox, ByVal sql As String, ByVal fill As Action(Of AutoCompleteStringCollection))
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = sql
        ' OleDb matches parameters by position, not by name, so "@name" fills the single
        ' placeholder in sql whatever that placeholder is called. Each sql passed in must
        ' therefore have exactly one placeholder.
        cmd.Parameters.AddWithValue("@name", box.Text)
        cmd.ExecuteNonQuery()
        cn.Close()
        box.SelectedIndex = -1
        box.Text = ""
        box.Focus()
        box.AutoCompleteMode = AutoCompleteMode.Suggest
        box.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        ' fill decides what the box suggests and, through ListItems, what its drop-down offers.
        fill(suggestions)
        box.AutoCompleteCustomSource = suggestions
        ListItems(box)
    End Sub

    ''' <summary>Gives box's list the entries of its suggestions, so that a pick from it selects an item.</summary>
    Private Sub ListItems(ByVal box As ComboBox)
        ' The list is cleared first, so an entry that was renamed or deleted does not stay behind.
        ' Items come in the order of the suggestions collection.
        box.Items.Clear()
        For Each s As String In box.AutoCompleteCustomSource
            box.Items.Add(s)
        Next
    End Sub

    ''' <summary>
    ''' Tovzihh keeps the remark as it was picked. ButtonX8 and ButtonX9 search for it, and while it
    ''' is non-empty txtTovzihat_TextChanged leaves the buttons alone. That lets the user overwrite
    ''' the text and still rename.
    ''' </summary>
    Private Sub txtTovzihat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTovzihat.SelectedIndexChanged
        Tovzihh = txtTovzihat.Text
        If Tovzihh = "" Then
            ButtonX8.Visible = False
            ButtonX9.Visible = False
            ButtonX7.Visible = False
        Else
            ButtonX8.Visible = True
            ButtonX9.Visible = True
            ButtonX7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Renames the picked remark. For example, pick "A" (Tovzihh = "A"), type "B" and click. The
    ''' first Tovzihatt row whose Tovzih is "A" has its first column read as an ID, say 7, and row 7
    ''' gets "B".
    ''' </summary>
    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        ButtonX8.Visible = False
        ButtonX9.Visible = False
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' If no remark was picked, the database is not touched, but the box is still reset below.
        If Tovzihh = "" Then
        Else
            Dim SqlString As String
            Dim ds As New DataSet
            Dim oda As OleDbDataAdapter
            SqlString = "select * from Tovzihatt where Tovzih = @Tovzih"
            oda = New OleDbDataAdapter(SqlString, cn)
            oda.SelectCommand.Parameters.AddWithValue("@Tovzih", Tovzihh)
            oda.Fill(ds, "Tovzihatt")
            ' If that entry was renamed or deleted meanwhile, no row equals the value picked
            ' earlier and nothing is changed. With duplicates, only the first row's ID (first
            ' column) is changed.
            If (ds.Tables("Tovzihatt").Rows.Count > 0) Then
                ' select * returns every column, and the first one is taken as the row's ID.
                Dim s As Integer = CInt(ds.Tables("Tovzihatt").Rows(0).Item(0))
                cmd.CommandText = "update Tovzihatt set Tovzih=@Tovzih where ID like '" & s & "'"
                cmd.Parameters.AddWithValue("@Tovzih", txtTovzihat.Text)
                cmd.ExecuteNonQuery()
            End If
        End If
        cn.Close()
        txtTovzihat.SelectedIndex = -1
        ' Typing the new name left no item selected, so the line above did not clear Tovzihh.
        Tovzihh = ""
        txtTovzihat.Text = ""
        txtTovzihat.Focus()
        txtTovzihat.AutoCompleteMode = AutoCompleteMode.Suggest
        txtTovzihat.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        addItemsTovzihat(suggestions)
        txtTovzihat.AutoCompleteCustomSource = suggestions
        ListItems(txtTovzihat)
    End Sub

    ''' <summary>
    ''' Deletes the picked remark. The first Tovzihatt row whose text equals Tovzihh gives its first
    ''' column as the ID, and only that row is deleted.
    ''' </summary>
    Private Sub ButtonX9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX9.Click
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' If nothing was picked, nothing is deleted, but the box is still cleared and refilled
        ' below.
        If Tovzihh = "" Then
        Else
            Dim SqlString As String
            Dim ds As New DataSet
            Dim oda As OleDbDataAdapter
            SqlString = "select * from Tovzihatt where Tovzih = @Tovzih"
            oda = New OleDbDataAdapter(SqlString, cn)
            oda.SelectCommand.Parameters.AddWithValue("@Tovzih", Tovzihh)
            oda.Fill(ds, "Tovzihatt")
            If (ds.Tables("Tovzihatt").Rows.Count > 0) Then
                Dim d As Integer = CInt(ds.Tables("Tovzihatt").Rows(0).Item(0))
                cmd.CommandText = "Delete From Tovzihatt Where id =" & d & ""
                cmd.ExecuteNonQuery()
            End If
        End If
        cn.Close()
        txtTovzihat.SelectedIndex = -1
        txtTovzihat.Text = ""
        txtTovzihat.Focus()
        txtTovzihat.AutoCompleteMode = AutoCompleteMode.Suggest
        txtTovzihat.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        addItemsTovzihat(suggestions)
        txtTovzihat.AutoCompleteCustomSource = suggestions
        ListItems(txtTovzihat)
    End Sub



    ''' <summary>
    ''' Renames the picked colour, found by its old text ColorN, to whatever cmbNcolor holds now.
    ''' The buttons are hidden before the database work starts.
    ''' </summary>
    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        ButtonX10.Visible = False
        ButtonX11.Visible = False
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' An empty ColorN means no colour was picked, so only the reset below runs.
        If ColorN = "" Then
        Else
            Dim SqlString As String
            Dim ds As New DataSet
            Dim oda As OleDbDataAdapter
            SqlString = "select * from NovColor where Collor = @Collor"
            oda = New OleDbDataAdapter(SqlString, cn)
            oda.SelectCommand.Parameters.AddWithValue("@Collor", ColorN)
            oda.Fill(ds, "NovColor")
            ' With no NovColor row equal to ColorN, the colour picked earlier, nothing is changed.
            ' Only the first match gets the new text from cmbNcolor.
            If (ds.Tables("NovColor").Rows.Count > 0) Then
                Dim s As Integer = CInt(ds.Tables("NovColor").Rows(0).Item(0))
                cmd.CommandText = "update NovColor set Collor=@Collor where ID like '" & s & "'"
                cmd.Parameters.AddWithValue("@Collor", cmbNcolor.Text)
                cmd.ExecuteNonQuery()
            End If
        End If
        cn.Close()
        cmbNcolor.SelectedIndex = -1
        ' Typing the new name left no item selected, so the line above did not clear ColorN.
        ColorN = ""
        cmbNcolor.Text = ""
        cmbNcolor.Focus()
        cmbNcolor.AutoCompleteMode = AutoCompleteMode.Suggest
        cmbNcolor.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        addItemsColor(suggestions)
        cmbNcolor.AutoCompleteCustomSource = suggestions
        ListItems(cmbNcolor)

    End Sub

    ''' <summary>
    ''' Renames the picked car model, found by its old text CarN, to the current cmbNcar text. This
    ''' follows the same steps as the colour rename.
    ''' </summary>
    Private Sub ButtonX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX13.Click
        ButtonX12.Visible = False
        ButtonX13.Visible = False
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' An empty CarN skips the update but still resets cmbNcar.
        If CarN = "" Then
        Else
            Dim SqlString As String
            Dim ds As New DataSet
            Dim oda As OleDbDataAdapter
            SqlString = "select * from NovCar where nCaar = @nCaar"
            oda = New OleDbDataAdapter(SqlString, cn)
            oda.SelectCommand.Parameters.AddWithValue("@nCaar", CarN)
            oda.Fill(ds, "NovCar")
            ' With no NovCar row equal to CarN, nothing is changed. Only the first match is
            ' renamed to cmbNcar.Text.
            If (ds.Tables("NovCar").Rows.Count > 0) Then
                Dim s As Integer = CInt(ds.Tables("NovCar").Rows(0).Item(0))
                cmd.CommandText = "update NovCar set nCaar=@nCaar where ID like '" & s & "'"
                cmd.Parameters.AddWithValue("@nCaar", cmbNcar.Text)
                cmd.ExecuteNonQuery()
            End If
        End If
        cn.Close()
        cmbNcar.SelectedIndex = -1
        ' Typing the new name left no item selected, so the line above did not clear CarN.
        CarN = ""
        cmbNcar.Text = ""
        cmbNcar.Focus()
        cmbNcar.AutoCompleteMode = AutoCompleteMode.Suggest
        cmbNcar.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        addItemsKhodro(suggestions)
        cmbNcar.AutoCompleteCustomSource = suggestions
        ListItems(cmbNcar)
    End Sub


#End Region

    ''' <summary>
    ''' Shows the add button only when no list item is picked and the box has text. The rename and
    ''' delete buttons are hidden at that moment. Once an item is picked, typing changes nothing
    ''' here, so overwritten text is treated as a rename.
    ''' </summary>
    Private Sub txtTovzihat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTovzihat.TextChanged
        If Tovzihh = "" Then
            If txtTovzihat.Text <> "" Then
                ButtonX8.Visible = False
                ButtonX9.Visible = False
                ButtonX7.Visible = True
            Else
                ButtonX7.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' All eight fields must be non-empty. SabtEs and SabtEs1 are then enabled, while SabtE and
    ''' SabtEV are enabled only when NAzemayeshi is False. Any empty field disables all four.
    ''' Checking on each tick keeps the buttons in step with typing without a handler on every
    ''' field.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If txtDate.Text <> "" And txtNumShasi.Text <> "" And lblShasi.Text <> "" And txtNam.Text <> "" And txtTell.Text <> "" And cmbNcar.Text <> "" And cmbNcolor.Text <> "" And txtShBcolor.Text <> "" Then
            If NAzemayeshi = False Then
                SabtE.Enabled = True
                SabtEV.Enabled = True
            Else
                SabtE.Enabled = False
                SabtEV.Enabled = False
            End If
            SabtEs.Enabled = True
            SabtEs1.Enabled = True
        Else
            SabtE.Enabled = False
            SabtEV.Enabled = False
            SabtEs.Enabled = False
            SabtEs1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the first NovCar row whose nCaar equals the picked CarN, then resets and refills
    ''' cmbNcar.
    ''' </summary>
    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Without a picked model, nothing is deleted.
        If CarN = "" Then
        Else
            Dim SqlString As String
            Dim ds As New DataSet
            Dim oda As OleDbDataAdapter
            SqlString = "select * from NovCar where nCaar = @nCaar"
            oda = New OleDbDataAdapter(SqlString, cn)
            oda.SelectCommand.Parameters.AddWithValue("@nCaar", CarN)
            oda.Fill(ds, "NovCar")
            If (ds.Tables("NovCar").Rows.Count > 0) Then
                Dim d As Integer = CInt(ds.Tables("NovCar").Rows(0).Item(0))
                cmd.CommandText = "Delete From NovCar Where id =" & d & ""
                cmd.ExecuteNonQuery()
            End If
        End If
        cn.Close()
        cmbNcar.SelectedIndex = -1
        cmbNcar.Text = ""
        cmbNcar.Focus()
        cmbNcar.AutoCompleteMode = AutoCompleteMode.Suggest
        cmbNcar.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        addItemsKhodro(suggestions)
        cmbNcar.AutoCompleteCustomSource = suggestions
        ListItems(cmbNcar)
    End Sub

    ''' <summary>
    ''' Deletes the first NovColor row whose Collor equals the picked ColorN, then resets and
    ''' refills cmbNcolor.
    ''' </summary>
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Without a picked colour, nothing is deleted.
        If ColorN = "" Then
        Else
            Dim SqlString As String
            Dim ds As New DataSet
            Dim oda As OleDbDataAdapter
            SqlString = "select * from NovColor where Collor = @Collor"
            oda = New OleDbDataAdapter(SqlString, cn)
            oda.SelectCommand.Parameters.AddWithValue("@Collor", ColorN)
            oda.Fill(ds, "NovColor")
            If (ds.Tables("NovColor").Rows.Count > 0) Then
                Dim d As Integer = CInt(ds.Tables("NovColor").Rows(0).Item(0))
                cmd.CommandText = "Delete From NovColor Where id =" & d & ""
                cmd.ExecuteNonQuery()
            End If
        End If
        cn.Close()
        cmbNcolor.SelectedIndex = -1
        cmbNcolor.Text = ""
        cmbNcolor.Focus()
        cmbNcolor.AutoCompleteMode = AutoCompleteMode.Suggest
        cmbNcolor.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim suggestions As AutoCompleteStringCollection = New AutoCompleteStringCollection
        addItemsColor(suggestions)
        cmbNcolor.AutoCompleteCustomSource = suggestions
        ListItems(cmbNcolor)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ButtonX14 to ButtonX17 toggle the panels Joshkari, ShasiVaSini, Estok and Boreshha. A click
    ''' hides its panel if it is showing. Otherwise it places the panel at Left 289 and hides the
    ''' other three, so through these buttons at most one panel shows at a time.
    ''' </summary>
    Private Sub ButtonX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX14.Click
        If Joshkari.Visible = True Then
            Joshkari.Visible = False
        Else
            Joshkari.Left = 289
            ShasiVaSini.Visible = False
            Estok.Visible = False
            Boreshha.Visible = False
            Joshkari.Visible = True
        End If

    End Sub

    Private Sub ButtonX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX15.Click
        If ShasiVaSini.Visible = True Then
            ShasiVaSini.Visible = False
        Else
            ShasiVaSini.Left = 289
            Joshkari.Visible = False
            Estok.Visible = False
            Boreshha.Visible = False
            ShasiVaSini.Visible = True
        End If
    End Sub

    Private Sub ButtonX16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX16.Click
        If Estok.Visible = True Then
            Estok.Visible = False
        Else
            Estok.Left = 289
            Joshkari.Visible = False
            ShasiVaSini.Visible = False
            Boreshha.Visible = False
            Estok.Visible = True
        End If
    End Sub

    Private Sub ButtonX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX17.Click
        If Boreshha.Visible = True Then
            Boreshha.Visible = False
        Else
            Boreshha.Left = 289
            Joshkari.Visible = False
            ShasiVaSini.Visible = False
            Estok.Visible = False
            Boreshha.Visible = True
        End If
    End Sub

    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub

    ''' <summary>
    ''' Label40 to Label45 hand Label37 down to Label34, and then Label39 and Label38, to
    ''' SelectTextOtherLabel. Each clicked label is paired with a different label.
    ''' </summary>
    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        SelectTextOtherLabel(Label37)
    End Sub

    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        SelectTextOtherLabel(Label36)
    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
        SelectTextOtherLabel(Label35)
    End Sub

    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.Click
        SelectTextOtherLabel(Label34)
    End Sub

    Private Sub Label44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click
        SelectTextOtherLabel(Label39)
    End Sub

    Private Sub Label45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.Click
        SelectTextOtherLabel(Label38)
    End Sub

    ''' <summary>
    ''' Focus moves through the plate boxes in a fixed chain. After one character txtNP3 passes to
    ''' txtNP2, three characters in txtNP2 pass to txtNP1, and two in txtNP1 pass to cmbNcar.
    ''' </summary>
    Private Sub txtNP3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNP3.TextChanged
        If Len(txtNP3.Text) = 1 Then
            txtNP2.Focus()
        End If
    End Sub

    Private Sub txtShBcolor_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShBcolor.TabIndexChanged

    End Sub

    ''' <summary>
    ''' SetBacColorAlaem runs before the Silver highlight, so whatever colours it sets cannot
    ''' override this label's. The hand cursor and the action value are set on PictureBox1's side
    ''' first.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        PictureBox1.Cursor = Cursors.Hand
        action = "شروع مربع"
        SetBacColorAlaem()
        sender.backcolor = Color.Silver
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        SelectTextOtherLabel(Label12)
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        SelectTextOtherLabel(Label13)
    End Sub

    Private Sub GroupPanel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupPanel2.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        SelectTextOtherLabel(Label15)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        SelectTextOtherLabel(Label16)
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        ImageA()
    End Sub

    ''' <summary>
    ''' When the pointer leaves, the picture box shows bmp_image again. bmp_image is the bitmap that
    ''' g draws on.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = bmp_image
    End Sub

    Private Sub PictureBox1_LoadCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles PictureBox1.LoadCompleted

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        SelectTextOtherLabel(Label19)
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub LabelX18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX18.Click

    End Sub

    ''' <summary>
    ''' Index 0 to 14 maps to bmp_image1 to bmp_image15, so index 3 picks bmp_image4. Any other
    ''' index, such as -1, leaves bmp_image as it was, but g is still rebuilt below. The list is
    ''' disabled until the switch finishes.
    ''' </summary>
    Private Sub ListB1_ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB1.ItemClick
        ListB1.Enabled = False
        If ListB1.SelectedIndex = 0 Then
            bmp_image = bmp_image1
        ElseIf ListB1.SelectedIndex = 1 Then
            bmp_image = bmp_image2
        ElseIf ListB1.SelectedIndex = 2 Then
            bmp_image = bmp_image3
        ElseIf ListB1.SelectedIndex = 3 Then
            bmp_image = bmp_image4
        ElseIf ListB1.SelectedIndex = 4 Then
            bmp_image = bmp_image5
        ElseIf ListB1.SelectedIndex = 5 Then
            bmp_image = bmp_image6
        ElseIf ListB1.SelectedIndex = 6 Then
            bmp_image = bmp_image7
        ElseIf ListB1.SelectedIndex = 7 Then
            bmp_image = bmp_image8
        ElseIf ListB1.SelectedIndex = 8 Then
            bmp_image = bmp_image9
        ElseIf ListB1.SelectedIndex = 9 Then
            bmp_image = bmp_image10
        ElseIf ListB1.SelectedIndex = 10 Then
            bmp_image = bmp_image11
        ElseIf ListB1.SelectedIndex = 11 Then
            bmp_image = bmp_image12
        ElseIf ListB1.SelectedIndex = 12 Then
            bmp_image = bmp_image13
        ElseIf ListB1.SelectedIndex = 13 Then
            bmp_image = bmp_image14
        ElseIf ListB1.SelectedIndex = 14 Then
            bmp_image = bmp_image15
        End If

        PictureBox1.Image = bmp_image
        ' g is made from the chosen bitmap, so later drawing lands on that diagram and not the one
        ' shown before. The Graphics of the bitmap shown before is released first.
        g.Dispose()
        g = Graphics.FromImage(bmp_image)
        ListB1.Enabled = True
    End Sub

    Private Sub PictureBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.LostFocus

    End Sub

    ''' <summary>
    ''' Handles both GotFocus and Click, so a click into a box that already has focus still selects
    ''' the whole amount.
    ''' </summary>
    Private Sub txtMablagh_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMablagh.GotFocus, txtMablagh.Click
        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length
    End Sub

    ''' <summary>
    ''' An emptied amount becomes "0" on leaving the box. That raises TextChanged, which keeps
    ''' Double.TryParse working for the difference in txtMablaghN.
    ''' </summary>
    Private Sub txtMablagh_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMablagh.LostFocus
        If sender.text = "" Then
            sender.text = 0
        End If

    End Sub

    ''' <summary>
    ''' Two characters complete txtNP1, and focus goes to cmbNcar, the last step of the plate chain.
    ''' </summary>
    Private Sub txtNP1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNP1.TextChanged
        If Len(txtNP1.Text) = 2 Then
            cmbNcar.Focus()
        End If
    End Sub

    Private Sub txtNP1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtNP1.MouseDown

    End Sub

    ''' <summary>
    ''' Three characters complete txtNP2, and focus moves on to txtNP1.
    ''' </summary>
    Private Sub txtNP2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNP2.TextChanged
        If Len(txtNP2.Text) = 3 Then
            txtNP1.Focus()
        End If
    End Sub

    Private Sub LabelX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX17.Click
    End Sub

    ''' <summary>
    ''' The H key writes the three-letter text into txtNP3, raising MaxLength to 3 so it fits, and
    ''' jumps to txtNP2. Any other key sets the limit back to one character.
    ''' </summary>
    Private Sub txtNP3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNP3.KeyDown
        If e.KeyCode = Keys.H Then
            txtNP3.MaxLength = 3
            txtNP3.Text = "الف"
            txtNP2.Focus()
        Else
            txtNP3.MaxLength = 1
        End If
    End Sub

    ''' <summary>
    ''' Closing raises frmSabtE_Closed, which decides whether frmSearch is shown again.
    ''' </summary>
    Private Sub btnEnseraf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnseraf.Click
        Me.Close()
    End Sub

    Private Sub BtnBazneshani_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBazneshani.Click
        ' Puts the blank diagram stored in ImgAsli back into the picture.
        loadpics()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Typing mode: each key of frmKeyboard is added to txtShBcolor.
        virayeshKeyboard = False
        frmKeyboard.MdiParent = Main
        frmKeyboard.Show()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' The Salem text stored in settings replaces the findings text.
        txtShBcolor.Text = SalemS
    End Sub
End Class
