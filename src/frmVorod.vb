Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Public Class frmVorod

    Private Sub frmVorod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The control box is hidden, so the form is left only through its buttons.
        Me.ControlBox = False
        Me.txtRamzv.Focus()

    End Sub

    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click

    End Sub

    ''' <summary>
    ''' Holding this button down turns masking off so the typed password shows; MouseUp puts the
    ''' asterisk back.
    ''' </summary>
    Private Sub ButtonX12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX12.MouseDown

        txtRamzv.PasswordChar = ""


    End Sub

    Private Sub ButtonX12_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonX12.MouseUp

        txtRamzv.PasswordChar = "*"
        ' Refocusing also reselects the whole text through the GotFocus handler.
        txtRamzv.Focus()


    End Sub

    ''' <summary>
    ''' End stops the whole application at once rather than just closing this form.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click

        End

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        If txtRamzv.Text = "" Then

            MessageBoxEx.Show("لطفا کلمه عبور را وارد نمائید", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtRamzv.Focus()

        Else

            vorod()

        End If

    End Sub

    ''' <summary>
    ''' Loads every row of viewForm and checks the text box only against the sixth column (index 5)
    ''' of the first row. A match closes this form and shows Main; a mismatch shows a warning; an
    ''' empty view does nothing.
    ''' </summary>
    Private Sub vorod()

        ' The database path is the startup folder joined directly with Variabalss.Bank.
        Dim con As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank)
        Dim cmd As New OleDbCommand
        Dim plist As New DataTable
        Dim bp As OleDbDataReader

        con.Open()
        cmd.Connection = con
        cmd.CommandText = "SELECT * From viewForm"

        bp = cmd.ExecuteReader
        plist.Load(bp)

        If plist.Rows.Count > 0 Then

            If txtRamzv.Text = plist.Rows(0)(5).ToString Then

                Me.Close()
                Main.Show()

            Else

                MessageBoxEx.Show("کلمه عبور وارد شده فاقد اعتبار است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)

                txtRamzv.Focus()

            End If

        End If

        con.Close()

    End Sub

    Private Sub txtRamzv_TextChanged(ByVal sender As System.Object, ByVal e2 As System.EventArgs) Handles txtRamzv.TextChanged

    End Sub

    Private Sub txtRamzv_GotFocus(ByVal sender As System.Object, ByVal e2 As System.EventArgs) Handles txtRamzv.GotFocus

        ' Selecting all text on focus lets a retry overwrite the old entry; sender is used
        ' late-bound.
        sender.SelectionStart = 0
        sender.SelectionLength = sender.Text.Length

    End Sub

    Private Sub txtRamzv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRamzv.KeyPress

        ' Enter calls vorod directly, without the empty-text check that ButtonX1_Click makes.
        If e.KeyChar = ChrW(Keys.Enter) Then

            vorod()

        End If

    End Sub

    Private Sub frmVorod_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        Me.ShowInTaskbar = False

    End Sub
End Class
