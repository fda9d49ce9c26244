' Checks a code typed into the form against the value UpdCod. On a match it writes the code into
' the viewForm table and opens either frmVorod or Main, depending on the first row it read. The
' second button instead terminates the application.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Public Class frmUpdCod
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OleCn As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" + Application.StartupPath + Bank)
        Dim OleCm As New OleDbCommand
        Dim Tb As New DataTable

        OleCn.Open()
        OleCm.Connection = OleCn
        OleCm.CommandText = "SELECT * From viewForm"
        Tb.Load(OleCm.ExecuteReader)
        ' Empty input does nothing and shows no message.
        If txtUpdCod.Text = "" Then
        Else
            If txtUpdCod.Text = UpdCod Then
                Dim OleCn3 As New OleDbConnection
                OleCn3.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" + Application.StartupPath + Bank
                OleCn3.Open()
                Dim OleCm3 As New OleDbCommand
                OleCm3.Connection = OleCn3
                ' There is no WHERE clause, so every row of viewForm receives the entered code.
                OleCm3.CommandText = ("update viewForm set UpdateCode=@UpdateCode")
                OleCm3.Parameters.AddWithValue("@UpdateCode", txtUpdCod.Text)
                OleCm3.ExecuteNonQuery()
                OleCn3.Close()


                ' Reads the first row loaded before the update, so viewForm must hold at least one
                ' row. Column 5 being non-empty chooses frmVorod.
                If Tb.Rows(0)(5).ToString <> "" Then

                    frmVorod.Show()
                Else
                    Main.Show()
                    NAzemayeshi = False
                End If


                Me.Close()
            Else
                MessageBoxEx.Show(" کد تأیید وارد شده فاقد اعتبار است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtUpdCod.Focus()
            End If
        End If
    End Sub

    Private Sub frmUpdCod_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

    End Sub

    ''' <summary>
    ''' End stops the whole application, not only this form.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        End
    End Sub

    Private Sub frmUpdCod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without the control box, the form can only be left through its two buttons.
        Me.ControlBox = False
    End Sub
End Class
