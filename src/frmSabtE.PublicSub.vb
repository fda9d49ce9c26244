' Manages the data-entry form's keyboard flow and stores a picture as a report image. Four plate
' boxes, txtNP1 to txtNP4, each pair with a label, lbl1 to lbl4, that shows while its box is
' empty, and the focus and click handlers keep that pairing by comparing control names. KeyPress
' handlers filter characters per box and chain Enter through txtNam, txtTell, txtNP4, txtNP3,
' txtNP2, txtNP1 and then cmbNcar. ImageGozaresh writes PictureBox1's image as BMP bytes into the
' ImgAsli table.
Imports System.Data.OleDb
Imports System.Drawing
Imports System.IO
Imports System.Drawing.Imaging
Partial Public Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Handlers take sender as Object, so Text, Name and the selection members are resolved at run
    ''' time. An empty box hides its label, while a filled box gets all its text selected so typing
    ''' replaces it.
    ''' </summary>
    Private Sub txtNP4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNP4.GotFocus, txtNP3.GotFocus, txtNP2.GotFocus, txtNP1.GotFocus
        If sender.text = "" Then
            Dim n As String = sender.name
            If n = "txtNP1" Then
                lbl1.Visible = False
            ElseIf n = "txtNP2" Then
                lbl2.Visible = False
            ElseIf n = "txtNP3" Then
                lbl3.Visible = False
            ElseIf n = "txtNP4" Then
                lbl4.Visible = False
            End If
        Else
            sender.SelectionStart = 0
            sender.SelectionLength = sender.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' Restores the label only when the box is left empty, undoing what the GotFocus handler hid.
    ''' </summary>
    Private Sub txtNP4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNP4.LostFocus, txtNP3.LostFocus, txtNP2.LostFocus, txtNP1.LostFocus
        Dim name As String = sender.name
        If sender.text = "" Then
            If name = "txtNP1" Then
                lbl1.Visible = True
            ElseIf name = "txtNP2" Then
                lbl2.Visible = True
            ElseIf name = "txtNP3" Then
                lbl3.Visible = True
            ElseIf name = "txtNP4" Then
                lbl4.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The test reads TxtP, not the clicked label's box, so while TxtP holds text a click neither
    ''' hides the label nor moves focus.
    ''' </summary>
    Private Sub lbl4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl4.Click, lbl3.Click, lbl2.Click, lbl1.Click
        Dim name As String = sender.Name
        If TxtP.Text = "" Then
            sender.visible = False
            If name = "lbl1" Then
                txtNP1.Focus()
            ElseIf name = "lbl2" Then
                txtNP2.Focus()
            ElseIf name = "lbl3" Then
                txtNP3.Focus()
            ElseIf name = "lbl4" Then
                txtNP4.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter only moves focus and is not marked handled. The list blocks lowercase Latin letters,
    ''' digits and punctuation, while uppercase Latin and Persian letters pass.
    ''' </summary>
    Private Sub txtNam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNam.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtTell.Focus()
        End If
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!1234567890~`@#$%^&*()_-+={[}]:;!><?/|\"
        ' Backspace skips the lookup so deletion always works.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on to the plate, which starts at txtNP4. Digits go through, as in the plate
    ''' boxes.
    ''' </summary>
    Private Sub txtTell_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTell.KeyPress
        ' Enter is passed on after the focus moves, since e.Handled is not set for it.
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtNP4.Focus()
        End If
        ' Latin letters of both cases, punctuation and Persian letters are blocked, so only digits
        ' and unlisted characters get through.
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Last plate box, so Enter leaves the plate for cmbNcar.
    ''' </summary>
    Private Sub txtNP1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNP1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbNcar.Focus()
        End If
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The list is the same as txtTell's, so this box takes digits.
    ''' </summary>
    Private Sub txtNP4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNP4.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtNP3.Focus()
        End If
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This box uses txtNam's list instead, so it refuses digits and lowercase Latin letters but
    ''' accepts letters, for example a Persian letter.
    ''' </summary>
    Private Sub txtNP3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNP3.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtNP2.Focus()
        End If
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!1234567890~`@#$%^&*()_-+={[}]:;!><?/|\"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same digit-only list as txtNP4. Enter steps on to txtNP1.
    ''' </summary>
    Private Sub txtNP2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNP2.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtNP1.Focus()
        End If
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar <> ChrW(Keys.Back) Then
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Attached but empty, so keys typed here are not filtered.
    ''' </summary>
    Private Sub txtShBcolor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtShBcolor.KeyPress

    End Sub

    Private Sub txtTovzihat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTovzihat.KeyPress
    End Sub
    ''' <summary>
    ''' Disabling the timer after focusing txtNam makes this run once per time the timer is enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtNam.Focus()
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Declares no return type and returns no value.
    ''' </summary>
    Public Function ImageGozaresh()
        Dim ms As New System.IO.MemoryStream()
        ' Any failure to save the image, such as no image being loaded, is swallowed. The stream
        ' then stays empty and a zero-length array is written.
        Try
            PictureBox1.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        Catch
        End Try
        Dim arrImage() As Byte = ms.ToArray
        ms.Close()
        ' The data source is the startup folder joined directly with Bank, so Bank has to supply
        ' the separator and the file name.
        Dim cn As New OleDb.OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim cm As New OleDb.OleDbCommand

        cn.Open()
        cm.Connection = cn
        ' The statement has no WHERE clause, so it sets imgGozaresh in every row of ImgAsli.
        cm.CommandText = "update ImgAsli set imgGozaresh=@imgGozaresh"
        ' OleDb matches parameters by position, not name, so this single parameter fills the
        ' single placeholder.
        cm.Parameters.Add("@imgGozaresh", OleDbType.Binary).Value = arrImage
        cm.ExecuteNonQuery()
        cn.Close()
    End Function

End Class
