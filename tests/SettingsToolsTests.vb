Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>Print layout, keyboard and backup in frmTanzimat, with the 18-key limit and the backup round trip.</summary>
Public Class SettingsToolsTests
    Implements IDisposable
    ''' <summary>
    ''' Each test instance gets its own uniquely named temp folder as the backup target, so backups
    ''' from one test never meet another's; Dispose removes it.
    ''' </summary>
    Private ReadOnly backup As String = Path.Combine(Path.GetTempPath(), "karshenasi-backup-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Fresh restores the shipped database and Tasavir pictures before every test, and the folder
    ''' is created up front so a backup has an existing target.
    ''' </summary>
    Public Sub New()
        Fresh()
        Directory.CreateDirectory(backup)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The delete is recursive because a backup writes both the database and a Tasavir
        ' subfolder here.
        Directory.Delete(backup, True)
    End Sub

    ''' <summary>Runs the start-up (upgrade, layout and keys loaded), then opens the settings on the given tab from Main.</summary>
    Private Function Settings(ByVal tab As Func(Of Karshenasi.frmTanzimat, DevComponents.DotNetBar.SuperTabItem)) As Karshenasi.frmTanzimat
        ' Start-up, opening the settings and choosing the tab all run in one call on the forms'
        ' thread, so the form handed back is already showing that tab when the test touches it.
        Dim f As Karshenasi.frmTanzimat = Nothing
        OnUi(Sub()
                 StartMain()
                 Forms.Main.btnTanzimat.PerformClick()
                 f = Forms.frmTanzimat
                 f.SuperTabControl1.SelectedTab = tab(f)
             End Sub)
        Return f
    End Function

    Private Function Keys() As DataRow
        ' Keybordd is read as a single row, with a "b" column for each key's label and an "M"
        ' column for the text it types.
        Return Query("SELECT * FROM Keybordd").Rows(0)
    End Function

    <Fact>
    Public Sub PrintLayoutSavesAndShowsASample()
        Dim f = Settings(Function(t) t.SuperTabItem4)
        Dim texts = Boxes(Sub()
                              Assert.True(f.ChkA4.Checked)
                              ' OnClick is called through reflection instead of setting Checked,
                              ' so ChkA5's click handler runs as a mouse click would and refills
                              ' the position boxes with the A5 values checked next.
                              GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ChkA5, {EventArgs.Empty})
                              Assert.Equal({"1.6", "20.6", "14.7", "3"}, {f.t1.Text, f.t2.Text, f.t56.Text, f.t46.Text})
                              f.t5.Text = "14"
                              f.CheckBoxX1.Checked = False
                              f.ChkName.Checked = True
                              f.ChkTel.Checked = False
                              ' ButtonX23 saves the layout; exactly one box is expected from it.
                              f.ButtonX23.PerformClick()
                          End Sub)
        Assert.Equal({"تنظیمات برای چاپ ثبت شد"}, texts)
        Dim view = Query("SELECT * FROM viewForm").Rows(0)
        ' The boxes map to viewForm columns: t1 to t1Top, t2 to t1Left, t5 to t1FontS and t56 to
        ' t12Top, while unchecked CheckBoxX1 stores "0" in t1FontB and the two name and tel checks
        ' store Y and N.
        Assert.Equal({"1.6", "20.6", "0", "14", "14.7", "A5", "Y", "N"},
                     {"t1Top", "t1Left", "t1FontB", "t1FontS", "t12Top", "RptPage", "NameRpt", "TelRpt"}.Select(Function(c) view(c).ToString()))
        OnUi(Sub()
                 Assert.True(Forms.frmRptVeiw.Visible)
                 Dim rpt = CType(Forms.frmRptVeiw.CrystalReportViewer1.ReportSource, ReportDocument)
                 Assert.IsType(Of Karshenasi.rptColorA5)(rpt)
                 ' The sample uses the saved layout, scaled by 500 in this case: 1.6 gives Top 800
                 ' and 20.6 gives Left 10300.
                 Dim objects = rpt.ReportDefinition.Sections(3).ReportObjects
                 Dim dateText = CType(objects("txtRptDate"), TextObject)
                 Assert.Equal({800, 10300}, {dateText.Top, dateText.Left})
                 Assert.Equal(14.0F, dateText.Font.Size)
                 Assert.False(dateText.Font.Bold)
                 Assert.Equal("نام مشتری", CType(objects("txtRptName"), TextObject).Text)
                 ' With ChkTel cleared, the tel text object is left empty while the checked name
                 ' object gets its label.
                 Assert.Equal("", CType(objects("txtRptTel"), TextObject).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub KeyboardAddsEditsAndTypesKeys()
        Dim f = Settings(Function(t) t.SuperTabItem3)
        OnUi(Sub()
                 f.txtMatn.Text = "رنگ"
                 f.txtMatnN.Text = "رنگ شده"
                 ' ButtonX1 stores the new key and ButtonX17 opens the keyboard, whose controls
                 ' must all fit inside its client area.
                 f.ButtonX1.PerformClick()
                 f.ButtonX17.PerformClick()
                 For Each c As Control In Forms.frmKeyboard.Controls
                     Assert.True(Forms.frmKeyboard.ClientRectangle.Contains(c.Bounds), c.Name)
                 Next
                 ' The first own key lands on btn97.
                 Dim key = CType(Forms.frmKeyboard.Controls("btn97"), Button)
                 Assert.Equal("رنگ", key.Text)
                 ' Clicking a key while it is opened from the settings opens frmVkeyboard with
                 ' that key's two texts for editing.
                 key.PerformClick()
                 Dim edit = Forms.frmVkeyboard
                 Assert.True(edit.Visible)
                 Assert.Equal({"رنگ", "رنگ شده"}, {edit.txtMatn.Text, edit.txtMatnN.Text})
                 edit.txtMatnN.Text = "رنگ شدگی"
                 edit.ButtonX1.PerformClick()
                 Assert.NotNull(OpenForm(Of Karshenasi.frmKeyboard)())
             End Sub)
        Assert.Equal({"رنگ", "رنگ شدگی"}, {Keys()("b97").ToString(), Keys()("M97").ToString()})
        OnUi(Sub()
                 Forms.frmKeyboard.Close()
                 ' Opened from frmSabtE through ButtonX2, the same key appends its M text to the
                 ' box, so "گلگیر " plus the edited text gives the expected value.
                 Forms.frmSabtE.MdiParent = Forms.Main
                 Forms.frmSabtE.Show()
                 Forms.frmSabtE.txtShBcolor.Text = "گلگیر "
                 Forms.frmSabtE.ButtonX2.PerformClick()
                 CType(Forms.frmKeyboard.Controls("btn97"), Button).PerformClick()
                 Assert.Equal("گلگیر رنگ شدگی", Forms.frmSabtE.txtShBcolor.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub KeyboardTakesAtMostEighteenOwnKeys()
        Dim f = Settings(Function(t) t.SuperTabItem3)
        OnUi(Sub()
                 ' Eighteen keys fill columns 97 to 114, since 97 + 17 = 114.
                 For i = 1 To 18
                     f.txtMatn.Text = "k" & i
                     f.txtMatnN.Text = "m" & i
                     f.ButtonX1.PerformClick()
                 Next
             End Sub)
        ' The nineteenth key raises exactly one box and is not stored anywhere in the row.
        Dim texts = Boxes(Sub()
                              f.txtMatn.Text = "k19"
                              f.txtMatnN.Text = "m19"
                              f.ButtonX1.PerformClick()
                          End Sub)
        Assert.Single(texts)
        Dim row = Keys()
        ' Key i goes to column 96 + i: k7 to b103, k9 to b105, k18 to b114, while b96 stays empty.
        Assert.Equal({"k1", "k7", "m7", "k9", "m9", "k18", "m18", ""}, {"b97", "b103", "M103", "b105", "M105", "b114", "M114", "b96"}.Select(Function(c) row(c).ToString()))
        Assert.DoesNotContain("k19", row.ItemArray.Select(Function(v) v.ToString()))
    End Sub

    <Fact>
    Public Sub BackupCopiesDataAndRestoreNeedsADatabase()
        Dim f = Settings(Function(t) t.SuperTabItem5)
        Dim texts = Boxes(Sub()
                              ' ButtonX18 backs up into lblMasir; ButtonX15 then restores from the
                              ' Tasavir subfolder, which holds no database, so the restore is
                              ' refused.
                              f.lblMasir.Text = backup
                              f.ButtonX18.PerformClick()
                              f.lblMasir.Text = Path.Combine(backup, "Tasavir")
                              f.ButtonX15.PerformClick()
                          End Sub)
        Assert.Equal({"پشتیبان گیری با موفقیت انجام شد", "بانک اطلاعاتی در مسیر وارد شده موجود نیست"}, texts)
        ' The backup holds a byte-for-byte copy of the database plus the images, and the local
        ' images are left in place.
        Assert.Equal(File.ReadAllBytes(Path.Combine(Application.StartupPath, "Karshenasi.mdb")), File.ReadAllBytes(Path.Combine(backup, "Karshenasi.mdb")))
        Assert.True(File.Exists(Path.Combine(backup, "Tasavir", "ImgA.jpg")))
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "Tasavir", "ImgA.jpg")))
        ' A folder holding a database but no Tasavir takes a new backup and gives back its database, keeping the local images.
        Directory.Delete(Path.Combine(backup, "Tasavir"), True)
        ' This row exists at the second backup and is then deleted, so a count of 1 afterwards
        ' shows the database itself came back.
        Query("INSERT INTO SabtC (Serial) VALUES ('0000001')")
        texts = Boxes(Sub()
                          f.lblMasir.Text = backup
                          f.ButtonX18.PerformClick()
                          Directory.Delete(Path.Combine(backup, "Tasavir"), True)
                          Query("DELETE FROM SabtC")
                          f.ButtonX15.PerformClick()
                      End Sub)
        Assert.Equal({"پشتیبان گیری با موفقیت انجام شد", "بازگردانی با موفقیت انجام شد"}, texts)
        Assert.Equal(1, Query("SELECT * FROM SabtC").Rows.Count)
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "Tasavir", "ImgA.jpg")))
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsBackTheSavedState()
        Dim f = Settings(Function(t) t.SuperTabItem5)
        Dim pics = Path.Combine(Application.StartupPath, "Tasavir")
        File.WriteAllText(Path.Combine(pics, "0000001.jpg"), "first")
        Query("INSERT INTO SabtC (Serial) VALUES ('0000001')")
        Boxes(Sub()
                  f.lblMasir.Text = backup
                  f.ButtonX18.PerformClick()
              End Sub)
        Query("INSERT INTO SabtC (Serial) VALUES ('0000002')")
        File.WriteAllText(Path.Combine(pics, "0000002.jpg"), "second")
        File.WriteAllText(Path.Combine(pics, "0000001.jpg"), "changed")
        ' The restore replaces both the database and the picture folder rather than merging them:
        ' serial 0000002 and its image vanish, and 0000001.jpg returns to its backed-up content.
        Dim texts = Boxes(Sub() f.ButtonX15.PerformClick())
        Assert.Equal({"بازگردانی با موفقیت انجام شد"}, texts)
        Assert.Equal("0000001", String.Join(",", Query("SELECT Serial FROM SabtC").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal("first", File.ReadAllText(Path.Combine(pics, "0000001.jpg")))
        Assert.False(File.Exists(Path.Combine(pics, "0000002.jpg")))
    End Sub
End Class
