''' <summary>Password protection and appearance in frmTanzimat.</summary>
Public Class SettingsTests
    ''' <summary>
    ''' Each password test begins with no password stored.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    Private Shared ReadOnly Property F As Karshenasi.frmTanzimat
        Get
            Return Forms.frmTanzimat
        End Get
    End Property

    ''' <summary>
    ''' Returns the stored password as text, which is empty when none is stored.
    ''' </summary>
    Private Shared Function Ramz() As String
        Return Query("SELECT Ramz FROM viewForm").Rows(0)(0).ToString()
    End Function

    ''' <summary>The password rules: add, change and delete, each refused on a mismatch or a wrong current password.</summary>
    <Fact>
    Public Sub PasswordRules()
        ' With no password, btnJadid is enabled. The new password "a1" against the confirmation
        ' "b2" is refused, so nothing is stored.
        OnUi(Sub()
                 F.Show()
                 F.SuperTabControl1.SelectedTab = F.SuperTabItem1
                 Assert.True(F.btnJadid.Enabled)
                 F.btnJadid.PerformClick()
                 F.txtRamz1.Text = "a1"
                 F.txtRamzt.Text = "b2"
             End Sub)
        Assert.Single(Boxes(Sub() F.btnSabtJ.PerformClick()))
        Assert.Equal("", Ramz())
        ' A matching confirmation stores "a1" and also gives exactly one text.
        Assert.Single(Boxes(Sub()
                                F.txtRamzt.Text = "a1"
                                F.btnSabtJ.PerformClick()
                            End Sub))
        Assert.Equal("a1", Ramz())
        ' A wrong current password ("zz") is refused. txtRamzTTJ keeps "c3" through the following
        ' steps.
        Assert.Single(Boxes(Sub()
                                F.btnEdit.PerformClick()
                                F.txtRamzTTF.Text = "zz"
                                F.txtRamzTTJ.Text = "c3"
                                F.txtRamzTTT.Text = "c3"
                                F.btnSabtT.PerformClick()
                            End Sub))
        ' The right current password with a new password of c3 and a confirmation of d4 is refused
        ' as a mismatch.
        Assert.Single(Boxes(Sub()
                                F.txtRamzTTF.Text = "a1"
                                F.txtRamzTTT.Text = "d4"
                                F.btnSabtT.PerformClick()
                            End Sub))
        Assert.Equal("a1", Ramz())
        Assert.Single(Boxes(Sub()
                                F.txtRamzTTT.Text = "c3"
                                F.btnSabtT.PerformClick()
                            End Sub))
        Assert.Equal("c3", Ramz())
        ' Deleting with the old password "a1" is refused. Deleting with the current "c3" clears
        ' it, and btnJadid is enabled again.
        Assert.Single(Boxes(Sub()
                                F.btnDelet.PerformClick()
                                F.txtRamz1.Text = "a1"
                                F.btnDel.PerformClick()
                            End Sub))
        Assert.Equal("c3", Ramz())
        Assert.Single(Boxes(Sub()
                                F.txtRamz1.Text = "c3"
                                F.btnDel.PerformClick()
                            End Sub))
        Assert.Equal("", Ramz())
        OnUi(Sub() Assert.True(F.btnJadid.Enabled))
    End Sub

    <Fact>
    Public Sub AppearanceSavesSkinCentreBackgroundAndGreeting()
        ' Skine is preset to 1, so saving without touching the skin must keep 1.
        Query("UPDATE viewForm SET Skine = ?", 1)
        OnUi(Sub()
                 F.Show()
                 F.SuperTabControl1.SelectedTab = F.SuperTabItem2
             End Sub)
        ' ButtonX4 puts the centre name and background on Main at once. ButtonX7 stores the
        ' greeting in SalemS as well, and the two saves together give one text.
        Assert.Single(Boxes(Sub()
                                F.txtNamM.Text = "Centre Y"
                                F.PictureBox1.Image = New Bitmap(4, 3)
                                F.ButtonX4.PerformClick()
                                Assert.Equal("Centre Y", Forms.Main.btnNamN.Text)
                                Assert.Equal(New Size(4, 3), Forms.Main.BackgroundImage.Size)
                                F.SuperTabControl1.SelectedTab = F.SuperTabItem3
                                F.txtSalem.Text = "Hello"
                                F.ButtonX7.PerformClick()
                            End Sub))
        Dim row = Query("SELECT NamMarkaz, ImageBack, Salem, Skine FROM viewForm").Rows(0)
        Assert.Equal("Centre Y", row(0).ToString())
        ' ImageBack holds the encoded image bytes, which decode back to 4×3.
        Assert.Equal(New Size(4, 3), Image.FromStream(New IO.MemoryStream(CType(row(1), Byte()))).Size)
        Assert.Equal("Hello", row(2).ToString())
        Assert.Equal("Hello", Karshenasi.SalemS)
        Assert.Equal(1, CInt(row(3)))
        OnUi(Sub() F.SuperTabControl1.SelectedTab = F.SuperTabItem2)
        ' Each of the first eight skin entries sets btnSkin's text and Logo's ManagerStyle to the
        ' name of that entry. ButtonX4 then stores the style's integer value in Skine.
        For i = 0 To 7
            Dim style As Integer
            Assert.Single(Boxes(Sub()
                                    Dim item = F.btnSkin.SubItems(i)
                                    CType(item, DevComponents.DotNetBar.ButtonItem).PerformClick()
                                    Assert.Equal(item.Text, F.btnSkin.Text)
                                    Assert.Equal(item.Text, Forms.Logo.StyleManager1.ManagerStyle.ToString())
                                    style = Forms.Logo.StyleManager1.ManagerStyle
                                    F.ButtonX4.PerformClick()
                                End Sub))
            Assert.Equal(style, CInt(Query("SELECT Skine FROM viewForm").Rows(0)(0)))
        Next
    End Sub
End Class
