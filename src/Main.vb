''' <summary>
''' Main is the container window: each button opens frmShasi, frmSearch or frmTanzimat as a child
''' inside it, and closing it ends the whole process.
''' </summary>
Public Class Main

    Private Sub btnShasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShasi.Click
        ' MdiParent is set before Show, so the form's default instance opens inside Main; a repeat
        ' click reshows it while open.
        frmShasi.MdiParent = Me
        frmShasi.Show()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        frmSearch.MdiParent = Me
        frmSearch.Show()
    End Sub

    Private Sub btnTanzimat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTanzimat.Click
        frmTanzimat.MdiParent = Me
        frmTanzimat.Show()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ' Logo, the application's main form, stays hidden, so closing this window ends the program.
    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
End Class
