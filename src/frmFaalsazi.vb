Imports System.Data.OleDb
Imports DevComponents.DotNetBar
''' <summary>
''' Checks an entered activation code against CodeS, writes it into viewForm, then opens frmUpdCod,
''' frmVorod or Main, chosen from viewForm's first row; ButtonX3 ends the process.
''' </summary>
Public Class frmFaalsazi
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OleCn As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" + Application.StartupPath + Bank)
        Dim OleCm As New OleDbCommand
        Dim Tb As New DataTable

        OleCn.Open()
        OleCm.Connection = OleCn
        OleCm.CommandText = "SELECT * From viewForm"
        ' Tb is read before the update, and the routing needs at least one row.
        Tb.Load(OleCm.ExecuteReader)
        OleCn.Close()
        ' Empty input does nothing and shows no warning.
        If txtCodeF.Text = "" Then
        ElseIf txtCodeF.Text = CodeS Then
            ' With no WHERE clause, every row of viewForm gets the code.
            OleCm.CommandText = "update viewForm set CodeF=@CodeF"
            OleCm.Parameters.AddWithValue("@CodeF", txtCodeF.Text)
            OleCn.Open()
            OleCm.ExecuteNonQuery()
            OleCn.Close()
            ' The same routing as Logo.StartM once the activation code matches.
            If Tb.Rows(0).Item("UpdateCode").ToString <> UpdCod Then
                frmUpdCod.Show()
            ElseIf Tb.Rows(0)(5).ToString <> "" Then
                frmVorod.Show()
            Else
                Main.Show()
            End If
            Me.Close()
        Else
            MessageBoxEx.Show("کد فعالسازی وارد شده فاقد اعتبار است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtCodeF.Focus()
        End If
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        End
    End Sub

    Private Sub frmFaalsazi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The request code of this machine, to be sent for an activation code.
        txtSText2.Text = SText2
        ' Without the control box, the window is left only by a valid code or ButtonX3.
        Me.ControlBox = False
    End Sub
End Class
