' Lists rows of the SabtC table from an OLE DB (Jet) database into DataGridView1, lets the user
' search, delete or open a row for editing, and totals the day's amounts. On load and on khToday,
' DataBand binds today's rows and sumD fills the count and amount boxes; ButtonX1 and DataBandKol
' show every row without changing the totals. Each checkbox enables its own input box, and the
' TextChanged and CheckedChanged handlers keep ButtonX2 enabled while at least one criterion is
' usable. ButtonX2 builds a parameterized WHERE clause from the checked, non-empty boxes. A
' double-click copies the current row into frmSabtE, sets the shared values virayesh, idV, Taghyir
' and fileDelet, and closes this form.
Imports System.Data.OleDb
Imports HM_FarsiCalendar
Imports System.IO
Imports DevComponents.DotNetBar

Public Class frmSearch

    ''' <summary>
    ''' Binds the rows whose Tarikh matches today's FarsiDate.FarsiToday string. The value has no
    ''' wildcards, so LIKE behaves as an exact match unless the stored text itself differs in form.
    ''' DataAdapter.Fill opens and closes the closed connection on its own.
    ''' </summary>
    Private Sub DataBand()
        Dim str As String
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet

        Dim cn As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        str = "select * from SabtC where Tarikh like ?"
        da = New OleDbDataAdapter(str, cn)
        ' OleDb binds "?" placeholders by position, not by name, so the name given here is not
        ' used.
        da.SelectCommand.Parameters.AddWithValue("?", FarsiDate.FarsiToday.ToString)
        da.Fill(ds, "SabtC")

        ' Sorting through a DataView and calling ToTable gives the grid a new table already
        ' ordered by ID.
        Dim dsDataView As DataView = New DataView(ds.Tables("SabtC"))
        dsDataView.Sort = "ID"

        Dim dt As DataTable = dsDataView.ToTable()
        DataGridView1.DataSource = dt
        sumD()
        LabelX8.Text = DataGridView1.RowCount
    End Sub
    ''' <summary>
    ''' Shows today's rows with their totals and starts with every search box empty.
    ''' </summary>
    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataBand()
        sumD()

        txtNamF.Text = ""
        txtNmSh.Text = ""
        txtDate.Text = ""
        txtP1.Text = ""
        txtP2.Text = ""
        txtP3.Text = ""
        txtP4.Text = ""
        LabelX8.Text = DataGridView1.RowCount
    End Sub
    ''' <summary>
    ''' Column index 2 acts as the delete column. The row removed is the grid's CurrentRow, and the
    ''' user must confirm first.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.ColumnIndex = 2 And DataGridView1.RowCount <> 0 Then

            Dim delRq As String

            If MessageBoxEx.Show("آیا می خواهید رکورد جاری را حذف کنید؟", "حذف رکورد جاری", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Dim Command As New System.Data.OleDb.OleDbCommand
                Dim connection As New System.Data.OleDb.OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
                connection.Open()

                delRq = "Delete From SabtC Where id = ?"

                Command.Connection = connection

                Command.CommandText = delRq
                ' The key comes from the ID cell of the current row, which is the only column the
                ' DELETE statement filters on.
                Command.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells("ID").Value)
                Command.ExecuteNonQuery()
                connection.Close()
                ' After the database delete, the row is dropped from the grid. DataBandKol then
                ' rebinds the whole table, so the grid shows all rows instead of only today's,
                ' while sumD still totals only today's.
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                DataBandKol()
                sumD()
            Else

            End If

        End If
    End Sub

    ''' <summary>
    ''' Reads today's rows again with its own command, sums MablaghD and MablaghDK, and writes the
    ''' row count, both sums and their difference. For example, rows with MablaghD 1000 and 2500 and
    ''' MablaghDK 200 and 300 give Mablagh 3500, MablaghK 500 and a difference of 3000. Each text
    ''' box then shows its value with group separators.
    ''' </summary>
    Private Sub sumD()
        Dim Mablagh As Double
        Dim MablaghK As Double

        Dim connection As New System.Data.OleDb.OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim Command As New System.Data.OleDb.OleDbCommand
        Dim dt As New DataTable
        connection.Open()
        Try
        Command.Connection = connection
        Command.CommandText = "select * from SabtC where Tarikh like ?"
        Command.Parameters.AddWithValue("?", FarsiDate.FarsiToday.ToString)
        ' DataTable.Load reads the whole reader, so the later loop works on an in-memory copy.
        dt.Load(Command.ExecuteReader)
        ' On a day with no rows, the labels and hidden amount boxes are set to zero.
        If dt.Rows.Count > 0 Then
            Dim i As Integer

            Mablagh = 0
            MablaghK = 0

            For i = 0 To dt.Rows.Count - 1
                ' Each cell is turned into text and then added to the Double through VB's implicit
                ' string-to-number conversion.
                Mablagh = Mablagh + dt.Rows(i)("MablaghD").ToString
                MablaghK = MablaghK + dt.Rows(i)("MablaghDK").ToString
            Next
        End If
        lblTe.Text = dt.Rows.Count
        ' Assigning these text boxes runs their TextChanged handlers, which reformat the numbers
        ' with group separators before the labels copy them.
        txtMablagh.Text = Mablagh
        txtMablaghK.Text = MablaghK
        ' The difference is computed from the text boxes' current text, not from the Double
        ' variables, so it uses the already reformatted values.
        txtMablaghN.Text = txtMablagh.Text - txtMablaghK.Text

        lblMe.Text = txtMablagh.Text
        lblN.Text = txtMablaghN.Text
        lblK.Text = txtMablaghK.Text
        Finally
        ' The connection closes in Finally, so a failed read or conversion still releases it.
        connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Removes commas and reparses with Val, which reads the leading number and stops at the first
    ''' character that is not part of it. It then writes the number back with "#,0" grouping and
    ''' puts the caret at the end. For example, "1234567" becomes "1,234,567". Setting Text here
    ''' raises TextChanged again, but the second pass produces the same text.
    ''' </summary>
    Private Sub txtMablagh_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMablagh.TextChanged
        sender.Text = Format(Val(sender.Text.Trim.Replace(",", "")), "#,0")
        sender.SelectionStart = sender.TextLength
        Dim A As Double
        A = CLng(Replace(sender.Text, ",", ""))
    End Sub

    ''' <summary>
    ''' Returns the grid and totals to today's rows and clears the search boxes, like the form's
    ''' Load handler.
    ''' </summary>
    Private Sub khToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles khToday.Click
        DataBand()
        sumD()

        txtNamF.Text = ""
        txtNmSh.Text = ""
        txtDate.Text = ""
        txtP1.Text = ""
        txtP2.Text = ""
        txtP3.Text = ""
        txtP4.Text = ""

        LabelX8.Text = DataGridView1.RowCount
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        DataBandKol()

    End Sub

    ''' <summary>
    ''' Same binding as DataBand without the date filter: all rows, sorted by ID. It clears the
    ''' search boxes but does not call sumD, so the amount labels keep today's totals.
    ''' </summary>
    Private Sub DataBandKol()
        Dim str As String
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet

        Dim cn As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        str = "select * from SabtC"
        da = New OleDbDataAdapter(str, cn)
        da.Fill(ds, "SabtC")

        Dim dsDataView As DataView = New DataView(ds.Tables("SabtC"))
        dsDataView.Sort = "ID"

        Dim dt As DataTable = dsDataView.ToTable()
        DataGridView1.DataSource = dt

        txtNamF.Text = ""
        txtNmSh.Text = ""
        txtDate.Text = ""
        txtP1.Text = ""
        txtP2.Text = ""
        txtP3.Text = ""
        txtP4.Text = ""

        LabelX8.Text = DataGridView1.RowCount
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click

        Me.Close()

    End Sub
    ''' <summary>
    ''' Unchecking clears the box so a later search cannot pick up stale text.
    ''' </summary>
    Private Sub chkNam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNam.CheckedChanged
        If sender.CheckState = CheckState.Checked Then
            txtNamF.Enabled = True
            txtNamF.Focus()
        Else
            txtNamF.Text = ""
            txtNamF.Enabled = False
        End If
    End Sub

    Private Sub chkNsh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNsh.CheckedChanged
        If sender.CheckState = CheckState.Checked Then
            txtNmSh.Enabled = True
            txtNmSh.Focus()
        Else
            txtNmSh.Text = ""
            txtNmSh.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking fills today's date so the date search works at once. Unchecking leaves ButtonX2
    ''' enabled only if chkNsh, chkNam, chkPe or chkSr is still checked.
    ''' </summary>
    Private Sub chkTa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTa.CheckedChanged
        If sender.CheckState = CheckState.Checked Then
            txtDate.Enabled = True
            txtDate.Focus()
            txtDate.Text = FarsiDate.FarsiToday.ToString
            ButtonX2.Enabled = True
        Else
            txtDate.Text = ""
            txtDate.Enabled = False
            If chkNsh.CheckState = CheckState.Checked Or chkNam.CheckState = CheckState.Checked Or chkPe.CheckState = CheckState.Checked Or chkSr.CheckState = CheckState.Checked Then
                ButtonX2.Enabled = True
            Else
                ButtonX2.Enabled = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' The five Pelak boxes are switched together. Focus starts at txtP4, and the auto-advance
    ''' handlers below move on to txtP3, txtP2 and then txtP1.
    ''' </summary>
    Private Sub chkPe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPe.CheckedChanged
        If sender.CheckState = CheckState.Checked Then
            txtP4.Enabled = True
            txtP3.Enabled = True
            txtP2.Enabled = True
            txtP1.Enabled = True
            txtP.Enabled = True
            txtP4.Focus()
        Else
            txtP4.Text = ""
            txtP3.Text = ""
            txtP2.Text = ""
            txtP1.Text = ""
            txtP.Text = ""
            txtP4.Enabled = False
            txtP3.Enabled = False
            txtP2.Enabled = False
            txtP1.Enabled = False
            txtP.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Selecting all text on focus means typing replaces the old value instead of adding to it.
    ''' </summary>
    Private Sub txtNamF_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNamF.GotFocus, txtNmSh.GotFocus, txtP1.GotFocus, txtP2.GotFocus, txtP3.GotFocus, txtP4.GotFocus
        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length
    End Sub
    ''' <summary>
    ''' First unchecks every criterion whose box is empty. Their CheckedChanged handlers then clear
    ''' and disable the boxes, so only filled criteria reach the query.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        If chkNam.CheckState = CheckState.Checked And txtNamF.Text = "" Then
            chkNam.CheckState = CheckState.Unchecked
            txtNamF.Enabled = False
        End If
        ' The Pelak criterion is dropped only when all five of its boxes are empty.
        If chkPe.CheckState = CheckState.Checked And txtP1.Text = "" And txtP2.Text = "" And txtP3.Text = "" And txtP4.Text = "" And txtP.Text = "" Then
            chkPe.CheckState = CheckState.Unchecked
            txtP1.Enabled = False
            txtP2.Enabled = False
            txtP3.Enabled = False
            txtP4.Enabled = False
            txtP.Enabled = False
        End If
        If chkTa.CheckState = CheckState.Checked And txtDate.Text = "" Then
            chkTa.CheckState = CheckState.Unchecked
            txtDate.Enabled = False

        End If
        If chkNsh.CheckState = CheckState.Checked And txtNmSh.Text = "" Then
            chkNsh.CheckState = CheckState.Unchecked
            txtNmSh.Enabled = False
        End If
        If chkSr.CheckState = CheckState.Checked And txtSerial.Text = "" Then
            chkSr.CheckState = CheckState.Unchecked
            txtSerial.Enabled = False
        End If

        Dim dtAdapt As OleDbDataAdapter
        Dim dtSet As New DataSet
        Dim sorat As String
        ' " and" is only put before the second and later clauses.
        Dim hasClause As Boolean
        Dim myconnect As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim strWhere As String = ""
        Dim prms As New List(Of String)
        ' Spaces are removed from the input and % is added on both sides, so the value is matched
        ' as a substring of NamFamilNotSpace. For example, "Ali Reza" becomes "%AliReza%".
        If Trim(txtNamF.Text) <> "" And chkNam.CheckState = CheckState.Checked Then
            strWhere = " NamFamilNotSpace like ?"
            prms.Add("%" + txtNamF.Text.Replace(" ", "") + "%")
            hasClause = True
        End If
        ' Each criterion appears in two blocks that differ only by the leading " and". The value
        ' gets no added wildcards, so numShasi must match the text exactly unless the user types %
        ' or _.
        If Trim(txtNmSh.Text) <> "" And chkNsh.CheckState = CheckState.Checked And hasClause = True Then
            strWhere = strWhere + " and numShasi like ?"
            prms.Add(txtNmSh.Text)
            hasClause = True
        End If
        If Trim(txtNmSh.Text) <> "" And chkNsh.CheckState = CheckState.Checked And hasClause = False Then
            strWhere = strWhere + " numShasi like ?"
            prms.Add(txtNmSh.Text)
            hasClause = True
        End If
        ' Tarikh uses the date text as typed, with no wildcards.
        If Trim(txtDate.Text) <> "" And chkTa.CheckState = CheckState.Checked And hasClause = True Then
            strWhere = strWhere + " and  Tarikh like ?"
            prms.Add(txtDate.Text)
            hasClause = True
        End If
        If Trim(txtDate.Text) <> "" And chkTa.CheckState = CheckState.Checked And hasClause = False Then
            strWhere = strWhere + "  Tarikh like ?"
            prms.Add(txtDate.Text)
            hasClause = True
        End If
        ' With txtP1 filled, the value joins txtP1, the fixed word, txtP2, txtP3 and txtP4 with
        ' single spaces. Otherwise it is txtP followed by the fixed word and a trailing space.
        ' Either way it must equal the stored Pelak text exactly.
        If (txtP1.Text <> "" Or txtP.Text <> "") And chkPe.CheckState = CheckState.Checked And hasClause = True Then
            Dim pelak As String
            If txtP1.Text <> "" Then
                pelak = txtP1.Text & " ایران " & txtP2.Text & " " & txtP3.Text & " " & txtP4.Text
            Else
                pelak = txtP.Text & " ایران "
            End If
            strWhere = strWhere + " and   Pelak like ?"
            prms.Add(pelak)
            hasClause = True
        End If
        If (txtP1.Text <> "" Or txtP.Text <> "") And chkPe.CheckState = CheckState.Checked And hasClause = False Then
            Dim pelak As String
            If txtP1.Text <> "" Then
                pelak = txtP1.Text & " ایران " & txtP2.Text & " " & txtP3.Text & " " & txtP4.Text
            Else
                pelak = txtP.Text & " ایران "
            End If
            strWhere = strWhere + "   Pelak like ?"
            prms.Add(pelak)
            hasClause = True
        End If
        ' Serial is matched exactly against the text as typed, like numShasi.
        If Trim(txtSerial.Text) <> "" And chkSr.CheckState = CheckState.Checked And hasClause = True Then
            strWhere = strWhere + " and  Serial like ?"
            prms.Add(txtSerial.Text)
            hasClause = True
        End If

        If Trim(txtSerial.Text) <> "" And chkSr.CheckState = CheckState.Checked And hasClause = False Then
            strWhere = strWhere + "  Serial like ?"
            prms.Add(txtSerial.Text)
            hasClause = True
        End If
        ' prms collects values in the same order as the clauses are appended, which the positional
        ' "?" binding depends on. An empty strWhere means no usable criterion, so the user is
        ' prompted instead of querying.
        If strWhere <> "" Then
            sorat = "select * from SabtC where" & strWhere
            dtAdapt = New OleDbDataAdapter(sorat, myconnect)
            For Each p As String In prms
                dtAdapt.SelectCommand.Parameters.AddWithValue("?", p)
            Next
            dtAdapt.Fill(dtSet, "SabtC")
            ' The result table is bound as it comes from the dataset, without the ID sort that
            ' DataBand and DataBandKol apply.
            DataGridView1.DataSource = dtSet.Tables("SabtC")
            LabelX8.Text = DataGridView1.RowCount
            If dtSet.Tables("SabtC").Rows.Count = 0 Then MessageBoxEx.Show("موردی بامشخصات وارد شده پیدا نشد", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBoxEx.Show("لطفا مشخصات مورد نظر خود را برای جستجو انتخاب کنید", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' ButtonX2 is enabled when this box is checked and has text, or when any other criterion
    ''' checkbox is checked. The handlers for txtNmSh, txtSerial and txtP follow the same rule with
    ''' the roles swapped.
    ''' </summary>
    Private Sub txtNamF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNamF.TextChanged
        If chkNam.CheckState = CheckState.Checked And sender.text <> "" Then
            ButtonX2.Enabled = True
        Else
            If chkNsh.CheckState = CheckState.Checked Or chkTa.CheckState = CheckState.Checked Or chkPe.CheckState = CheckState.Checked Or chkSr.CheckState = CheckState.Checked Then
                ButtonX2.Enabled = True
            Else
                ButtonX2.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtNmSh_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNmSh.TextChanged
        If chkNsh.CheckState = CheckState.Checked And sender.text <> "" Then
            ButtonX2.Enabled = True
        Else
            If chkNam.CheckState = CheckState.Checked Or chkTa.CheckState = CheckState.Checked Or chkPe.CheckState = CheckState.Checked Or chkSr.CheckState = CheckState.Checked Then
                ButtonX2.Enabled = True
            Else
                ButtonX2.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Auto-advance: two characters in txtP4 move focus to txtP3.
    ''' </summary>
    Private Sub txtP41_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP4.TextChanged
        If Len(txtP4.Text) = 2 Then
            txtP3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A single character in txtP3 moves focus to txtP2.
    ''' </summary>
    Private Sub txtP31_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP3.TextChanged
        If Len(txtP3.Text) = 1 Then
            txtP2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Three characters in txtP2 move focus to txtP1.
    ''' </summary>
    Private Sub txtP21_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP2.TextChanged
        If Len(txtP2.Text) = 3 Then
            txtP1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This handler is shared by txtP1 to txtP4. The Pelak criterion counts as ready when txtP1,
    ''' txtP2 and txtP4 are filled; txtP3 is not checked.
    ''' </summary>
    Private Sub txtP4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP4.TextChanged, txtP3.TextChanged, txtP2.TextChanged, txtP1.TextChanged
        If chkPe.CheckState = CheckState.Checked And txtP1.Text <> "" And txtP2.Text <> "" And txtP4.Text <> "" Then
            ButtonX2.Enabled = True
        Else
            If chkNsh.CheckState = CheckState.Checked Or chkTa.CheckState = CheckState.Checked Or chkNam.CheckState = CheckState.Checked Or chkSr.CheckState = CheckState.Checked Then
                ButtonX2.Enabled = True
            Else
                ButtonX2.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drops any typed character found in blockedChars and lets backspace and every unlisted
    ''' character through. txtP2 and txtP1 use the same list.
    ''' </summary>
    Private Sub txtP4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP4.KeyPress
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtP3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP3.KeyPress
        ' Unlike the other Pelak boxes, this list also holds the digits, so txtP3 rejects digits.
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!1234567890~`@#$%^&*()_-+={[}]:;!><?/|\"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtP2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP2.KeyPress
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtP1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP1.KeyPress
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the current row in frmSabtE for editing. virayesh and idV tell that form an existing
    ''' row is being edited, and the cell values are copied into its controls.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If DataGridView1.Rows.Count > 0 Then
            virayesh = True
            ' In a single-line If, every statement after Else belongs to Else. A non-empty Pelak5
            ' hides only lblP; otherwise lbl1 to lbl4 are all hidden.
            If DataGridView1.CurrentRow.Cells("Pelak5").Value.ToString <> "" Then frmSabtE.lblP.Visible = False Else frmSabtE.lbl1.Visible = False : frmSabtE.lbl2.Visible = False : frmSabtE.lbl3.Visible = False : frmSabtE.lbl4.Visible = False
            frmSabtE.SabtE.Visible = False
            frmSabtE.SabtEs.Visible = False
            frmSabtE.CheckBoxX1.Visible = False
            frmSabtE.lblShasi.Visible = False
            frmSabtE.txtNumShasi.Visible = True
            idV = DataGridView1.CurrentRow.Cells("ID").Value.ToString

            frmSabtE.txtDate.Text = DataGridView1.CurrentRow.Cells("Tarikh").Value.ToString
            frmSabtE.lblSaat.Text = DataGridView1.CurrentRow.Cells("Saat").Value.ToString
            frmSabtE.lblSerial.Text = DataGridView1.CurrentRow.Cells("Serial").Value.ToString
            frmSabtE.txtNumShasi.Text = DataGridView1.CurrentRow.Cells("numShasi").Value.ToString
            frmSabtE.txtNam.Text = DataGridView1.CurrentRow.Cells("NamFamil").Value.ToString
            frmSabtE.txtTell.Text = DataGridView1.CurrentRow.Cells("Tell").Value.ToString
            frmSabtE.txtNP1.Text = DataGridView1.CurrentRow.Cells("Pelak1").Value.ToString
            frmSabtE.txtNP2.Text = DataGridView1.CurrentRow.Cells("Pelak2").Value.ToString
            frmSabtE.txtNP3.Text = DataGridView1.CurrentRow.Cells("Pelak3").Value.ToString
            frmSabtE.txtNP4.Text = DataGridView1.CurrentRow.Cells("Pelak4").Value.ToString
            frmSabtE.TxtP.Text = DataGridView1.CurrentRow.Cells("Pelak5").Value.ToString
            frmSabtE.cmbNcar.Text = DataGridView1.CurrentRow.Cells("Ncar").Value.ToString
            frmSabtE.cmbNcolor.Text = DataGridView1.CurrentRow.Cells("Ncolor").Value.ToString
            frmSabtE.txtShBcolor.Text = DataGridView1.CurrentRow.Cells("shBcolor").Value.ToString
            frmSabtE.txtTovzihat.Text = DataGridView1.CurrentRow.Cells("Tovzihat").Value.ToString
            frmSabtE.txtMablagh.Text = DataGridView1.CurrentRow.Cells("MablaghD").Value.ToString
            frmSabtE.txtMablaghK.Text = DataGridView1.CurrentRow.Cells("MablaghDK").Value.ToString
            ' An empty TColor sets Taghyir to False and points fileDelet at ImgA.jpg. Otherwise
            ' the Tasavir image named after the row's Serial is copied, overwriting, to
            ' ImgVirayesh.jpg, and fileDelet points at that copy. File.Copy throws if the Serial
            ' image does not exist.
            If DataGridView1.CurrentRow.Cells("TColor").Value.ToString = "" Then
                Taghyir = False

                fileDelet = Application.StartupPath & "\Tasavir\ImgA.jpg"
            Else
                Taghyir = True
                fileDelet = Application.StartupPath & "\Tasavir\ImgVirayesh.jpg"
                File.Copy(Application.StartupPath & "\Tasavir\" & DataGridView1.CurrentRow.Cells("Serial").Value.ToString & ".jpg", fileDelet, True)
            End If

            ' The edit form opens as an MDI child of Main before this form closes.
            frmSabtE.MdiParent = Main
            frmSabtE.Show()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Image.FromStream needs its stream for the whole life of the image, so the MemoryStream is
    ''' left open here.
    ''' </summary>
    Public Function ConvertByteToImage(ByVal ImageByte() As Byte) As Image
        Dim MyMemoryStream As New MemoryStream(ImageByte)
        Dim myImage As Image = Image.FromStream(MyMemoryStream)
        Return myImage
    End Function
    ''' <summary>
    ''' Reads as many bytes as FileInfo reports for the file, using CInt, so the size has to fit in
    ''' an Integer.
    ''' </summary>
    Private Function ConvertImageToByte(ByVal ImageLocation As String) As Byte()
        Dim myFileStream As New FileStream(ImageLocation, FileMode.Open, FileAccess.Read)
        Dim myBinaryReader As New BinaryReader(myFileStream)
        Dim myImageByte() As Byte
        Dim myFileInfo As New IO.FileInfo(ImageLocation)
        Dim myFilelength As Long = myFileInfo.Length
        myImageByte = myBinaryReader.ReadBytes(CInt(myFilelength))
        Return myImageByte
    End Function

    Private Sub txtSerial_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerial.TextChanged
        If chkSr.CheckState = CheckState.Checked And sender.text <> "" Then
            ButtonX2.Enabled = True
        Else
            If chkNam.CheckState = CheckState.Checked Or chkTa.CheckState = CheckState.Checked Or chkPe.CheckState = CheckState.Checked Or chkNsh.CheckState = CheckState.Checked Then
                ButtonX2.Enabled = True
            Else
                ButtonX2.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.Load

    End Sub

    ''' <summary>
    ''' Unchecking clears the serial box so a later search ignores it.
    ''' </summary>
    Private Sub chkSr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSr.CheckedChanged
        If sender.CheckState = CheckState.Checked Then
            txtSerial.Enabled = True
            txtSerial.Focus()
        Else
            txtSerial.Text = ""
            txtSerial.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' The H key fills txtP3 with a fixed three-character text, raises MaxLength to 3 so it fits,
    ''' and moves focus to txtP2 directly. The length-1 auto-advance handler does not fire for three
    ''' characters. Any other key sets MaxLength back to 1.
    ''' </summary>
    Private Sub txtP3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtP3.KeyDown
        If e.KeyCode = Keys.H Then
            txtP3.MaxLength = 3
            txtP3.Text = "الف"
            txtP2.Focus()
        Else
            txtP3.MaxLength = 1
        End If
    End Sub

    ''' <summary>
    ''' txtP alone is enough to enable the search, matching the ButtonX2 branch that uses txtP when
    ''' txtP1 is empty.
    ''' </summary>
    Private Sub txtP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP.TextChanged
        If chkPe.CheckState = CheckState.Checked And txtP.Text <> "" Then
            ButtonX2.Enabled = True
        Else
            If chkNsh.CheckState = CheckState.Checked Or chkTa.CheckState = CheckState.Checked Or chkNam.CheckState = CheckState.Checked Or chkSr.CheckState = CheckState.Checked Then
                ButtonX2.Enabled = True
            Else
                ButtonX2.Enabled = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same reformatting as txtMablagh. Val keeps a leading minus, so a negative difference such as
    ''' -1500 shows as "-1,500".
    ''' </summary>
    Private Sub txtMablaghN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMablaghN.TextChanged
        sender.Text = Format(Val(sender.Text.Trim.Replace(",", "")), "#,0")
        sender.SelectionStart = sender.TextLength
        Dim A As Double
        A = CLng(Replace(sender.Text, ",", ""))
    End Sub

    Private Sub txtMablaghK_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMablaghK.TextChanged
        sender.Text = Format(Val(sender.Text.Trim.Replace(",", "")), "#,0")
        sender.SelectionStart = sender.TextLength
        Dim A As Double
        A = CLng(Replace(sender.Text, ",", ""))
    End Sub

End Class
