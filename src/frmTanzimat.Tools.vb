' Implements the settings form's handlers: two check boxes kept in opposite states, adding user
' keys to eighteen slots of the keybordd table, backing up and restoring the Jet database with its
' Tasavir image folder, and opening frmKeyboard for editing. Key slots are tracked by the k97 to
' K114 values, which ButtonX1 fills strictly in order. Backup and restore both read their target
' folder from lblMasir, which ButtonX16 sets. ButtonX1 opens its own OleDb connection for each
' click.
Imports System.IO

Partial Public Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Reads every row of ImgAsli into a DataSet table named SabtC through a Jet connection.
    ''' </summary>
    Private Sub RptSurce()
        Dim strSQL As String
        Dim conn As OleDb.OleDbConnection
        Dim adp As OleDb.OleDbDataAdapter
        Dim ds As New DataSet

        ' Application.StartupPath has no trailing backslash, so Variabalss.Bank must begin with
        ' its own separator for this to form a valid path.
        conn = New OleDb.OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank)

        strSQL = "select * from ImgAsli"
        adp = New OleDb.OleDbDataAdapter(strSQL, conn)
        conn.Open()
        adp.Fill(ds, "SabtC")
        conn.Close()

    End Sub

    ''' <summary>
    ''' Keeps ChkA4 and ChkA5 opposite. Setting ChkA5 here raises its CheckedChanged, which sets
    ''' ChkA4 to the state it already has, so no further event fires and the pair settles.
    ''' </summary>
    Private Sub ChkA4_CheckedChanged(sender As Object, e As EventArgs) Handles ChkA4.CheckedChanged
        If sender.CheckState = CheckState.Checked Then
            ChkA5.CheckState = CheckState.Unchecked
        Else
            ChkA5.CheckState = CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Mirror of ChkA4_CheckedChanged, so a change on either box flips the other.
    ''' </summary>
    Private Sub ChkA5_CheckedChanged(sender As Object, e As EventArgs) Handles ChkA5.CheckedChanged
        If sender.CheckState = CheckState.Checked Then
            ChkA4.CheckState = CheckState.Unchecked
        Else
            ChkA4.CheckState = CheckState.Checked
        End If
    End Sub

    Private Sub t1_TextChanged(sender As Object, e As EventArgs) Handles t1.TextChanged

    End Sub

    Private Sub CheckBoxX1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX1.CheckedChanged
    End Sub

    ''' <summary>
    ''' Stores a new key in the first free slot. The k97 to K114 values are tested in order, and the
    ''' first empty one picks the columns bN (txtMatn text) and MN (txtMatnN text). For example,
    ''' with k97 and k98 set, b99 and M99 are written and k99 takes the text, so the next click
    ''' moves on to slot 100. The UPDATE has no WHERE clause, so it writes those columns in every
    ''' row.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        Dim con As New OleDb.OleDbConnection
        Dim Com As OleDb.OleDbCommand

        con.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank
        con.Open()
        Com = New OleDb.OleDbCommand
        Com.Connection = con
        If k97 = "" Then
            Com.CommandText = "update keybordd set b97=@Keyy, M97=@KeyyM"
            k97 = txtMatn.Text
        ElseIf k98 = "" Then
            Com.CommandText = "update keybordd set b98=@Keyy, M98=@KeyyM"
            k98 = txtMatn.Text
        ElseIf k99 = "" Then
            Com.CommandText = "update keybordd set b99=@Keyy, M99=@KeyyM"
            k99 = txtMatn.Text
        ElseIf k100 = "" Then
            Com.CommandText = "update keybordd set b100=@Keyy, M100=@KeyyM"
            k100 = txtMatn.Text
        ElseIf K101 = "" Then
            Com.CommandText = "update keybordd set b101=@Keyy, M101=@KeyyM"
            K101 = txtMatn.Text
        ElseIf K102 = "" Then
            Com.CommandText = "update keybordd set b102=@Keyy, M102=@KeyyM"
            K102 = txtMatn.Text
        ElseIf K103 = "" Then
            Com.CommandText = "update keybordd set b103=@Keyy, M103=@KeyyM"
            K103 = txtMatn.Text
        ElseIf K104 = "" Then
            Com.CommandText = "update keybordd set b104=@Keyy, M104=@KeyyM"
            K104 = txtMatn.Text
        ElseIf K105 = "" Then
            Com.CommandText = "update keybordd set b105=@Keyy, M105=@KeyyM"
            K105 = txtMatn.Text
        ElseIf K106 = "" Then
            Com.CommandText = "update keybordd set b106=@Keyy, M106=@KeyyM"
            K106 = txtMatn.Text
        ElseIf k107 = "" Then
            Com.CommandText = "update keybordd set b107=@Keyy, M107=@KeyyM"
            k107 = txtMatn.Text
        ElseIf k108 = "" Then
            Com.CommandText = "update keybordd set b108=@Keyy, M108=@KeyyM"
            k108 = txtMatn.Text
        ElseIf k109 = "" Then
            Com.CommandText = "update keybordd set b109=@Keyy, M109=@KeyyM"
            k109 = txtMatn.Text
        ElseIf k110 = "" Then
            Com.CommandText = "update keybordd set b110=@Keyy, M110=@KeyyM"
            k110 = txtMatn.Text
        ElseIf k111 = "" Then
            Com.CommandText = "update keybordd set b111=@Keyy, M111=@KeyyM"
            k111 = txtMatn.Text
        ElseIf k112 = "" Then
            Com.CommandText = "update keybordd set b112=@Keyy, M112=@KeyyM"
            k112 = txtMatn.Text
        ElseIf k113 = "" Then
            Com.CommandText = "update keybordd set b113=@Keyy, M113=@KeyyM"
            k113 = txtMatn.Text
        ElseIf k114 = "" Then
            Com.CommandText = "update keybordd set b114=@Keyy, M114=@KeyyM"
            k114 = txtMatn.Text
        Else
            ' All 18 slots are taken. The handler warns, closes the connection opened above and
            ' leaves without running a command.
            DevComponents.DotNetBar.MessageBoxEx.Show("شما قبلا 18 کلید به کیبورد اضافه کرده اید و دیگر نمی توانید کلیدی به کیبورد اضافه کنید", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
            con.Close()
            Exit Sub
        End If
        ' OleDb binds parameters by position, not name, so these must be added in the order @Keyy
        ' and @KeyyM appear in the command text.
        Com.Parameters.AddWithValue("@Keyy", txtMatn.Text)
        Com.Parameters.AddWithValue("@KeyyM", txtMatnN.Text)

        ' The connection is closed even if the update throws.
        Try
            Com.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        ' Clearing the boxes raises their TextChanged handlers, which disable ButtonX1 until both
        ' are filled again.
        txtMatn.Text = ""
        txtMatnN.Text = ""
    End Sub

    Private Sub ButtonX18_Click(sender As Object, e As EventArgs) Handles ButtonX18.Click
        Dim dfP As String = Application.StartupPath & "\Karshenasi.mdb"
        Dim dto As String = lblMasir.Text & "\Karshenasi.mdb"
        ' File.Copy below does not overwrite, so any earlier backup database and its Tasavir
        ' folder, where there is one, are removed first.
        If File.Exists(dto) = True Then
            If IO.Directory.Exists(lblMasir.Text & "\Tasavir\") Then IO.Directory.Delete(lblMasir.Text & "\Tasavir\", True)
            File.Delete(dto)
        End If
        If File.Exists(dfP) = True Then
            ' Images are copied before the database, so if this copy throws, no database file is
            ' written to the backup folder.
            My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\Tasavir", lblMasir.Text & "\Tasavir", True)
            File.Copy(dfP, dto)
            DevComponents.DotNetBar.MessageBoxEx.Show("پشتیبان گیری با موفقیت انجام شد", "پشتیبان گیری", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    ''' <summary>
    ''' lblMasir changes only when the dialog returns OK. Cancelling keeps the previous path.
    ''' </summary>
    Private Sub ButtonX16_Click(sender As Object, e As EventArgs) Handles ButtonX16.Click

        Dim FolderDialog As New FolderBrowserDialog

        FolderDialog.ShowNewFolderButton = True
        FolderDialog.Description = "لطفا مسیر پشتیبا گیری/بازگردای را انتخاب کنید"
        If FolderDialog.ShowDialog() = DialogResult.OK Then
            lblMasir.Text = FolderDialog.SelectedPath
        End If

    End Sub

    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        Dim dfP As String = Application.StartupPath & "\Karshenasi.mdb"
        Dim dto As String = lblMasir.Text & "\Karshenasi.mdb"
        ' A restore needs a backup database in the chosen folder. The local database, and the
        ' local images when the folder holds a Tasavir to replace them, are deleted before
        ' copying, because File.Copy would not overwrite them.
        If File.Exists(dto) = True Then
            If File.Exists(dfP) = True Then
                If IO.Directory.Exists(lblMasir.Text & "\Tasavir") Then IO.Directory.Delete(Application.StartupPath & "\Tasavir\", True)
                File.Delete(dfP)
            End If
            ' Images are restored only when the backup folder has a Tasavir. Otherwise the local
            ' images are left untouched.
            If IO.Directory.Exists(lblMasir.Text & "\Tasavir") Then My.Computer.FileSystem.CopyDirectory(lblMasir.Text & "\Tasavir", Application.StartupPath & "\Tasavir", True)
            File.Copy(dto, dfP)
            DevComponents.DotNetBar.MessageBoxEx.Show("بازگردانی با موفقیت انجام شد", "بازگردانی", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            DevComponents.DotNetBar.MessageBoxEx.Show("بانک اطلاعاتی در مسیر وارد شده موجود نیست", "بازگردانی", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub


    ''' <summary>
    ''' Calls TanzimatA5 when ChkA4 reads Checked and TanzimatA4 otherwise. ChkA5_Click uses the
    ''' reverse mapping, so with the boxes kept opposite, both pick the same routine for the same
    ''' pair of states.
    ''' </summary>
    Private Sub ChkA4_Click(sender As Object, e As EventArgs) Handles ChkA4.Click
        If sender.CheckState = CheckState.Checked Then
            TanzimatA5()
        Else
            TanzimatA4()
        End If
    End Sub

    Private Sub ChkA5_Click(sender As Object, e As EventArgs) Handles ChkA5.Click
        If sender.CheckState = CheckState.Checked Then
            TanzimatA4()
        Else
            TanzimatA5()
        End If
    End Sub

    ''' <summary>
    ''' The add button is enabled only while both key fields are non-empty. txtMatnN_TextChanged
    ''' applies the same rule, so editing either box re-evaluates it.
    ''' </summary>
    Private Sub txtMatn_TextChanged(sender As Object, e As EventArgs) Handles txtMatn.TextChanged
        If txtMatn.Text <> "" And txtMatnN.Text <> "" Then
            ButtonX1.Enabled = True
        Else
            ButtonX1.Enabled = False
        End If
    End Sub

    Private Sub txtMatnN_TextChanged(sender As Object, e As EventArgs) Handles txtMatnN.TextChanged
        If txtMatn.Text <> "" And txtMatnN.Text <> "" Then
            ButtonX1.Enabled = True
        Else
            ButtonX1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' virayeshKeyboard is set before Show, so the flag is already in place when frmKeyboard opens
    ''' as an MDI child of Main. This form then closes.
    ''' </summary>
    Private Sub ButtonX17_Click(sender As Object, e As EventArgs) Handles ButtonX17.Click
        virayeshKeyboard = True
        frmKeyboard.MdiParent = Main
        frmKeyboard.Show()
        Me.Close()
    End Sub

    Private Sub t56_TextChanged(sender As Object, e As EventArgs) Handles t56.TextChanged

    End Sub
End Class
