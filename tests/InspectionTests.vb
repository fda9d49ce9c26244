Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>A new inspection from the chassis number to the saved row and the report, and its edit from the archive.</summary>
Public Class InspectionTests
    ''' <summary>
    ''' Every test starts from the state that Fresh sets up.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    ''' <summary>Main's new-inspection button, the chassis number and its confirm button: the inspection form.</summary>
    Friend Shared Function NewCase(ByVal chassis As String) As Karshenasi.frmSabtE
        ' Runs the chassis step the way a user would. OpenForm returns Nothing when no frmSabtE
        ' opened, which the empty-chassis test relies on.
        Forms.Main.btnShasi.PerformClick()
        Forms.frmShasi.txtNuShasiV.Text = chassis
        Forms.frmShasi.Button1.PerformClick()
        Pump(100)
        Return OpenForm(Of Karshenasi.frmSabtE)()
    End Function

    ''' <summary>
    ''' The plate boxes are filled from txtNP4 down to txtNP1, which gives the stored Pelak "67
    ''' ایران 345 ب 12".
    ''' </summary>
    Friend Shared Sub Fill(ByVal f As Karshenasi.frmSabtE)
        f.txtNam.Text = "علی رضایی"
        f.txtTell.Text = "09121234567"
        f.txtNP4.Text = "12" : f.txtNP3.Text = "ب" : f.txtNP2.Text = "345" : f.txtNP1.Text = "67"
        f.cmbNcar.Text = "پراید"
        f.cmbNcolor.Text = "سفید"
        f.ButtonX3.PerformClick()
        f.txtTovzihat.Text = "بدون تصادف"
        Pump(300)
    End Sub

    ''' <summary>Pixels of img in the box (x0,y0)-(x1,y1) close to colour c.</summary>
    Private Shared Function Near(ByVal img As Image, ByVal x0 As Integer, ByVal y0 As Integer, ByVal x1 As Integer, ByVal y1 As Integer, ByVal c As Color) As Integer
        ' The image is copied into a Bitmap so that GetPixel works whatever the Image type, and
        ' both box corners are included. A pixel counts when the summed per-channel difference is
        ' under 60. For example, Maroon (128,0,0) against DarkRed (139,0,0) differs by 11 and
        ' counts, while Red (255,0,0) against DarkRed differs by 116 and does not.
        Dim bm As New Bitmap(img), n As Integer = 0
        For x = x0 To x1
            For y = y0 To y1
                Dim p = bm.GetPixel(x, y)
                If Math.Abs(CInt(p.R) - c.R) + Math.Abs(CInt(p.G) - c.G) + Math.Abs(CInt(p.B) - c.B) < 60 Then n += 1
            Next
        Next
        Return n
    End Function

    Friend Shared Function Obj(ByVal report As ReportDocument, ByVal name As String) As ReportObject
        ' Picture1 is looked up in section index 2 and every other object in section index 3.
        Return report.ReportDefinition.Sections(If(name = "Picture1", 2, 3)).ReportObjects(name)
    End Function

    <Fact>
    Public Sub ChassisNumberOpensTheInspectionFormAndEmptyIsRefused()
        OnUi(Sub()
                 StartMain()
                 ' An empty chassis opens no inspection form and leaves frmShasi open. A real
                 ' chassis closes frmShasi and starts at serial 0000001.
                 Assert.Null(NewCase(""))
                 Assert.NotNull(OpenForm(Of Karshenasi.frmShasi)())
                 Dim f = NewCase("NAS123")
                 Assert.NotNull(f)
                 Assert.Null(OpenForm(Of Karshenasi.frmShasi)())
                 Assert.Equal("0000001", f.lblSerial.Text)
                 Assert.Equal("NAS123", f.lblShasi.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub InspectionFormShowsDateSerialEarlierRecordsAndSuggestions()
        ' Only the NAS9 row shares the chassis and should appear in the grid, but both rows count
        ' for the serial: the highest is 0000041, so 0000042 is next.
        Query("INSERT INTO SabtC (NamFamil, numShasi, Serial) VALUES ('قبلی', 'NAS9', '0000040')")
        Query("INSERT INTO SabtC (NamFamil, numShasi, Serial) VALUES ('دیگر', 'OTHER', '0000041')")
        Query("INSERT INTO NovCar (nCaar) VALUES ('پراید')")
        Query("INSERT INTO NovColor (Collor) VALUES ('سفید')")
        OnUi(Sub()
                 StartMain()
                 ' This row is inserted after StartMain but before the form opens, and it is still
                 ' offered below.
                 Query("INSERT INTO Tovzihatt (Tovzih) VALUES ('تعویض درب')")
                 Dim f = NewCase("NAS9")
                 Dim pc As New Globalization.PersianCalendar
                 ' The date is the Persian calendar date in yyyy/MM/dd form. The previous minute
                 ' is also accepted in case the clock turned between the form opening and the
                 ' check.
                 Assert.Equal(String.Format("{0:0000}/{1:00}/{2:00}", pc.GetYear(Now), pc.GetMonth(Now), pc.GetDayOfMonth(Now)), f.txtDate.Text)
                 Assert.Contains(f.lblSaat.Text, {Now.ToString("HH:mm"), Now.AddMinutes(-1).ToString("HH:mm")})
                 Assert.Equal("0000042", f.lblSerial.Text)
                 Assert.Equal(1, f.DataGridView1.Rows.Count)
                 Assert.Equal("قبلی", f.DataGridView1.Rows(0).Cells("NamFamil").Value.ToString())
                 Assert.Contains("پراید", f.cmbNcar.AutoCompleteCustomSource.Cast(Of String))
                 Assert.Contains("سفید", f.cmbNcolor.AutoCompleteCustomSource.Cast(Of String))
                 Assert.Contains("تعویض درب", f.txtTovzihat.AutoCompleteCustomSource.Cast(Of String))
                 ' Filling a plate box moves the focus on: "12" goes to NP3, the letter to NP2,
                 ' and after NP1 the focus reaches the model box. The lbl1–lbl4 labels stay hidden
                 ' for these entries.
                 f.txtNP4.Focus()
                 Assert.False(f.lbl4.Visible)
                 f.txtNP4.Text = "12"
                 Assert.True(f.txtNP3.Focused, "np3")
                 f.txtNP3.Text = "ب"
                 Assert.True(f.txtNP2.Focused, "np2")
                 f.txtNP2.Text = "345"
                 f.txtNP1.Text = "67"
                 Assert.True(f.cmbNcar.Focused, "car")
                 Assert.False(f.lbl1.Visible Or f.lbl2.Visible Or f.lbl3.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub DiagramTakesStampsHatchingColoursHistoryAndReset()
        OnUi(Sub()
                 StartMain()
                 ' Started from another folder than its own, the form still finds its cursors.
                 Environment.CurrentDirectory = Path.GetTempPath()
                 Dim f = NewCase("D1")
                 Dim pic = f.PictureBox1
                 ' A copy of the untouched diagram is kept to compare with after the reset.
                 Dim original As New Bitmap(pic.Image)
                 ' Raises down, click and up in the same order as a real mouse click.
                 Dim clickAt = Sub(x As Integer, y As Integer, b As MouseButtons)
                                   Dim e As New MouseEventArgs(b, 1, x, y, 0)
                                   Raise(pic, "OnMouseDown", e) : Raise(pic, "OnMouseClick", e) : Raise(pic, "OnMouseUp", e)
                               End Sub
                 Dim count = Function(x0 As Integer, y0 As Integer, x1 As Integer, y1 As Integer, c As Color) Near(pic.Image, x0, y0, x1, y1, c)
                 ' A preview shown by one move is disposed by the next.
                 Dim moveFrees = Function(x As Integer, y As Integer) As Boolean
                                     Raise(pic, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
                                     Dim shown = pic.Image
                                     Raise(pic, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
                                     ' Reading Width of a disposed GDI+ image throws, so a
                                     ' non-null exception means the second move disposed the first
                                     ' preview.
                                     Return Record.Exception(Function() shown.Width) IsNot Nothing
                                 End Function
                 ' A click on panel3 picks cyan, which panel11 shows. The Label1 tool then stamps
                 ' cyan around (60,60).
                 Raise(f.panel3, "OnClick", EventArgs.Empty)
                 Assert.Equal(Color.Cyan, f.panel11.BackColor)
                 Raise(f.Label1, "OnClick", EventArgs.Empty)
                 clickAt(60, 60, MouseButtons.Left)
                 Assert.True(count(45, 45, 75, 75, Color.Cyan) > 0)
                 Assert.True(moveFrees(60, 60), "text")
                 ' With the Label3 tool, three left clicks set the corners (100,100), (200,100)
                 ' and (200,200), and the right click closes the shape. The box 160–195 × 110–150
                 ' lies inside that triangle and is hatched with pixels near DarkRed.
                 Raise(f.Label3, "OnClick", EventArgs.Empty)
                 clickAt(100, 100, MouseButtons.Left) : clickAt(200, 100, MouseButtons.Left) : clickAt(200, 200, MouseButtons.Left)
                 clickAt(5, 5, MouseButtons.Right)
                 Assert.True(count(160, 110, 195, 150, Color.DarkRed) > 20)
                 ' With the Label4 tool, the first click fixes a corner, the second the width and
                 ' the third the height. Every move in between draws a preview that the following
                 ' move disposes.
                 Raise(f.Label4, "OnClick", EventArgs.Empty)
                 clickAt(50, 250, MouseButtons.Left)
                 Assert.True(moveFrees(150, 250), "width")
                 clickAt(150, 250, MouseButtons.Left)
                 Assert.True(moveFrees(150, 350), "height")
                 clickAt(150, 350, MouseButtons.Left)
                 ' The filled rectangle runs from (50,250) to (150,350), and its interior holds
                 ' more than 100 DarkRed-like pixels.
                 Assert.True(count(55, 255, 145, 345, Color.DarkRed) > 100)
                 Assert.Equal(8, f.ListB1.Items.Count)
                 ' The eight further clicks at (10,390) take ListB1 from 8 entries to 15.
                 For i = 1 To 8 : clickAt(10, 390, MouseButtons.Left) : Next
                 Assert.Equal(15, f.ListB1.Items.Count)
                 ' The reset removes both the cyan stamp and the hatching and gives back the
                 ' original pixel at (120,150).
                 f.BtnBazneshani.PerformClick()
                 Assert.Equal(0, count(45, 45, 75, 75, Color.Cyan) + count(55, 255, 145, 345, Color.DarkRed))
                 Assert.Equal(original.GetPixel(120, 150), New Bitmap(pic.Image).GetPixel(120, 150))
                 ' With imgA cleared, ButtonX4 stores the bytes of ImgA.jpg from Tasavir.
                 Query("UPDATE ImgAsli SET imgA = NULL")
                 Raise(f.ButtonX4, "OnClick", EventArgs.Empty)
                 Assert.Equal(File.ReadAllBytes(Path.Combine(Application.StartupPath, "Tasavir", "ImgA.jpg")), Query("SELECT imgA FROM ImgAsli").Rows(0)(0))
                 ' Restores the working folder so that later tests run from the program folder.
                 Environment.CurrentDirectory = Application.StartupPath
             End Sub)
    End Sub

    <Fact>
    Public Sub ListsOfModelsColoursAndRemarksAreAddedRenamedAndDeleted()
        OnUi(Sub()
                 StartMain()
                 Dim f = NewCase("L1")
                 ' Each entry binds a list box to its add, rename and delete buttons and its
                 ' SELECT. Words 1 and 3 of the SELECT give the column and the table for the
                 ' delete below.
                 For Each l In {New With {.Box = f.cmbNcar, .Add = f.ButtonX5, .Ren = f.ButtonX13, .Del = f.ButtonX12, .Sql = "SELECT nCaar FROM NovCar"},
                                New With {.Box = f.cmbNcolor, .Add = f.ButtonX6, .Ren = f.ButtonX11, .Del = f.ButtonX10, .Sql = "SELECT Collor FROM NovColor"},
                                New With {.Box = f.txtTovzihat, .Add = f.ButtonX7, .Ren = f.ButtonX8, .Del = f.ButtonX9, .Sql = "SELECT Tovzih FROM Tovzihatt"}}
                     l.Box.Text = "اول"
                     l.Add.PerformClick()
                     Assert.Equal("اول", Query(l.Sql).Rows(0)(0))
                     Assert.Contains("اول", l.Box.AutoCompleteCustomSource.Cast(Of String))
                     l.Box.SelectedItem = "اول"
                     ' Selecting an existing item shows Rename and Delete in place of Add. Typing
                     ' unknown text brings Add back.
                     Assert.True(l.Ren.Visible And l.Del.Visible And Not l.Add.Visible, l.Sql)
                     TypeInto(l.Box, "دوم")
                     l.Ren.PerformClick()
                     Assert.Equal("دوم", Query(l.Sql).Rows(0)(0))
                     TypeInto(l.Box, "سوم")
                     Assert.True(l.Add.Visible, l.Sql)
                     ' Renaming an entry that was removed meanwhile changes nothing.
                     l.Add.PerformClick()
                     l.Box.SelectedItem = "سوم"
                     ' The row is deleted behind the form's back, while the box still offers it.
                     Query("DELETE FROM " & l.Sql.Split(" "c)(3) & " WHERE " & l.Sql.Split(" "c)(1) & " = 'سوم'")
                     TypeInto(l.Box, "چهارم")
                     l.Ren.PerformClick()
                     Assert.Equal({"دوم"}, Query(l.Sql).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
                     l.Box.SelectedItem = "دوم"
                     l.Del.PerformClick()
                     Assert.True(Query(l.Sql).Rows.Count = 0, l.Sql)
                     ' Deleting the last entry leaves both the box text and its item list empty.
                     Assert.Equal({"", "0"}, {l.Box.Text, l.Box.Items.Count.ToString()})
                 Next
                 ' The third tab of frmTanzimat adds a colour and a model directly. Each lands as
                 ' the only row of its table, which the loop emptied.
                 Forms.Main.btnTanzimat.PerformClick()
                 Forms.frmTanzimat.SuperTabControl1.SelectedTab = Forms.frmTanzimat.SuperTabItem3
                 Forms.frmTanzimat.txtColor.Text = "آبی"
                 Forms.frmTanzimat.ButtonX2.PerformClick()
                 Forms.frmTanzimat.txtKhodro.Text = "سمند"
                 Forms.frmTanzimat.ButtonX3.PerformClick()
             End Sub)
        Assert.Equal("آبی", Query("SELECT Collor FROM NovColor").Rows(0)(0))
        Assert.Equal("سمند", Query("SELECT nCaar FROM NovCar").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SaveAndPrintStoresTheRowAndDiagramAndShowsTheReport()
        Dim report As ReportDocument = Nothing
        ' After one stamp on the diagram, txtShBcolor holds this Salem text.
        Query("UPDATE viewForm SET Salem = ?", "بدون رنگ شدگی")
        OnUi(Sub()
                 StartMain()
                 Dim f = NewCase("S1")
                 Fill(f)
                 Raise(f.Label1, "OnClick", EventArgs.Empty)
                 Dim e As New MouseEventArgs(MouseButtons.Left, 1, 60, 60, 0)
                 Raise(f.PictureBox1, "OnMouseDown", e) : Raise(f.PictureBox1, "OnMouseClick", e)
                 Assert.Equal("بدون رنگ شدگی", f.txtShBcolor.Text)
                 ' SabtE saves and shows the report, closes the inspection form and reopens
                 ' frmShasi. The name and telephone come out empty here, and the plate is printed
                 ' in stored order.
                 f.SabtE.PerformClick()
                 Assert.Null(OpenForm(Of Karshenasi.frmSabtE)())
                 Assert.NotNull(OpenForm(Of Karshenasi.frmShasi)())
                 Assert.NotNull(OpenForm(Of Karshenasi.frmRptVeiw)())
                 report = Forms.frmRptVeiw.CrystalReportViewer1.ReportSource
                 For Each t In {"txtRptName:", "txtRptTel:", "txtRptShasi:S1", "txtRptSerial:0000001",
                                "txtRptBazdid:بدون رنگ شدگی", "txtRptNamCar:پراید", "txtRptColorCar:سفید", "txtRptPelak:67 ایران 345 ب 12"}
                     Assert.Equal(t.Split(":"c)(1), CType(Obj(report, t.Split(":"c)(0)), TextObject).Text)
                 Next
                 ' With CheckBoxX1 cleared, SabtEs saves without a report: the old report stays in
                 ' the viewer, frmShasi is not reopened and imgE stays empty.
                 f = NewCase("S2")
                 Fill(f)
                 f.CheckBoxX1.Checked = False
                 f.SabtEs.PerformClick()
                 Assert.Null(OpenForm(Of Karshenasi.frmSabtE)())
                 Assert.Null(OpenForm(Of Karshenasi.frmShasi)())
                 Assert.Same(report, Forms.frmRptVeiw.CrystalReportViewer1.ReportSource)
                 ' btnEnseraf closes the form without saving, so only two rows exist afterwards.
                 NewCase("S3").btnEnseraf.PerformClick()
                 Assert.Null(OpenForm(Of Karshenasi.frmSabtE)())
             End Sub)
        Dim rows = Query("SELECT * FROM SabtC ORDER BY ID")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("علی رضایی", rows.Rows(0)("NamFamil"))
        Assert.Equal("67 ایران 345 ب 12", rows.Rows(0)("Pelak"))
        Assert.Equal("بدون رنگ شدگی", rows.Rows(0)("shBcolor"))
        ' The diagram is stored under the serial's file name, and imgE keeps the path relative to
        ' the program folder.
        Assert.Equal("\Tasavir\0000001.jpg", rows.Rows(0)("imgE"))
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "Tasavir", "0000001.jpg")))
        Assert.Equal({"S2", "0000002", ""}, {rows.Rows(1)("numShasi").ToString(), rows.Rows(1)("Serial").ToString(), rows.Rows(1)("imgE").ToString()})
    End Sub

    <Fact>
    Public Sub ArchiveDoubleClickLoadsTheRecordForUpdateAndPrint()
        OnUi(Sub()
                 StartMain()
                 Dim f = NewCase("E1")
                 Fill(f)
                 Raise(f.Label1, "OnClick", EventArgs.Empty)
                 Dim e As New MouseEventArgs(MouseButtons.Left, 1, 60, 60, 0)
                 Raise(f.PictureBox1, "OnMouseDown", e) : Raise(f.PictureBox1, "OnMouseClick", e)
                 ' The stamp drawn with the default colour is near Maroon, and it must come back
                 ' when the record is reloaded.
                 Assert.True(Near(f.PictureBox1.Image, 45, 45, 75, 75, Color.Maroon) > 0)
                 f.CheckBoxX1.Checked = False
                 f.SabtEs.PerformClick()
                 Dim was As String = "علی رضایی"
                 ' The first pass saves with SabtEs1 and no report, and the second with SabtEV,
                 ' which shows the report. Variable was holds the last saved name, so each reload
                 ' proves an update of the one row and not a new row.
                 For Each name In {"رضا", "حسن"}
                     ' Reopens the archive only when the previous save closed it.
                     If OpenForm(Of Karshenasi.frmSearch)() Is Nothing Then Forms.Main.btnSearch.PerformClick()
                     Dim s = Forms.frmSearch
                     s.DataGridView1.CurrentCell = s.DataGridView1.Rows(0).Cells("NamFamil")
                     Raise(s.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
                     f = OpenForm(Of Karshenasi.frmSabtE)()
                     Assert.Equal({was, "0000001", "E1"}, {f.txtNam.Text, f.lblSerial.Text, f.txtNumShasi.Text})
                     Assert.True(Near(f.PictureBox1.Image, 45, 45, 75, 75, Color.Maroon) > 0)
                     f.txtNam.Text = name
                     Pump(300)
                     If name = "رضا" Then f.SabtEs1.PerformClick() Else f.SabtEV.PerformClick()
                     Assert.Null(OpenForm(Of Karshenasi.frmSabtE)())
                     Dim row = Query("SELECT NamFamil, Pelak FROM SabtC").Rows(0)
                     Assert.Equal({name, "67 ایران 345 ب 12"}, {row(0).ToString(), row(1).ToString()})
                     Assert.Equal(name = "حسن", OpenForm(Of Karshenasi.frmRptVeiw)() IsNot Nothing)
                     was = name
                 Next
                 ' The report shown after SabtEV belongs to chassis E1.
                 Assert.Equal("E1", CType(Obj(Forms.frmRptVeiw.CrystalReportViewer1.ReportSource, "txtRptShasi"), TextObject).Text)
             End Sub)
    End Sub
End Class
