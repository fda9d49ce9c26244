Imports System.IO

''' <summary>The update code, the login, the Main window and the cm/twips conversion at start-up.</summary>
Public Class AccessTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so Fresh runs again before every
    ''' test in this class.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub UpdateCodeIgnoresEmptyAndRefusesWrong()
        ' Adds the UpdateCode column so that the test can later read back whether anything was
        ' written to it.
        Query("ALTER TABLE viewForm ADD COLUMN UpdateCode TEXT")
        ' Clicking with the code box empty must yield no texts from Boxes. The wrong code "123"
        ' must yield exactly one, and frmUpdCod must stay visible afterwards.
        Assert.Empty(Boxes(Sub()
                               Forms.frmUpdCod.Show()
                               Forms.frmUpdCod.Button1.PerformClick()
                           End Sub))
        Assert.Single(Boxes(Sub()
                                Forms.frmUpdCod.txtUpdCod.Text = "123"
                                Forms.frmUpdCod.Button1.PerformClick()
                            End Sub))
        OnUi(Sub() Assert.True(Forms.frmUpdCod.Visible))
        ' The column is still empty, so neither the empty code nor the refused code was stored.
        Assert.Equal("", Query("SELECT UpdateCode FROM viewForm").Rows(0)(0).ToString())
    End Sub

    <Fact>
    Public Sub LoginWarnsOnEmptyAndWrongThenOpensMain()
        Query("UPDATE viewForm SET Ramz = 'p4ss'")
        OnUi(Sub()
                 Forms.frmVorod.Show()
                 Dim f = Forms.frmVorod
                 ' While ButtonX12 is held down, PasswordChar is ChrW(0), which shows the password
                 ' as plain text. Releasing the button restores the asterisk.
                 Raise(f.ButtonX12, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                 Assert.Equal(ChrW(0), f.txtRamzv.PasswordChar)
                 Raise(f.ButtonX12, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                 Assert.Equal("*"c, f.txtRamzv.PasswordChar)
             End Sub)
        ' An empty password and a wrong password each give exactly one text, and Main stays hidden
        ' after both.
        For Each wrong In {"", "pass"}
            Dim texts = Boxes(Sub()
                                  Forms.frmVorod.txtRamzv.Text = wrong
                                  Forms.frmVorod.ButtonX1.PerformClick()
                              End Sub)
            Assert.Single(texts)
            OnUi(Sub() Assert.False(Forms.Main.Visible))
        Next
        ' The stored password gives no text, shows Main and closes the login form, so OpenForm
        ' finds no frmVorod.
        Assert.Empty(Boxes(Sub()
                               Forms.frmVorod.txtRamzv.Text = "p4ss"
                               Forms.frmVorod.ButtonX1.PerformClick()
                           End Sub))
        OnUi(Sub()
                 Assert.True(Forms.Main.Visible)
                 Assert.Null(OpenForm(Of Karshenasi.frmVorod)())
             End Sub)
    End Sub

    <Fact>
    Public Sub MainShowsCentreAndBackgroundAndOpensItsChildren()
        ' A 3×2 PNG is stored as ImageBack so that its size can be recognised on Main's
        ' BackgroundImage after Start.
        Dim ms As New MemoryStream
        Dim bmp As New Bitmap(3, 2)
        bmp.Save(ms, Imaging.ImageFormat.Png)
        Query("UPDATE viewForm SET NamMarkaz = 'Centre X', ImageBack = ?", ms.ToArray())
        OnUi(Sub() Start())
        ' Each of the three buttons must open its own child with Main as its MdiParent, and must
        ' leave the child visible. The child's Name labels a failing assertion.
        Boxes(Sub()
                  Dim main = Forms.Main
                  Assert.Equal("Centre X", main.btnNamN.Text)
                  Assert.Equal(New Size(3, 2), main.BackgroundImage.Size)
                  main.Show()
                  main.btnShasi.PerformClick()
                  main.btnSearch.PerformClick()
                  main.btnTanzimat.PerformClick()
                  For Each child As Form In {Forms.frmShasi, Forms.frmSearch, Forms.frmTanzimat}
                      Assert.Same(main, child.MdiParent)
                      Assert.True(child.Visible, child.Name)
                  Next
              End Sub)
    End Sub

    ''' <summary>Below 30 the stored values are cm and become twips; from 30 on they are twips, stored back in cm, the new t11/t12 defaults too.</summary>
    <Fact>
    Public Sub StartConvertsLayoutBetweenCmAndTwips()
        ' All three values are below 30, so each is multiplied by 500: 3 → 1500, 25 → 12500 and
        ' 0.5 → 250 twips.
        Query("UPDATE viewForm SET t1Top = '3', t1Left = '25', t10Heigth = '0.5'")
        OnUi(Sub()
                 Start()
                 Assert.Equal(1500.0, Val(Karshenasi.t1Topp))
                 Assert.Equal(12500.0, Val(Karshenasi.t1Leftt))
                 Assert.Equal(250.0, Val(Karshenasi.t10Heigthh))
                 ' In this state Start has opened frmFaalsazi, and the test closes it before the
                 ' next Start.
                 OpenForm(Of Karshenasi.frmFaalsazi)().Close()
             End Sub)
        ' Values read as cm are written back unchanged.
        Assert.Equal("3", Query("SELECT t1Top FROM viewForm").Rows(0)(0).ToString())
        ' 2000 is at least 30, so every length is divided by 500 and stored: 2000 → 4, 12500 → 25
        ' and 250 → 0.5. The font size t1FontS is not a length and keeps "12".
        Query("UPDATE viewForm SET t1Top = '2000', t1Left = '12500', t10Heigth = '250', t1FontS = '12'")
        OnUi(Sub()
                 Start()
                 Assert.Equal(2000.0, Val(Karshenasi.t1Topp))
                 Assert.Equal(12500.0, Val(Karshenasi.t1Leftt))
                 Assert.Equal(250.0, Val(Karshenasi.t10Heigthh))
                 Assert.Equal("12", Karshenasi.t1FontSs)
             End Sub)
        Dim row = Query("SELECT t1Top, t1Left, t10Heigth, t1FontS FROM viewForm").Rows(0)
        Assert.Equal({4.0, 25.0, 0.5}, {Val(row(0)), Val(row(1)), Val(row(2))})
        Assert.Equal("12", row(3).ToString())
        ' After the reset, t1Top = 2000 on its own puts Start into twips mode. The t11/t12
        ' defaults then come out as 10000 and 10350 twips.
        Fresh()
        Query("UPDATE viewForm SET t1Top = '2000'")
        OnUi(Sub()
                 Start()
                 Assert.Equal({10000.0, 10350.0}, {Val(Karshenasi.t11Topp), Val(Karshenasi.t12Topp)})
             End Sub)
        row = Query("SELECT t11Top, t12Top, t12Heigth FROM viewForm").Rows(0)
        ' The defaults are stored in cm: 10000 / 500 = 20 and 10350 / 500 = 20.7, together with a
        ' t12Heigth of 0.6.
        Assert.Equal({20.0, 20.7, 0.6}, {Val(row(0)), Val(row(1)), Val(row(2))})
    End Sub
End Class
