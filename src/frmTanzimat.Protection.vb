Imports System.Drawing.Text
Partial Public Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Opens the shared GroupJ panel in add mode: the save button is shown, the delete button is
    ''' hidden, and the confirmation box with its label is shown so the new password is typed twice.
    ''' Edit and delete are disabled so that only one password panel is active at a time. passE is
    ''' left unchanged here; the delete and cancel paths leave it False.
    ''' </summary>
    Private Sub btnJadid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJadid.Click
        Me.GroupJ.Text = "افزودن کلمه عبور"
        Me.btnSabtJ.Visible = True
        Me.btnDel.Visible = False
        Me.GroupJ.Visible = True
        Me.btnEdit.Enabled = False
        Me.btnDelet.Enabled = False
        Me.txtRamzt.Visible = True
        Me.LabelX8.Visible = True
        txtRamz1.Focus()
    End Sub

    ''' <summary>
    ''' Opens the separate GroupT panel for changing the password, which takes the old password, the
    ''' new one and its repeat. passE is cleared so the cancel and Enter-key handlers do not treat
    ''' the form as being in delete mode.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        passE = False
        Me.GroupT.Text = "تغییر کلمه عبور"
        Me.GroupT.Visible = True
        Me.btnJadid.Enabled = False
        Me.btnDelet.Enabled = False
        Me.txtRamzTTF.Focus()
    End Sub

    ''' <summary>
    ''' Reuses the GroupJ panel in delete mode. passE is set to True, and the cancel handler and the
    ''' Enter handler of txtRamz1 both read it to tell delete apart from add. The confirmation box
    ''' and both reveal buttons are hidden, so only the current password is asked for.
    ''' </summary>
    Private Sub btnDelet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelet.Click
        passE = True
        Me.GroupJ.Text = "حذف کلمه عبور"
        Me.btnSabtJ.Visible = False
        Me.btnDel.Visible = True
        Me.GroupJ.Visible = True
        Me.btnJadid.Enabled = False
        Me.btnEdit.Enabled = False

        Me.txtRamzt.Visible = False
        Me.LabelX8.Visible = False
        Me.ButtonX10.Visible = False
        Me.ButtonX11.Visible = False
        Me.txtRamz1.Focus()
    End Sub

    ''' <summary>
    ''' Cancels the GroupJ panel and uses passE to restore the buttons for the mode that was
    ''' cancelled. Leaving delete mode means a password still exists, so edit and delete come back
    ''' on and new stays off. Leaving add mode means none was saved, so only new is enabled. Both
    ''' branches reset passE and show the reveal buttons again, because delete mode hid them.
    ''' </summary>
    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        If passE = True Then
            Me.GroupJ.Visible = False
            Me.btnJadid.Enabled = False
            Me.btnEdit.Enabled = True
            Me.btnDelet.Enabled = True
            passE = False
            Me.ButtonX10.Visible = True
            Me.ButtonX11.Visible = True

        Else
            Me.GroupJ.Visible = False
            Me.btnJadid.Enabled = True
            Me.btnEdit.Enabled = False
            Me.btnDelet.Enabled = False
            passE = False
            Me.ButtonX10.Visible = True
            Me.ButtonX11.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Cancels the change panel. It assumes a password exists, so edit and delete are re-enabled
    ''' and new stays disabled. The three boxes are cleared so old text does not show up the next
    ''' time the panel opens.
    ''' </summary>
    Private Sub ButtonX9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX9.Click
        passE = False
        Me.GroupT.Visible = False
        Me.btnEdit.Enabled = True
        Me.btnDelet.Enabled = True
        Me.btnJadid.Enabled = False
        Me.txtRamzTTF.Text = ""
        Me.txtRamzTTJ.Text = ""
        Me.txtRamzTTT.Text = ""

    End Sub

    ''' <summary>
    ''' Deletes the password only when the typed text equals the cached Variabalss.RamzFeli. The
    ''' statement has no WHERE clause, so Ramz is set to the empty string on every row of viewForm.
    ''' Variabalss.RamzFeli is not touched here. Afterward the button states match the no-password
    ''' case used by the add-mode cancel: only new is enabled.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If Me.txtRamz1.Text = Variabalss.RamzFeli Then
            Dim Cmd As System.Data.OleDb.OleDbCommand
            Dim CN As System.Data.OleDb.OleDbConnection

            CN = New System.Data.OleDb.OleDbConnection
            ' The database path is the application startup folder joined directly to
            ' Variabalss.Bank, with no separator added, so Bank must carry its own leading
            ' separator.
            CN.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank
            CN.Open()

            Cmd = New System.Data.OleDb.OleDbCommand
            Cmd.Connection = CN
            Cmd.CommandText = "update viewForm set Ramz=@Ramz"
            Cmd.Parameters.AddWithValue("@Ramz", "")
            ' Open runs before the Try, and the Finally closes the connection even when
            ' ExecuteNonQuery throws. In that case the exception escapes before the success
            ' message and the button reset.
            Try
                Cmd.ExecuteNonQuery()
            Finally
                CN.Close()
            End Try
            DevComponents.DotNetBar.MessageBoxEx.Show("کلمه عبور با موفقیت حذف شد", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Me.GroupJ.Visible = False
            Me.btnEdit.Enabled = False
            Me.btnDelet.Enabled = False
            Me.btnJadid.Enabled = True
            Me.ButtonX10.Visible = True
            Me.ButtonX11.Visible = True
            Me.txtRamz1.Text = ""
        Else
            DevComponents.DotNetBar.MessageBoxEx.Show("کلمه عبور صحیح نمی باشد", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Saves a new password only when both boxes match exactly. For example, "abc" against "abd"
    ''' shows a warning and returns focus to the first box. "abc" against "abc" writes the value to
    ''' Ramz on every row of viewForm and caches it in Variabalss.RamzFeli, and later delete and
    ''' change checks compare against that cache.
    ''' </summary>
    Private Sub btnSabtJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSabtJ.Click
        If Not txtRamzt.Text = txtRamz1.Text Then
            DevComponents.DotNetBar.MessageBoxEx.Show("کلمه عبور با تکرار آن همخوانی ندارد", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtRamz1.Focus()
        Else
            Dim Cmd As System.Data.OleDb.OleDbCommand
            Dim CN As System.Data.OleDb.OleDbConnection

            CN = New System.Data.OleDb.OleDbConnection
            CN.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank
            CN.Open()

            Cmd = New System.Data.OleDb.OleDbCommand
            Cmd.Connection = CN
            Cmd.CommandText = "update viewForm set Ramz=@Ramz"
            Cmd.Parameters.AddWithValue("@Ramz", txtRamz1.Text)
            Try
                Cmd.ExecuteNonQuery()
            Finally
                CN.Close()
            End Try
            ' The cache is updated only after the update has run without throwing, so the
            ' in-memory password follows what was written.
            Variabalss.RamzFeli = txtRamz1.Text
            DevComponents.DotNetBar.MessageBoxEx.Show("کلمه عبور با موفقیت ثبت شد", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After a successful save the form switches to the password-exists state: edit and
            ' delete are enabled and new is disabled. Both boxes are cleared.
            Me.GroupJ.Visible = False
            Me.btnEdit.Enabled = True
            Me.btnDelet.Enabled = True
            Me.btnJadid.Enabled = False
            Me.ButtonX10.Visible = True
            Me.ButtonX11.Visible = True
            Me.txtRamz1.Text = ""
            Me.txtRamzt.Text = ""
        End If
    End Sub

    Private Sub txtRamz1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRamz1.TextChanged

    End Sub

    Private Sub txtRamz1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRamz1.KeyPress
        ' Enter moves from the first box to the confirmation box only outside delete mode, because
        ' that box is hidden when passE is True.
        If e.KeyChar = ChrW(Keys.Enter) And passE = False Then
            Me.txtRamzt.Focus()
        End If
    End Sub

    Private Sub txtRamzt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRamzt.TextChanged

    End Sub

    Private Sub txtRamz1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRamz1.LostFocus

    End Sub

    ''' <summary>
    ''' One handler serves both GroupJ boxes. sender is an untyped Object, so the selection
    ''' properties are resolved at run time. Selecting the whole text means the next keystroke
    ''' replaces it. For example, with "1234" in the box, SelectionStart becomes 0 and
    ''' SelectionLength becomes 4.
    ''' </summary>
    Private Sub txtRamz1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRamzt.GotFocus, txtRamz1.GotFocus
        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length
    End Sub

    Private Sub txtRamzTTF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRamzTTF.TextChanged

    End Sub

    ''' <summary>
    ''' Enter in the confirmation box sends focus back to the first box, so the two boxes form a
    ''' loop rather than leading on to the save button.
    ''' </summary>
    Private Sub txtRamzt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRamzt.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtRamz1.Focus()
        End If
    End Sub

    Private Sub txtRamzTTF_RegionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRamzTTF.RegionChanged

    End Sub

    ''' <summary>
    ''' Enter steps through the change panel in a fixed cycle: old password, then new, then repeat,
    ''' then back to old, through this handler and the two after it.
    ''' </summary>
    Private Sub txtRamzTTF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRamzTTF.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtRamzTTJ.Focus()
        End If
    End Sub

    Private Sub txtRamzTTJ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRamzTTJ.TextChanged

    End Sub

    Private Sub txtRamzTTJ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRamzTTJ.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtRamzTTT.Focus()
        End If
    End Sub

    Private Sub txtRamzTTT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRamzTTT.TextChanged

    End Sub

    Private Sub txtRamzTTT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRamzTTT.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.txtRamzTTF.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shared select-all handler for the three change-panel boxes. It works the same way as the
    ''' GroupJ handler above.
    ''' </summary>
    Private Sub txtRamzTTF_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRamzTTT.GotFocus, txtRamzTTJ.GotFocus, txtRamzTTF.GotFocus
        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length
    End Sub

    ''' <summary>
    ''' Two checks run in order. The old password must equal the cached Variabalss.RamzFeli, or
    ''' focus returns to the old box. Then the new password and its repeat must match, or focus
    ''' returns to the new box. Only when both pass is the new value written to every viewForm row
    ''' and copied into the cache.
    ''' </summary>
    Private Sub btnSabtT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSabtT.Click
        If Me.txtRamzTTF.Text = Variabalss.RamzFeli Then
            If Not Me.txtRamzTTJ.Text = Me.txtRamzTTT.Text Then
                DevComponents.DotNetBar.MessageBoxEx.Show("کلمه عبور با تکرار آن همخوانی ندارد", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtRamzTTJ.Focus()
            Else
                Dim Cmd As System.Data.OleDb.OleDbCommand
                Dim CN As System.Data.OleDb.OleDbConnection

                CN = New System.Data.OleDb.OleDbConnection
                CN.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank
                CN.Open()

                Cmd = New System.Data.OleDb.OleDbCommand
                Cmd.Connection = CN
                Cmd.CommandText = "update viewForm set Ramz=@Ramz"
                Cmd.Parameters.AddWithValue("@Ramz", txtRamzTTJ.Text)
                Try
                    Cmd.ExecuteNonQuery()
                Finally
                    CN.Close()
                End Try
                Variabalss.RamzFeli = txtRamzTTJ.Text
                DevComponents.DotNetBar.MessageBoxEx.Show("کلمه عبور با موفقیت تغییر داده شد", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.GroupT.Visible = False
                Me.btnEdit.Enabled = True
                Me.btnDelet.Enabled = True
                Me.btnJadid.Enabled = False
                ' All three boxes are cleared so that no typed password stays in the panel after
                ' it is hidden.
                Me.txtRamzTTF.Text = ""
                Me.txtRamzTTJ.Text = ""
                Me.txtRamzTTT.Text = ""
            End If

        Else
            DevComponents.DotNetBar.MessageBoxEx.Show("کلمه عبور قبلی اشتباه وارد شده است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtRamzTTF.Focus()
        End If
    End Sub

    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click

    End Sub

    ''' <summary>
    ''' Shows the first box in plain text only while the mouse button is held down. Assigning an
    ''' empty string to a Char property gives the null character in Visual Basic, which turns
    ''' masking off.
    ''' </summary>
    Private Sub ButtonX10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX10.MouseDown
        Me.txtRamz1.PasswordChar = ""
    End Sub

    ''' <summary>
    ''' Restores the asterisk mask on release and puts focus back in the box, so typing can continue
    ''' after the button took focus.
    ''' </summary>
    Private Sub ButtonX10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX10.MouseUp
        Me.txtRamz1.PasswordChar = "*"
        Me.txtRamz1.Focus()
    End Sub

    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click

    End Sub

    ''' <summary>
    ''' Hold-to-reveal for the confirmation box. It follows the same MouseDown and MouseUp pairing
    ''' as ButtonX10.
    ''' </summary>
    Private Sub ButtonX11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX11.MouseDown
        Me.txtRamzt.PasswordChar = ""
    End Sub

    Private Sub ButtonX11_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX11.MouseUp
        Me.txtRamzt.PasswordChar = "*"
        Me.txtRamzt.Focus()
    End Sub

    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click

    End Sub

    ''' <summary>
    ''' Hold-to-reveal for the old-password box of the change panel. The matching MouseUp handler
    ''' re-masks the box and refocuses it.
    ''' </summary>
    Private Sub ButtonX12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX12.MouseDown
        Me.txtRamzTTF.PasswordChar = ""
    End Sub

    Private Sub ButtonX12_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX12.MouseUp
        Me.txtRamzTTF.PasswordChar = "*"
        Me.txtRamzTTF.Focus()
    End Sub

    Private Sub ButtonX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX13.Click

    End Sub

    ''' <summary>
    ''' Hold-to-reveal for the new-password box of the change panel.
    ''' </summary>
    Private Sub ButtonX13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX13.MouseDown
        Me.txtRamzTTJ.PasswordChar = ""
    End Sub

    Private Sub ButtonX13_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX13.MouseUp
        Me.txtRamzTTJ.PasswordChar = "*"
        Me.txtRamzTTJ.Focus()
    End Sub

    Private Sub ButtonX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX14.Click

    End Sub

    ''' <summary>
    ''' Hold-to-reveal for the repeat box of the change panel.
    ''' </summary>
    Private Sub ButtonX14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX14.MouseDown
        Me.txtRamzTTT.PasswordChar = ""
    End Sub

    Private Sub ButtonX14_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX14.MouseUp
        Me.txtRamzTTT.PasswordChar = "*"
        Me.txtRamzTTT.Focus()
    End Sub

    ''' <summary>
    ''' Fills eleven font lists with the names of the installed font families, in the order the
    ''' collection returns them. Each list is cleared first, so calling this again does not add
    ''' duplicate names. After filling, every list selects its first entry, which raises each list's
    ''' selection-changed handling once.
    ''' </summary>
    Private Sub fontA()
        Dim installedFontCollecyion As InstalledFontCollection = New InstalledFontCollection
        lstFont1.Items.Clear()
        lstFont2.Items.Clear()
        lstFont3.Items.Clear()
        lstFont4.Items.Clear()
        lstFont5.Items.Clear()
        lstFont6.Items.Clear()
        lstFont7.Items.Clear()
        lstFont8.Items.Clear()
        lstFont9.Items.Clear()
        lstFont11.Items.Clear()
        lstFont12.Items.Clear()
        ' Every family is added to all eleven lists in the same pass, so the lists hold the same
        ' names at the same positions.
        For Each j As FontFamily In installedFontCollecyion.Families
            Me.lstFont1.Items.Add(j.Name)
            Me.lstFont2.Items.Add(j.Name)
            Me.lstFont3.Items.Add(j.Name)
            Me.lstFont4.Items.Add(j.Name)
            Me.lstFont5.Items.Add(j.Name)
            Me.lstFont6.Items.Add(j.Name)
            Me.lstFont7.Items.Add(j.Name)
            Me.lstFont8.Items.Add(j.Name)
            Me.lstFont9.Items.Add(j.Name)
            Me.lstFont11.Items.Add(j.Name)
            Me.lstFont12.Items.Add(j.Name)
        Next
        Me.lstFont1.SelectedIndex = 0
        Me.lstFont2.SelectedIndex = 0
        Me.lstFont3.SelectedIndex = 0
        Me.lstFont4.SelectedIndex = 0
        Me.lstFont5.SelectedIndex = 0
        Me.lstFont6.SelectedIndex = 0
        Me.lstFont7.SelectedIndex = 0
        Me.lstFont8.SelectedIndex = 0
        Me.lstFont9.SelectedIndex = 0
        Me.lstFont11.SelectedIndex = 0
        Me.lstFont12.SelectedIndex = 0
    End Sub
End Class
