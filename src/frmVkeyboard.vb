' Changes the two captions of one key. The number taken from KeyName picks a pair of columns, b<n>
' and M<n>, in the keybordd table of a Jet database, and the two text boxes supply the new values.
' The save button stays disabled until both boxes hold text. Clicking it writes both values,
' copies the first into the matching shared variable K1 to k114, and closes the dialog. Closing
' the dialog in any way sets virayeshKeyboard and shows frmKeyboard again as a child of Main.
Imports System.Data.OleDb
Public Class frmVkeyboard

    Private Sub frmVkeyboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens and closes its own connection on each click, so no connection is held between saves.
    ''' The cached caption is updated only after the database write has returned without error.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim con As New OleDbConnection
        ' Application.StartupPath has no trailing separator, so Bank has to begin with one for the
        ' file path to resolve.
        con.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        con.Open()
        Dim com As New OleDbCommand
        com.Connection = con
        ' Characters 4 to 6 of KeyName become the column suffix. For a KeyName such as "btn12",
        ' Mid returns "12" and the statement sets b12 and M12. Column names cannot be passed as
        ' parameters, so the suffix is spliced in as text. There is no WHERE clause, so the two
        ' columns change on every row of the table.
        com.CommandText = "update keybordd set b" & Mid(KeyName, 4, 3) & "=@Keyy, M" & Mid(KeyName, 4, 3) & "=@KeyyM"
        ' OleDb binds parameters by position, not by name, so these two AddWithValue calls must
        ' stay in the order in which @Keyy and @KeyyM appear in the SQL.
        com.Parameters.AddWithValue("@Keyy", txtMatn.Text)
        com.Parameters.AddWithValue("@KeyyM", txtMatnN.Text)
        ' If this throws, the connection is closed but nothing below runs: the cached caption
        ' keeps its old value and the dialog stays open.
        Try
            com.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        ' The string from Mid is compared against integer cases, so "12" converts to 12 and
        ' matches Case 12. A suffix that isn't numeric throws here, after the database has already
        ' been written. A number outside 1 to 114 matches no case, so every cached caption stays
        ' as it was while the database holds the new text. Only txtMatn is cached; txtMatnN goes
        ' to the database alone.
        Select Case Mid(KeyName, 4, 3)
            Case 1
                K1 = txtMatn.Text
            Case 2
                K2 = txtMatn.Text
            Case 3
                K3 = txtMatn.Text
            Case 4
                K4 = txtMatn.Text
            Case 5
                K5 = txtMatn.Text
            Case 6
                K6 = txtMatn.Text
            Case 7
                k7 = txtMatn.Text
            Case 8
                k8 = txtMatn.Text
            Case 9
                k9 = txtMatn.Text
            Case 10
                k10 = txtMatn.Text
            Case 11
                k11 = txtMatn.Text
            Case 12
                k12 = txtMatn.Text
            Case 13
                k13 = txtMatn.Text
            Case 14
                k14 = txtMatn.Text
            Case 15
                k15 = txtMatn.Text
            Case 16
                k16 = txtMatn.Text
            Case 17
                k17 = txtMatn.Text

            Case 18
                k18 = txtMatn.Text

            Case 19
                k19 = txtMatn.Text

            Case 20
                k20 = txtMatn.Text

            Case 21
                K21 = txtMatn.Text

            Case 22
                K22 = txtMatn.Text

            Case 23
                K23 = txtMatn.Text

            Case 24
                K24 = txtMatn.Text

            Case 25
                K25 = txtMatn.Text

            Case 26
                K26 = txtMatn.Text

            Case 27
                k27 = txtMatn.Text

            Case 28
                k28 = txtMatn.Text

            Case 29
                k29 = txtMatn.Text

            Case 30
                k30 = txtMatn.Text
            Case 31
                k31 = txtMatn.Text
            Case 32
                k32 = txtMatn.Text

            Case 33
                k33 = txtMatn.Text

            Case 34
                k34 = txtMatn.Text

            Case 35
                k35 = txtMatn.Text

            Case 36
                k36 = txtMatn.Text
            Case 37
                k37 = txtMatn.Text

            Case 38
                k38 = txtMatn.Text

            Case 39
                k39 = txtMatn.Text

            Case 40
                k40 = txtMatn.Text

            Case 41
                K41 = txtMatn.Text

            Case 42
                K42 = txtMatn.Text

            Case 43
                K43 = txtMatn.Text

            Case 44
                K44 = txtMatn.Text

            Case 45
                K45 = txtMatn.Text

            Case 46
                K46 = txtMatn.Text

            Case 47
                k47 = txtMatn.Text

            Case 48
                k48 = txtMatn.Text

            Case 49
                k49 = txtMatn.Text

            Case 50
                k50 = txtMatn.Text

            Case 51
                k51 = txtMatn.Text

            Case 52
                k52 = txtMatn.Text

            Case 53
                k53 = txtMatn.Text

            Case 54
                k54 = txtMatn.Text

            Case 55
                k55 = txtMatn.Text

            Case 56
                k56 = txtMatn.Text

            Case 57
                k57 = txtMatn.Text

            Case 58
                k58 = txtMatn.Text

            Case 59
                k59 = txtMatn.Text

            Case 60
                k60 = txtMatn.Text

            Case 61
                K61 = txtMatn.Text

            Case 62
                K62 = txtMatn.Text

            Case 63
                K63 = txtMatn.Text
            Case 64
                K64 = txtMatn.Text

            Case 65
                K65 = txtMatn.Text

            Case 66
                K66 = txtMatn.Text

            Case 67
                k67 = txtMatn.Text

            Case 68
                k68 = txtMatn.Text

            Case 69
                k69 = txtMatn.Text

            Case 70
                k70 = txtMatn.Text

            Case 71
                k71 = txtMatn.Text

            Case 72
                k72 = txtMatn.Text

            Case 73
                k73 = txtMatn.Text

            Case 74
                k74 = txtMatn.Text

            Case 75
                k75 = txtMatn.Text

            Case 76
                k76 = txtMatn.Text

            Case 77
                k77 = txtMatn.Text

            Case 78
                k78 = txtMatn.Text

            Case 79
                k79 = txtMatn.Text

            Case 80
                k80 = txtMatn.Text

            Case 81
                K81 = txtMatn.Text

            Case 82
                K82 = txtMatn.Text

            Case 83
                K83 = txtMatn.Text

            Case 84
                K84 = txtMatn.Text

            Case 85
                K85 = txtMatn.Text

            Case 86
                K86 = txtMatn.Text

            Case 87
                k87 = txtMatn.Text

            Case 88
                k88 = txtMatn.Text

            Case 89
                k89 = txtMatn.Text

            Case 90
                k90 = txtMatn.Text

            Case 91
                k91 = txtMatn.Text

            Case 92
                k92 = txtMatn.Text

            Case 93
                k93 = txtMatn.Text

            Case 94
                k94 = txtMatn.Text

            Case 95
                k95 = txtMatn.Text

            Case 96
                k96 = txtMatn.Text

            Case 97
                k97 = txtMatn.Text

            Case 98
                k98 = txtMatn.Text

            Case 99
                k99 = txtMatn.Text

            Case 100
                k100 = txtMatn.Text

            Case 101
                K101 = txtMatn.Text

            Case 102
                K102 = txtMatn.Text

            Case 103
                K103 = txtMatn.Text

            Case 104
                K104 = txtMatn.Text

            Case 105
                K105 = txtMatn.Text
            Case 106
                K106 = txtMatn.Text

            Case 107
                k107 = txtMatn.Text

            Case 108
                k108 = txtMatn.Text

            Case 109
                k109 = txtMatn.Text

            Case 110
                k110 = txtMatn.Text

            Case 111
                k111 = txtMatn.Text

            Case 112
                k112 = txtMatn.Text

            Case 113
                k113 = txtMatn.Text

            Case 114
                k114 = txtMatn.Text


        End Select

        ' Closing raises the Closed event, whose handler brings frmKeyboard back.
        Me.Close()
    End Sub

    Private Sub txtMatn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMatn.TextChanged
        ' Both text handlers run the same test, so the button reflects whichever box changed last.
        ' Clearing either box disables it, so this button never saves an empty caption.
        If txtMatn.Text <> "" And txtMatnN.Text <> "" Then ButtonX1.Enabled = True Else ButtonX1.Enabled = False
    End Sub

    Private Sub txtMatnN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMatnN.TextChanged
        If txtMatn.Text <> "" And txtMatnN.Text <> "" Then ButtonX1.Enabled = True Else ButtonX1.Enabled = False
    End Sub

    ''' <summary>
    ''' Closed fires however the dialog is closed, including without saving. So frmKeyboard is shown
    ''' again in every case, and virayeshKeyboard is set to True even when nothing was written.
    ''' </summary>
    Private Sub frmVkeyboard_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        virayeshKeyboard = True
        frmKeyboard.MdiParent = Main
        frmKeyboard.Show()
    End Sub
End Class
