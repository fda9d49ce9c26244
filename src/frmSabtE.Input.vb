' Manages keyboard and focus behaviour for the entry form. Enter moves focus from TxtP to cmbNcar,
' then to cmbNcolor, then to txtShBcolor, and from either amount box to txtNam. The amount boxes
' swallow listed letters and symbols, and entering or clicking txtMablaghK selects all its text.
' Typing in cmbNcar or cmbNcolor changes which buttons are visible, but only while CarN or ColorN
' is empty.
Partial Public Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Private Sub TxtP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtP.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then

            Me.cmbNcar.Focus()
        End If

    End Sub


    Private Sub TxtP_GotFocus( _
   ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtP.GotFocus
        ' sender is late-bound, so Text and the selection members resolve at run time; lblP is
        ' hidden while the empty box has focus and reappears in LostFocus if it is still empty.
        If sender.text = "" Then
            Me.lblP.Visible = False
        Else
            sender.SelectionStart = 0
            sender.SelectionLength = sender.Text.Length()
        End If
    End Sub
    Private Sub TxtP_LostFocus( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtP.LostFocus
        If sender.text = "" Then
            Me.lblP.Visible = True
        End If
    End Sub
    Private Sub txtMablaghK_GotFocus( _
  ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMablaghK.GotFocus

        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length()
    End Sub
    ''' <summary>
    ''' Shared by txtMablaghK and txtMablagh, so Enter in either box moves to txtNam.
    ''' </summary>
    Private Sub txtMablaghK_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMablaghK.KeyPress, txtMablagh.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then

            Me.txtNam.Focus()
        End If
        ' Backspace is always allowed; any other key found in this list is swallowed, so digits
        ' and keys not listed, such as Enter, still reach the box.
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ~`@#$%^&*()_-={[}]:;'.><?| /\" & Chr(46) & "!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ+"
        If e.KeyChar = ChrW(Keys.Back) Then

        Else
            ' IndexOf returns -1 for absent characters, so '7' passes while 'a' sets Handled and
            ' is dropped.
            If blockedChars.IndexOf(e.KeyChar) <> -1 Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub txtMablaghK_Click( _
  ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMablaghK.Click
        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length()

    End Sub


    Private Sub cmbNcar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNcar.TextChanged
        ' ButtonX5 follows whether the text is empty, but ButtonX12 and ButtonX13 are only hidden
        ' here, never shown again.
        If CarN = "" Then

            If cmbNcar.Text <> "" Then

                Me.ButtonX12.Visible = False
                Me.ButtonX13.Visible = False
                ButtonX5.Visible = True
            Else
                ButtonX5.Visible = False
            End If
        End If
    End Sub

    Private Sub cmbNcolor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNcolor.TextChanged
        ' ButtonX6 follows whether the text is empty, while ButtonX10 and ButtonX11 are only
        ' hidden here, never restored.
        If ColorN = "" Then

            If cmbNcolor.Text <> "" Then

                Me.ButtonX10.Visible = False
                Me.ButtonX11.Visible = False
                ButtonX6.Visible = True
            Else
                ButtonX6.Visible = False
            End If
        End If
    End Sub

    ' Enter moves on from the plate along cmbNcar, cmbNcolor and the findings box.
    Private Sub cmbNcar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbNcar.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbNcolor.Focus()
        End If
    End Sub

    Private Sub cmbNcolor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbNcolor.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtShBcolor.Focus()
        End If
    End Sub
End Class
