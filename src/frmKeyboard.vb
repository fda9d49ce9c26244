Imports System.Data.OleDb
''' <summary>
''' On-screen keyboard of 114 keys btn1..btn114 with the captions K1..k114. With virayeshKeyboard
''' set a click opens frmVkeyboard for that key; otherwise it types the key's M text into the
''' findings box of frmSabtE.
''' </summary>
Public Class frmKeyboard

    Private Sub frmKeyboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 1 To 114
            Dim btn As New DevComponents.DotNetBar.ButtonX
            btn.Name = "btn" & i
            ' K1..k114 are fields of Variabalss that differ only in case, so they are found by name.
            btn.Text = GetType(Variabalss).GetField("K" & i, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.IgnoreCase).GetValue(Nothing)
            btn.Size = New Size(58, 40)
            btn.Location = New Point(4 + ((i - 1) Mod 19) * 60, 4 + ((i - 1) \ 19) * 43)
            AddHandler btn.Click, AddressOf btn_Click
            Me.Controls.Add(btn)
        Next
        ' The form holds all six rows of keys, whatever size the font scaling left it.
        Me.ClientSize = New Size(4 + 19 * 60, 4 + 6 * 43)
    End Sub

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim con As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim com As New OleDbCommand
        Dim Tb As New DataTable
        con.Open()
        com.Connection = con
        com.CommandText = "SELECT * From Keybordd"
        Tb.Load(com.ExecuteReader)
        con.Close()
        Dim Matn As String = Tb.Rows(0).Item("M" & Mid(sender.Name, 4, 3)).ToString
        If virayeshKeyboard = True Then
            KeyName = sender.Name
            frmVkeyboard.txtMatn.Text = sender.Text
            frmVkeyboard.txtMatnN.Text = Matn
            frmVkeyboard.MdiParent = Main
            frmVkeyboard.Show()
            Me.Close()
        Else
            frmSabtE.txtShBcolor.Text &= Matn
        End If
    End Sub
End Class
