Imports HM_FarsiCalendar

''' <summary>The archive (frmSearch) and the rule of its combined search conditions.</summary>
Public Class ArchiveTests
    ''' <summary>
    ''' Only the first two rows use today's Farsi date, so today's list, its totals and the date
    ''' search see SH1 and SH2 and never SH3.
    ''' </summary>
    Private ReadOnly today As String = FarsiDate.FarsiToday

    Public Sub New()
        Fresh()
        ' Today's rows give the opening totals: 1,500,000 + 500,000 = 2,000,000, with card
        ' payments of 600,000 and a net of 1,400,000.
        Add("علی رضایی", "SH1", today, "12", "345", "ب", "67", "0000001", "1500000", "600000")
        Add("حسن کریمی", "SH2", today, "22", "111", "د", "33", "0000002", "500000", "0")
        Add("علی رضا", "SH3", "1390/01/01", "44", "555", "ج", "88", "0000003", "100", "0")
    End Sub

    Private Sub Add(ByVal name As String, ByVal shasi As String, ByVal tarikh As String, ByVal p1 As String, ByVal p2 As String,
                    ByVal p3 As String, ByVal p4 As String, ByVal serial As String, ByVal mablagh As String, ByVal kart As String)
        ' The ? markers are filled in order from the arguments. Pelak joins the four plate parts
        ' as p1, the word ایران, then p2, p3 and p4, for example "12 ایران 345 ب 67". Pelak5 is
        ' left empty, and NamFamilNotSpace is the name with its spaces removed.
        Query("INSERT INTO SabtC (Tarikh, Saat, NamFamil, NamFamilNotSpace, numShasi, Pelak, Pelak1, Pelak2, Pelak3, Pelak4, Pelak5, Serial, MablaghD, MablaghDK) " &
              "VALUES (?, '10:00', ?, ?, ?, ?, ?, ?, ?, ?, '', ?, ?, ?)",
              tarikh, name, name.Replace(" ", ""), shasi, p1 & " ایران " & p2 & " " & p3 & " " & p4, p1, p2, p3, p4, serial, mablagh, kart)
    End Sub

    ''' <summary>
    ''' All five checkboxes are cleared first so that no condition from an earlier call carries
    ''' over; text boxes keep their old text. The steps are read in pairs or singly: a CheckBox is
    ''' ticked, and any other control takes the next item as its Text. For example, (chkNam,
    ''' txtNamF, "ی رضا") ticks chkNam and fills txtNamF. The result is whatever Boxes collects
    ''' while ButtonX2 runs.
    ''' </summary>
    Private Function Search(ByVal ParamArray steps() As Object) As List(Of String)
        Return Boxes(Sub()
                         Dim f = Forms.frmSearch
                         For Each c In {f.chkNam, f.chkNsh, f.chkTa, f.chkPe, f.chkSr}
                             c.Checked = False
                         Next
                         For i = 0 To steps.Length - 1
                             If TypeOf steps(i) Is CheckBox Then
                                 CType(steps(i), CheckBox).Checked = True
                             Else
                                 ' Together with the loop's own step, i += 1 skips the value that
                                 ' was just used as Text.
                                 CType(steps(i), Control).Text = steps(i + 1) : i += 1
                             End If
                         Next
                         f.ButtonX2.PerformClick()
                     End Sub)
    End Function

    ''' <summary>
    ''' Builds "count:chassis,chassis" from LabelX8 and the grid's numShasi cells. The text is read
    ''' inside OnUi and handed out through the captured variable.
    ''' </summary>
    Private Function Shown() As String
        Dim text As String = Nothing
        OnUi(Sub() text = Forms.frmSearch.LabelX8.Text & ":" & String.Join(",", Forms.frmSearch.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("numShasi").Value)))
        Return text
    End Function

    <Fact>
    Public Sub ArchiveListsTodaySearchesAndDeletes()
        Dim f As Karshenasi.frmSearch = Nothing
        OnUi(Sub()
                 Forms.Main.Show()
                 Forms.Main.btnSearch.PerformClick()
                 f = Forms.frmSearch
                 Assert.Same(Forms.Main, f.MdiParent)
                 ' On opening, only today's two rows are counted: the totals are 2,000,000, the
                 ' card sum is 600,000 and the net is 2,000,000 − 600,000 = 1,400,000.
                 Assert.Equal({"2", "2", "2,000,000", "600,000", "1,400,000"}, {f.LabelX8.Text, f.lblTe.Text, f.lblMe.Text, f.lblK.Text, f.lblN.Text})
                 ' ButtonX1 lists all three rows, whatever their date.
                 f.ButtonX1.PerformClick()
             End Sub)
        Assert.Equal("3:SH1,SH2,SH3", Shown())
        ' The fragment, including its space, occurs inside both of the names of the SH1 and SH3
        ' rows, so the name search matches by part of the name.
        Assert.Empty(Search(f.chkNam, f.txtNamF, "ی رضا"))
        Assert.Equal("2:SH1,SH3", Shown())
        Search(f.chkNsh, f.txtNmSh, "SH2")
        Assert.Equal("1:SH2", Shown())
        ' With the date box left as it is, the date search finds only the two rows dated today.
        Search(f.chkTa)
        Assert.Equal("2:SH1,SH2", Shown())
        ' Each plate box matches its own part: txtP1 to p1 (44), txtP2 to 555, txtP3 to ج and
        ' txtP4 to 88. Only SH3 has all four.
        Search(f.chkPe, f.txtP4, "88", f.txtP3, "ج", f.txtP2, "555", f.txtP1, "44")
        Assert.Equal("1:SH3", Shown())
        Search(f.chkSr, f.txtSerial, "0000001")
        Assert.Equal("1:SH1", Shown())
        ' No matching row gives a single not-found text. A ticked date search with an empty date
        ' gives a single prompt instead.
        Assert.Equal({"موردی بامشخصات وارد شده پیدا نشد"}, Search(f.chkNsh, f.txtNmSh, "SH9"))
        Assert.Equal({"لطفا مشخصات مورد نظر خود را برای جستجو انتخاب کنید"}, Search(f.chkTa, f.txtDate, ""))

        ' The helper relists all rows and selects cell 2 of the first row. OnCellContentClick is
        ' protected, so it is invoked through reflection. The second argument to Boxes answers the
        ' confirmation.
        Dim clickDelete = Sub()
                              f.ButtonX1.PerformClick()
                              f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(2)
                              Dim raise = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                              raise.Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(2, 0)})
                          End Sub
        ' Answering No leaves all three rows; answering Yes deletes the first listed row, SH1.
        Assert.Single(Boxes(clickDelete, DialogResult.No))
        Assert.Equal(3, Query("SELECT * FROM SabtC").Rows.Count)
        Assert.Single(Boxes(clickDelete, DialogResult.Yes))
        Assert.Equal("SH2,SH3", String.Join(",", Query("SELECT numShasi FROM SabtC ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal("2:SH2,SH3", Shown())
        ' The totals cover only today's rows, so after SH1 is gone just SH2 counts: 500,000 in
        ' total, 0 by card and 500,000 net.
        OnUi(Sub() Assert.Equal({"1", "500,000", "0", "500,000"}, {f.lblTe.Text, f.lblMe.Text, f.lblK.Text, f.lblN.Text}))
        Assert.Single(Boxes(clickDelete, DialogResult.Yes))
        ' With SH2 deleted too, no row dated today is left and all four labels read 0.
        OnUi(Sub() Assert.Equal({"0", "0", "0", "0"}, {f.lblTe.Text, f.lblMe.Text, f.lblK.Text, f.lblN.Text}))
    End Sub

    <Fact>
    Public Sub SearchJoinsEveryConditionWithItsOwnParameter()
        Dim f As Karshenasi.frmSearch = Nothing
        OnUi(Sub()
                 Forms.frmSearch.Show()
                 f = Forms.frmSearch
             End Sub)
        ' The helper sets all five conditions to values that match SH1, with only the serial
        ' varying.
        Dim all = Function(serial As String) Search(f.chkNam, f.txtNamF, "علی", f.chkNsh, f.txtNmSh, "SH1", f.chkTa, f.chkPe, f.txtP4, "67",
                                                    f.txtP3, "ب", f.txtP2, "345", f.txtP1, "12", f.chkSr, f.txtSerial, serial)
        ' With serial 0000001 every condition matches SH1. With 0000003 the conditions disagree,
        ' so one not-found text appears and nothing is listed: each condition must hold for the
        ' same row.
        Assert.Empty(all("0000001"))
        Assert.Equal("1:SH1", Shown())
        Assert.Single(all("0000003"))
        Assert.Equal("0:", Shown())
        ' Search cleared only the checkboxes, so txtNmSh still holds "SH1" and the date box still
        ' holds today's date, and SH1 is found.
        Assert.Empty(Search(f.chkNam, f.txtNamF, "علی", f.chkNsh, f.chkTa))
        Assert.Equal("1:SH1", Shown())
    End Sub
End Class
