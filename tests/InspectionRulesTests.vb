Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports Karshenasi.Tests.InspectionTests

''' <summary>The rules of a new inspection: serial padding, price grouping and net price, report branch and options.</summary>
Public Class InspectionRulesTests
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub NextSerialIsPaddedToSevenDigits()
        OnUi(Sub()
                 StartMain()
                 ' Each case is written as "last stored serial:expected next". An empty table
                 ' gives 0000001. The unpadded "41" gives 0000042, and 0999999 rolls to 1000000,
                 ' which is still seven digits.
                 For Each c In {":0000001", "0000009:0000010", "41:0000042", "0999999:1000000"}
                     ' The inserted rows pile up across the cases, and each one carries the
                     ' largest serial so far.
                     If c.Split(":"c)(0) <> "" Then Query("INSERT INTO SabtC (numShasi, Serial) VALUES ('P', ?)", c.Split(":"c)(0))
                     Dim f = NewCase("P")
                     Assert.Equal(c.Split(":"c)(1), f.lblSerial.Text)
                     ' btnEnseraf closes the form without saving, so only the inserted rows decide
                     ' the next case.
                     f.btnEnseraf.PerformClick()
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub PricesAreGroupedAndNetIsTotalMinusCard()
        OnUi(Sub()
                 StartMain()
                 Dim f = NewCase("M1")
                 ' Both prices are grouped with commas as soon as they are set, and the net is
                 ' 10,000,000 − 2,500,000 = 7,500,000.
                 f.txtMablagh.Text = "10000000"
                 f.txtMablaghK.Text = "2500000"
                 Assert.Equal({"10,000,000", "2,500,000", "7,500,000"}, {f.txtMablagh.Text, f.txtMablaghK.Text, f.txtMablaghN.Text})
                 ' "12a3" keeps only the digits before the letter, "12". The net then goes
                 ' negative: 12 − 2,500,000 = −2,499,988.
                 f.txtMablagh.Text = "12a3"
                 Assert.Equal({"12", "-2,499,988"}, {f.txtMablagh.Text, f.txtMablaghN.Text})
             End Sub)
    End Sub

    <Fact>
    Public Sub ReportFollowsPageOrientationAndOptions()
        OnUi(Sub()
                 StartMain()
                 ' ImgA.jpg is copied under the three background names that the report variants
                 ' read from Tasavir.
                 Dim pics As String = Path.Combine(Application.StartupPath, "Tasavir")
                 For Each name In {"A4.jpg", "A4P.jpg", "A5.jpg"}
                     File.Copy(Path.Combine(pics, "ImgA.jpg"), Path.Combine(pics, name))
                 Next
                 ' Each case reads "page portrait option expected-report". The option value sets
                 ' NameM, TelM and Aks together.
                 For Each c In {"A4 N Y rptColorA4", "A4 Y N rptColorA4_Portrait", "A5 N Y rptColorA5", "A5 Y N rptColorA5_Portrait"}
                     Dim v = c.Split(" "c)
                     Karshenasi.Variabalss.A4A5 = v(0) : Karshenasi.Variabalss.RptPortrait = v(1)
                     Karshenasi.Variabalss.NameM = v(2) : Karshenasi.Variabalss.TelM = v(2)
                     Karshenasi.Variabalss.Aks = v(2) : Karshenasi.Variabalss.Zamine = "Y"
                     ' Only the A5 portrait case runs with Zamine set to N.
                     If c.StartsWith("A5 Y") Then Karshenasi.Variabalss.Zamine = "N"
                     Dim f = NewCase("R" & v(0))
                     Fill(f)
                     f.SabtE.PerformClick()
                     Dim r As ReportDocument = Forms.frmRptVeiw.CrystalReportViewer1.ReportSource
                     Assert.Equal(v(3), r.GetType().Name)
                     ' With the option at Y, the name, the telephone and ImgA1 (at t10Widthh)
                     ' appear in the report. With N they are empty and 0 wide. Picture1 spans the
                     ' page content only on A4 and has width 0 on A5.
                     Dim shown As Boolean = v(2) = "Y"
                     Assert.Equal(If(shown, "علی رضایی", ""), CType(Obj(r, "txtRptName"), TextObject).Text)
                     Assert.Equal(If(shown, "09121234567", ""), CType(Obj(r, "txtRptTel"), TextObject).Text)
                     Assert.Equal(If(shown, CInt(Karshenasi.Variabalss.t10Widthh), 0), Obj(r, "ImgA1").Width)
                     Assert.Equal(If(v(0) = "A4", r.PrintOptions.PageContentWidth, 0), Obj(r, "Picture1").Width)
                 Next
             End Sub)
    End Sub
End Class
