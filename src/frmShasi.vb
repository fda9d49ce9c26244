' Lets the user enter a value by button or Enter key, stores it in the shared shomareShasi, and
' reads table SabtC through a Jet OLE DB connection to set the shared SerialA. It then opens
' frmSabtE as an MDI child of Main, with Taghyir and virayesh set to False, and closes this form.
' The KeyPress handler also filters which characters reach the textbox.
Imports System.Data.OleDb
Public Class frmShasi

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtNuShasiV.Text <> "" Then
            ' shomareShasi is shared state that DataBand compares against the textbox before
            ' opening frmSabtE.
            shomareShasi = txtNuShasiV.Text
            DataBand()
        Else
            txtNuShasiV.Focus()
        End If

    End Sub
    Private Sub DataBand()
        Dim ds As New DataSet
        Dim con As OleDbConnection
        Dim DA As OleDbDataAdapter
        Dim SQL As String
        Dim lastRow As Integer


        '======Connection String============
        con = New OleDbConnection("provider=microsoft.jet.oledb.4.0;" & "data source=" & Application.StartupPath & Bank)

        '=========DataAdapter==============
        SQL = "select * from SabtC"
        DA = New OleDbDataAdapter(SQL, con)

        ' Fill opens and closes the connection itself when it is closed, so no explicit Open is
        ' needed here.
        DA.Fill(ds, "SabtC")
        Dim Dv As New DataView(ds.Tables("SabtC"))
        ' Sorting by ID makes the last row the one with the greatest ID. With IDs 3, 7 and 5, row
        ' ID 7 supplies Serial.
        Dv.Sort = "ID"
        Dim Dt As DataTable = Dv.ToTable
        If Dt.Rows.Count <> 0 Then
            lastRow = Dt.Rows.Count - 1
            SerialA = Dt.Rows(lastRow)("Serial").ToString

        Else
            ' An empty SabtC table yields 0.
            SerialA = 0
        End If


        If shomareShasi = txtNuShasiV.Text Then
            Tayid()
        End If


    End Sub
    Private Sub txtNuShasiV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNuShasiV.KeyPress
        ' Enter follows the same path as Button1.
        If e.KeyChar = ChrW(Keys.Enter) Then
            If txtNuShasiV.Text <> "" Then
                shomareShasi = txtNuShasiV.Text
                DataBand()
            Else
                txtNuShasiV.Focus()
            End If
        End If

        ' A key found here is swallowed, while digits, backspace and anything else pass through.
        ' Matching is case-sensitive.
        Dim blockedChars As String = "abcdefghijklmnopqrstuvwxyz~`@#$%^&*()_-={[}]:;'.><?|/\.!,÷پچجحخهعغفقثصضگکمنتالبیسشوئدذرزطظ؟ءأإؤژية»«آۀَُِّـ"
        If e.KeyChar = ChrW(Keys.Back) Then
            '~~~> Its a backspace
        ElseIf (blockedChars.IndexOf(e.KeyChar) = -1) Then
            '~~~> chars not in our list
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub Tayid()

        ' MdiParent must be set before Show for the form to open inside Main.
        frmSabtE.MdiParent = Main
        Taghyir = False
        virayesh = False
        frmSabtE.Show()
        Me.Close()

    End Sub
    Private Sub frmShasi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

   
    Private Sub txtNuShasiV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNuShasiV.TextChanged

    End Sub

    Private Sub Lab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
