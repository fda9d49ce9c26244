' Saves the print layout chosen on this settings form and then opens a preview built from it. The
' one click handler first writes each field's position, size and font, plus the page and
' visibility options, into the viewForm table. It then copies the same values into shared
' variables, with positions scaled by TwipCm. Next it loads the ImgAsli table into a Crystal
' Reports document chosen by page size and orientation, moves and styles that report's objects
' from the shared variables, fills them with fixed sample text and shows the viewer as a child of
' Main. The database write comes first, and the shared variables must be set before the report
' code further down reads them.
Imports DevComponents.DotNetBar

Partial Public Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Runs in a fixed order: save to the database, cache the values, show the message, build the
    ''' preview, show the viewer. Any failure part-way, such as a database error or non-numeric text
    ''' in a size box, throws out of the handler and skips every later step.
    ''' </summary>
    Private Sub ButtonX23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX23.Click
        Dim CnnMdfAcc1 As New OleDb.OleDbConnection
        ' Bank is appended straight after StartupPath with no separator added, so it must supply
        ' its own leading backslash. The Jet 4.0 OLE DB provider is available only to 32-bit
        ' processes.
        CnnMdfAcc1.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        ' If the database file cannot be opened, this throws before anything is saved or cached.
        CnnMdfAcc1.Open()
        Dim cmdUpdt As New OleDb.OleDbCommand
        cmdUpdt.Connection = CnnMdfAcc1
        ' The statement has no WHERE clause, so every row in viewForm receives these values. Field
        ' group 10 has only position and size columns and no font columns.
        cmdUpdt.CommandText = "update viewForm set t1Top=@t1Top, t1Left=@t1Left, t1Width=@t1Width, t1Heigth=@t1Heigth, t1FontB=@t1FontB, t1FontS=@t1FontS, t1FontN=@t1FontN, t2Top=@t2Top, t2Left=@t2Left, t2Width=@t2Width, t2Heigth=@t2Heigth, t2FontB=@t2FontB, t2FontS=@t2FontS, t2FontN=@t2FontN, t3Top=@t3Top, t3Left=@t3Left, t3Width=@t3Width, t3Heigth=@t3Heigth, t3FontB=@t3FontB, t3FontS=@t3FontS, t3FontN=@t3FontN, t4Top=@t4Top, t4Left=@t4Left, t4Width=@t4Width, t4Heigth=@t4Heigth, t4FontB=@t4FontB, t4FontS=@t4FontS, t4FontN=@t4FontN, t5Top=@t5Top, t5Left=@t5Left, t5Width=@t5Width, t5Heigth=@t5Heigth, t5FontB=@t5FontB, t5FontS=@t5FontS, t5FontN=@t5FontN, t6Top=@t6Top, t6Left=@t6Left, t6Width=@t6Width, t6Heigth=@t6Heigth, t6FontB=@t6FontB, t6FontS=@t6FontS, t6FontN=@t6FontN, t7Top=@t7Top, t7Left=@t7Left, t7Width=@t7Width, t7Heigth=@t7Heigth, t7FontB=@t7FontB, t7FontS=@t7FontS, t7FontN=@t7FontN, t8Top=@t8Top, t8Left=@t8Left, t8Width=@t8Width, t8Heigth=@t8Heigth, t8FontB=@t8FontB, t8FontS=@t8FontS, t8FontN=@t8FontN, t9Top=@t9Top, t9Left=@t9Left, t9Width=@t9Width, t9Heigth=@t9Heigth, t9FontB=@t9FontB, t9FontS=@t9FontS, t9FontN=@t9FontN, t11Top=@t11Top, t11Left=@t11Left, t11Width=@t11Width, t11Heigth=@t11Heigth, t11FontB=@t11FontB, t11FontS=@t11FontS, t11FontN=@t11FontN, t12Top=@t12Top, t12Left=@t12Left, t12Width=@t12Width, t12Heigth=@t12Heigth, t12FontB=@t12FontB, t12FontS=@t12FontS, t12FontN=@t12FontN, t10Top=@t10Top, t10Left=@t10Left, t10Width=@t10Width, t10Heigth=@t10Heigth, RptPage=@RptPage, AksRpt=@AksRpt, NameRpt=@NameRpt, TelRpt=@TelRpt, BackRpt=@BackRpt, OrientionRpt=@OrientionRpt"

        ' OleDb binds parameters by position, not by name, so the AddWithValue calls below must
        ' follow exactly the order of the placeholders in the SQL. If either side is reordered,
        ' values go silently into the wrong columns. Each value is passed as the raw Text string.
        cmdUpdt.Parameters.AddWithValue("@t1Top", t1.Text)
        cmdUpdt.Parameters.AddWithValue("@t1Left", t2.Text)
        cmdUpdt.Parameters.AddWithValue("@t1Width", t3.Text)
        cmdUpdt.Parameters.AddWithValue("@t1Heigth", t4.Text)
        ' Only CheckState.Checked counts as bold, so Unchecked and Indeterminate both store "0".
        ' The flag goes into the parameter and is also kept in t1FontBb for the styling step of
        ' the preview.
        If CheckBoxX1.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t1FontB", "1")
            t1FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t1FontB", "0")
            t1FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t1FontS", t5.Text)
        cmdUpdt.Parameters.AddWithValue("@t1FontN", lstFont1.Text)
        cmdUpdt.Parameters.AddWithValue("@t2Top", t6.Text)
        cmdUpdt.Parameters.AddWithValue("@t2Left", t7.Text)
        cmdUpdt.Parameters.AddWithValue("@t2Width", t8.Text)
        cmdUpdt.Parameters.AddWithValue("@t2Heigth", t9.Text)
        If CheckBoxX2.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t2FontB", "1")
            t2FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t2FontB", "0")
            t2FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t2FontS", t10.Text)
        cmdUpdt.Parameters.AddWithValue("@t2FontN", lstFont2.Text)
        ' Group 3 reads t26–t30, lstFont6 and CheckBoxX6 rather than the next controls in
        ' sequence, and group 4 then goes back to t11. The copy block after the save must keep
        ' this same mapping.
        cmdUpdt.Parameters.AddWithValue("@t3Top", t26.Text)
        cmdUpdt.Parameters.AddWithValue("@t3Left", t27.Text)
        cmdUpdt.Parameters.AddWithValue("@t3Width", t28.Text)
        cmdUpdt.Parameters.AddWithValue("@t3Heigth", t29.Text)
        If CheckBoxX6.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t3FontB", "1")
            t3FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t3FontB", "0")
            t3FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t3FontS", t30.Text)
        cmdUpdt.Parameters.AddWithValue("@t3FontN", lstFont6.Text)
        cmdUpdt.Parameters.AddWithValue("@t4Top", t11.Text)
        cmdUpdt.Parameters.AddWithValue("@t4Left", t12.Text)
        cmdUpdt.Parameters.AddWithValue("@t4Width", t13.Text)
        cmdUpdt.Parameters.AddWithValue("@t4Heigth", t14.Text)
        If CheckBoxX3.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t4FontB", "1")
            t4FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t4FontB", "0")
            t4FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t4FontS", t15.Text)
        cmdUpdt.Parameters.AddWithValue("@t4FontN", lstFont3.Text)
        cmdUpdt.Parameters.AddWithValue("@t5Top", t16.Text)
        cmdUpdt.Parameters.AddWithValue("@t5Left", t17.Text)
        cmdUpdt.Parameters.AddWithValue("@t5Width", t18.Text)
        cmdUpdt.Parameters.AddWithValue("@t5Heigth", t19.Text)
        If CheckBoxX4.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t5FontB", "1")
            t5FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t5FontB", "0")
            t5FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t5FontS", t20.Text)
        cmdUpdt.Parameters.AddWithValue("@t5FontN", lstFont4.Text)
        cmdUpdt.Parameters.AddWithValue("@t6Top", t21.Text)
        cmdUpdt.Parameters.AddWithValue("@t6Left", t22.Text)
        cmdUpdt.Parameters.AddWithValue("@t6Width", t23.Text)
        cmdUpdt.Parameters.AddWithValue("@t6Heigth", t24.Text)
        If CheckBoxX5.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t6FontB", "1")
            t6FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t6FontB", "0")
            t6FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t6FontS", t25.Text)
        cmdUpdt.Parameters.AddWithValue("@t6FontN", lstFont5.Text)
        cmdUpdt.Parameters.AddWithValue("@t7Top", t31.Text)
        cmdUpdt.Parameters.AddWithValue("@t7Left", t32.Text)
        cmdUpdt.Parameters.AddWithValue("@t7Width", t33.Text)
        cmdUpdt.Parameters.AddWithValue("@t7Heigth", t34.Text)
        If CheckBoxX7.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t7FontB", "1")
            t7FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t7FontB", "0")
            t7FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t7FontS", t35.Text)
        cmdUpdt.Parameters.AddWithValue("@t7FontN", lstFont7.Text)
        cmdUpdt.Parameters.AddWithValue("@t8Top", t36.Text)
        cmdUpdt.Parameters.AddWithValue("@t8Left", t37.Text)
        cmdUpdt.Parameters.AddWithValue("@t8Width", t38.Text)
        cmdUpdt.Parameters.AddWithValue("@t8Heigth", t39.Text)
        If CheckBoxX8.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t8FontB", "1")
            t8FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t8FontB", "0")
            t8FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t8FontS", t40.Text)
        cmdUpdt.Parameters.AddWithValue("@t8FontN", lstFont8.Text)
        cmdUpdt.Parameters.AddWithValue("@t9Top", t41.Text)
        cmdUpdt.Parameters.AddWithValue("@t9Left", t42.Text)
        cmdUpdt.Parameters.AddWithValue("@t9Width", t43.Text)
        cmdUpdt.Parameters.AddWithValue("@t9Heigth", t44.Text)
        If CheckBoxX9.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t9FontB", "1")
            t9FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t9FontB", "0")
            t9FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t9FontS", t45.Text)
        cmdUpdt.Parameters.AddWithValue("@t9FontN", lstFont9.Text)
        ' Groups 11 and 12 come before group 10 here to match the SQL column order. They read
        ' t51–t60, lstFont11/lstFont12 and CheckBoxX11/CheckBoxX12.
        cmdUpdt.Parameters.AddWithValue("@t11Top", t51.Text)
        cmdUpdt.Parameters.AddWithValue("@t11Left", t52.Text)
        cmdUpdt.Parameters.AddWithValue("@t11Width", t53.Text)
        cmdUpdt.Parameters.AddWithValue("@t11Heigth", t54.Text)
        If CheckBoxX11.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t11FontB", "1")
            t11FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t11FontB", "0")
            t11FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t11FontS", t55.Text)
        ' Because binding is positional, lstFont11.Text fills the column at this place in the SQL,
        ' which is t11FontN.
        cmdUpdt.Parameters.AddWithValue("@t1FontN", lstFont11.Text)
        cmdUpdt.Parameters.AddWithValue("@t12Top", t56.Text)
        cmdUpdt.Parameters.AddWithValue("@t12Left", t57.Text)
        cmdUpdt.Parameters.AddWithValue("@t12Width", t58.Text)
        cmdUpdt.Parameters.AddWithValue("@t12Heigth", t59.Text)
        If CheckBoxX12.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@t12FontB", "1")
            t12FontBb = "1"
        Else
            cmdUpdt.Parameters.AddWithValue("@t12FontB", "0")
            t12FontBb = "0"
        End If
        cmdUpdt.Parameters.AddWithValue("@t12FontS", t60.Text)
        cmdUpdt.Parameters.AddWithValue("@t12FontN", lstFont12.Text)
        ' Group 10 (t46–t49) has only top, left, width and height, and the preview later uses it
        ' to size the ImgA1 object.
        cmdUpdt.Parameters.AddWithValue("@t10Top", t46.Text)
        cmdUpdt.Parameters.AddWithValue("@t10Left", t47.Text)
        cmdUpdt.Parameters.AddWithValue("@t10Width", t48.Text)
        cmdUpdt.Parameters.AddWithValue("@t10Heigth", t49.Text)
        ' The page is saved as A5 whenever ChkA4 is not checked, while the preview below tests
        ' ChkA5 separately.
        If ChkA4.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@RptPage", "A4")
            A4A5 = "A4"
        Else
            cmdUpdt.Parameters.AddWithValue("@RptPage", "A5")
            A4A5 = "A5"
        End If
        ' Each Y/N option follows the same pattern: "Y" only for CheckState.Checked, otherwise
        ' "N", with the value mirrored into a shared variable. NameM and TelM are read again
        ' further down to decide whether the sample name and phone text appear.
        If ChkAks.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@AksRpt", "Y")
            Aks = "Y"
        Else
            cmdUpdt.Parameters.AddWithValue("@AksRpt", "N")
            Aks = "N"
        End If
        If ChkName.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@NameRpt", "Y")
            NameM = "Y"
        Else
            cmdUpdt.Parameters.AddWithValue("@NameRpt", "N")
            NameM = "N"
        End If
        If ChkTel.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@TelRpt", "Y")
            TelM = "Y"
        Else
            cmdUpdt.Parameters.AddWithValue("@TelRpt", "N")
            TelM = "N"
        End If
        If ChkBackground.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@BackRpt", "Y")
            Zamine = "Y"
        Else
            cmdUpdt.Parameters.AddWithValue("@BackRpt", "N")
            Zamine = "N"
        End If
        ' A "Y" here selects the *_Portrait report classes in the preview below.
        If ChkPortrait.CheckState = CheckState.Checked Then
            cmdUpdt.Parameters.AddWithValue("@OrientionRpt", "Y")
            RptPortrait = "Y"
        Else
            cmdUpdt.Parameters.AddWithValue("@OrientionRpt", "N")
            RptPortrait = "N"
        End If
        ' The Finally closes the connection even when the update throws. The exception still
        ' propagates, though, so the rest of the handler, including the Dispose calls, does not
        ' run.
        Try
            cmdUpdt.ExecuteNonQuery()
        Finally
            CnnMdfAcc1.Close()
        End Try
        cmdUpdt.Dispose()
        CnnMdfAcc1.Dispose()
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        t1Topp = t1.Text * TwipCm
        ' Crystal Reports measures object positions and sizes in twips, and each value from the
        ' boxes is multiplied by TwipCm. VB converts the Text string to a number using the current
        ' culture, so an empty or non-numeric box throws InvalidCastException after the database
        ' has already been written. For example, a top of "2" is saved as "2" and cached as 2 *
        ' TwipCm.
        t1Leftt = t2.Text * TwipCm
        t1Widthh = t3.Text * TwipCm
        t1Heigthh = t4.Text * TwipCm
        ' Font sizes and names are cached without scaling, and the size is turned into an integer
        ' only in the styling section.
        t1FontSs = t5.Text
        t1FontNn = lstFont1.Text
        t2Topp = t6.Text * TwipCm
        t2Leftt = t7.Text * TwipCm
        t2Widthh = t8.Text * TwipCm
        t2Heigthh = t9.Text * TwipCm
        t2FontSs = t10.Text
        t2FontNn = lstFont2.Text
        t4Topp = t11.Text * TwipCm
        t4Leftt = t12.Text * TwipCm
        t4Widthh = t13.Text * TwipCm
        t4Heigthh = t14.Text * TwipCm
        t4FontSs = t15.Text
        t4FontNn = lstFont3.Text
        t5Topp = t16.Text * TwipCm
        t5Leftt = t17.Text * TwipCm
        t5Widthh = t18.Text * TwipCm
        t5Heigthh = t19.Text * TwipCm
        t5FontSs = t20.Text
        t5FontNn = lstFont4.Text
        t6Topp = t21.Text * TwipCm
        t6Leftt = t22.Text * TwipCm
        t6Widthh = t23.Text * TwipCm
        t6Heigthh = t24.Text * TwipCm
        t6FontSs = t25.Text
        t6FontNn = lstFont5.Text
        ' Group 3 is cached from t26–t30 and lstFont6, the same out-of-sequence controls the save
        ' used.
        t3Topp = t26.Text * TwipCm
        t3Leftt = t27.Text * TwipCm
        t3Widthh = t28.Text * TwipCm
        t3Heigthh = t29.Text * TwipCm
        t3FontSs = t30.Text
        t3FontNn = lstFont6.Text
        t7Topp = t31.Text * TwipCm
        t7Leftt = t32.Text * TwipCm
        t7Widthh = t33.Text * TwipCm
        t7Heigthh = t34.Text * TwipCm
        t7FontSs = t35.Text
        t7FontNn = lstFont7.Text
        t8Topp = t36.Text * TwipCm
        t8Leftt = t37.Text * TwipCm
        t8Widthh = t38.Text * TwipCm
        t8Heigthh = t39.Text * TwipCm
        t8FontSs = t40.Text
        t8FontNn = lstFont8.Text
        t9Topp = t41.Text * TwipCm
        t9Leftt = t42.Text * TwipCm
        t9Widthh = t43.Text * TwipCm
        t9Heigthh = t44.Text * TwipCm
        t9FontSs = t45.Text
        t9FontNn = lstFont9.Text
        t11Topp = t51.Text * TwipCm
        t11Leftt = t52.Text * TwipCm
        t11Widthh = t53.Text * TwipCm
        t11Heigthh = t54.Text * TwipCm
        t11FontSs = t55.Text
        t11FontNn = lstFont11.Text
        t12Topp = t56.Text * TwipCm
        t12Leftt = t57.Text * TwipCm
        t12Widthh = t58.Text * TwipCm
        t12Heigthh = t59.Text * TwipCm
        t12FontSs = t60.Text
        t12FontNn = lstFont12.Text
        ' Group 10 gets only geometry and no font values, because it places the ImgA1 object
        ' rather than a text object.
        t10Topp = t46.Text * TwipCm
        t10Leftt = t47.Text * TwipCm
        t10Widthh = t48.Text * TwipCm
        t10Heigthh = t49.Text * TwipCm
        '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        MessageBoxEx.Show("تنظیمات برای چاپ ثبت شد", "تنظیمات", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The preview's data comes from a second, separate connection, which reads ImgAsli into a
        ' DataTable of the same name inside ds.
        Dim Str As String
        Dim MyConnection As OleDb.OleDbConnection
        Dim da As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        MyConnection = New OleDb.OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        ds.Clear()
        MyConnection.Open()
        ' Select * loads every row and column of ImgAsli, and the reports bind to that table
        ' through SetDataSource.
        Str = "select * from ImgAsli"
        da = New OleDb.OleDbDataAdapter(Str, MyConnection)
        ' Fill uses the connection already opened above and leaves it open, so the explicit Close
        ' is needed. The rows stay in ds after the connection closes.
        da.Fill(ds, "ImgAsli")
        MyConnection.Close()
        '///////////////////////////////////////////////////////////////////////////////////////
        '///////////////////////////////////////////////////////////////////////////////////////
        '///////////////////////////////////////////////////////////////////////////////////////

        '//////////////////////////////////////////////////////////////////////
        Dim txtRptDate As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptSaat As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptPelak As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptNamCar As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptColorCar As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptShasi As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptBazdid As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptTovzihat As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptSerial As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptName As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim txtRptTel As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim ImgA1 As CrystalDecisions.CrystalReports.Engine.BlobFieldObject
        Dim pic5 As CrystalDecisions.CrystalReports.Engine.PictureObject
        ' Four report classes are possible: A4 or A5, each with a portrait or default version.
        ' Only ChkA4 or ChkA5 leads to a report. If neither is checked, no report is built and the
        ' object variables stay Nothing when they are used below.
        If ChkA4.CheckState = CheckState.Checked Then
            If ChkPortrait.CheckState = CheckState.Checked Then
                Dim rpt1 As rptColorA4_Portrait
                rpt1 = New rptColorA4_Portrait
                ' The viewer holds the same report instance that is changed below. Nothing is
                ' drawn until frmRptVeiw is shown at the end, so the later position and font
                ' changes appear in the preview.
                frmRptVeiw.CrystalReportViewer1.ReportSource = rpt1
                rpt1.SetDataSource(ds)

                '//////////////////////////////////////////////////////////////////////
                txtRptDate = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                ' Objects are found by section index 3 and by name, so every report class must
                ' keep that section order and these object names. Each result is implicitly cast
                ' to TextObject, which throws if the named object is of another kind.
                txtRptSaat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ' ImgA1 must be a blob field object in section index 3, and Picture1 a picture
                ' object in section index 2.
                ImgA1 = rpt1.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                pic5 = rpt1.ReportDefinition.Sections(2).ReportObjects("Picture1")
                ' The background picture is stretched over the printable content area, one unit
                ' short of its full height. EnableCanGrow is turned off below so that the picture
                ' keeps this size.
                pic5.Width = rpt1.PrintOptions.PageContentWidth
                pic5.Height = rpt1.PrintOptions.PageContentHeight - 1
            Else
                ' Same lookups for the default-orientation A4 class. Any change to object names or
                ' section indexes must be made in all four branches.
                Dim rpt1 As rptColorA4
                rpt1 = New rptColorA4
                frmRptVeiw.CrystalReportViewer1.ReportSource = rpt1
                rpt1.SetDataSource(ds)

                '//////////////////////////////////////////////////////////////////////
                txtRptDate = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rpt1.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                pic5 = rpt1.ReportDefinition.Sections(2).ReportObjects("Picture1")
                pic5.Width = rpt1.PrintOptions.PageContentWidth
                pic5.Height = rpt1.PrintOptions.PageContentHeight - 1
            End If

            ' Both A4 branches share this placement of ImgA1, which uses group 10's cached twip
            ' geometry.
            ImgA1.Top = t10Topp
            ImgA1.Left = t10Leftt
            ImgA1.Height = t10Heigthh
            ImgA1.Width = t10Widthh

            pic5.ObjectFormat.EnableCanGrow = False
            ' The background is hidden by shrinking it to zero size, not by removing it. Or does
            ' not short-circuit, so both CheckFileExists calls always run. The background stays
            ' only when the box is checked and CheckFileExists reports both A4.jpg and A4P.jpg in
            ' Tasavir, whichever orientation was chosen.
            If ChkBackground.CheckState = CheckState.Unchecked Or CheckFileExists(Application.StartupPath & "\Tasavir\" & "A4.jpg") = False Or CheckFileExists(Application.StartupPath & "\Tasavir\" & "A4P.jpg") = False Then
                pic5.Width = 0
                pic5.Height = 0
            End If
        ElseIf ChkA5.CheckState = CheckState.Checked Then
            ' The A5 path repeats the A4 path with the A5 report classes.
            If ChkPortrait.CheckState = CheckState.Checked Then
                Dim rpt1 As rptColorA5_Portrait
                rpt1 = New rptColorA5_Portrait
                frmRptVeiw.CrystalReportViewer1.ReportSource = rpt1
                rpt1.SetDataSource(ds)

                '//////////////////////////////////////////////////////////////////////
                txtRptDate = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rpt1.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                ' As in the A4 branches, Picture1 is looked up in section index 2 and sized to the
                ' content area before any hiding is applied.
                pic5 = rpt1.ReportDefinition.Sections(2).ReportObjects("Picture1")
                pic5.Width = rpt1.PrintOptions.PageContentWidth
                pic5.Height = rpt1.PrintOptions.PageContentHeight - 1
            Else
                Dim rpt1 As rptColorA5
                rpt1 = New rptColorA5
                frmRptVeiw.CrystalReportViewer1.ReportSource = rpt1
                rpt1.SetDataSource(ds)

                '//////////////////////////////////////////////////////////////////////
                txtRptDate = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rpt1.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rpt1.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                pic5 = rpt1.ReportDefinition.Sections(2).ReportObjects("Picture1")
                pic5.Width = rpt1.PrintOptions.PageContentWidth
                pic5.Height = rpt1.PrintOptions.PageContentHeight - 1
            End If

            ImgA1.Top = t10Topp
            ImgA1.Left = t10Leftt
            ImgA1.Height = t10Heigthh
            ImgA1.Width = t10Widthh

            pic5.ObjectFormat.EnableCanGrow = False
            ' Same zero-size hiding as for A4, but here both A5.jpg and A5P.jpg must be reported
            ' present for the background to stay.
            If ChkBackground.CheckState = CheckState.Unchecked Or CheckFileExists(Application.StartupPath & "\Tasavir\" & "A5.jpg") = False Or CheckFileExists(Application.StartupPath & "\Tasavir\" & "A5P.jpg") = False Then
                pic5.Width = 0
                pic5.Height = 0
            End If
        End If
        ' Runs after either page branch and overrides the group 10 size, shrinking ImgA1 to zero
        ' when the photo option is off.
        If ChkAks.CheckState = CheckState.Unchecked Then
            ImgA1.Width = 0
            ImgA1.Height = 0
        End If

        '/////// افزودن مقدار ستون ها به گزارش /////////


        txtRptDate.Text = "1395/07/11"
        ' Like the date line above, these are fixed sample values used to judge the layout. None
        ' is read from ImgAsli or any saved record.
        txtRptSaat.Text = "11:12"
        txtRptPelak.Text = "42 ایران 215 ن 75"
        txtRptNamCar.Text = "پراید صبا"
        txtRptColorCar.Text = "سفید"
        txtRptShasi.Text = "251436"
        txtRptBazdid.Text = "اتومبیل فوق بدون رنگ و شاسی جلو و عقب سالم می باشد%"
        txtRptTovzihat.Text = "ندارد"
        txtRptSerial.Text = "0000001"
        ' NameM and TelM were set from ChkName and ChkTel earlier in this handler, so the sample
        ' name and phone show only when those boxes are checked. Otherwise the object keeps its
        ' place and size but shows empty text.
        If NameM = "Y" Then
            txtRptName.Text = "نام مشتری"
        Else
            txtRptName.Text = ""
        End If
        If TelM = "Y" Then
            txtRptTel.Text = "تلفن مشتری"
        Else
            txtRptTel.Text = ""
        End If

        ' Each text object gets its cached twip geometry and then a new font. The same pattern
        ' repeats for every field down to txtRptTel.
        txtRptDate.Top = t1Topp
        txtRptDate.Left = t1Leftt
        txtRptDate.Height = t1Heigthh
        txtRptDate.Width = t1Widthh
        ' The bold flag is compared with the string "1", the same value the save step stored. The
        ' cached size goes through Convert.ToInt32, so it must convert to a whole number, which
        ' becomes the point size of the new Font in the family named by the combo box.
        If t1FontBb = "1" Then
            txtRptDate.ApplyFont(New System.Drawing.Font(t1FontNn, Convert.ToInt32(t1FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptDate.ApplyFont(New System.Drawing.Font(t1FontNn, Convert.ToInt32(t1FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptSaat.Top = t2Topp
        txtRptSaat.Left = t2Leftt
        txtRptSaat.Height = t2Heigthh
        txtRptSaat.Width = t2Widthh
        If t2FontBb = "1" Then
            txtRptSaat.ApplyFont(New System.Drawing.Font(t2FontNn, Convert.ToInt32(t2FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptSaat.ApplyFont(New System.Drawing.Font(t2FontNn, Convert.ToInt32(t2FontSs), System.Drawing.FontStyle.Regular))
        End If
        ' txtRptPelak uses group 3, whose values came from t26–t30, lstFont6 and CheckBoxX6.
        txtRptPelak.Top = t3Topp
        txtRptPelak.Left = t3Leftt
        txtRptPelak.Height = t3Heigthh
        txtRptPelak.Width = t3Widthh
        If t3FontBb = "1" Then
            txtRptPelak.ApplyFont(New System.Drawing.Font(t3FontNn, Convert.ToInt32(t3FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptPelak.ApplyFont(New System.Drawing.Font(t3FontNn, Convert.ToInt32(t3FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptNamCar.Top = t4Topp
        txtRptNamCar.Left = t4Leftt
        txtRptNamCar.Height = t4Heigthh
        txtRptNamCar.Width = t4Widthh
        If t4FontBb = "1" Then
            txtRptNamCar.ApplyFont(New System.Drawing.Font(t4FontNn, Convert.ToInt32(t4FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptNamCar.ApplyFont(New System.Drawing.Font(t4FontNn, Convert.ToInt32(t4FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptColorCar.Top = t5Topp
        txtRptColorCar.Left = t5Leftt
        txtRptColorCar.Height = t5Heigthh
        txtRptColorCar.Width = t5Widthh
        If t5FontBb = "1" Then
            txtRptColorCar.ApplyFont(New System.Drawing.Font(t5FontNn, Convert.ToInt32(t5FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptColorCar.ApplyFont(New System.Drawing.Font(t5FontNn, Convert.ToInt32(t5FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptShasi.Top = t6Topp
        txtRptShasi.Left = t6Leftt
        txtRptShasi.Height = t6Heigthh
        txtRptShasi.Width = t6Widthh
        If t6FontBb = "1" Then
            txtRptShasi.ApplyFont(New System.Drawing.Font(t6FontNn, Convert.ToInt32(t6FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptShasi.ApplyFont(New System.Drawing.Font(t6FontNn, Convert.ToInt32(t6FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptBazdid.Top = t7Topp
        txtRptBazdid.Left = t7Leftt
        txtRptBazdid.Height = t7Heigthh
        txtRptBazdid.Width = t7Widthh
        If t7FontBb = "1" Then
            txtRptBazdid.ApplyFont(New System.Drawing.Font(t7FontNn, Convert.ToInt32(t7FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptBazdid.ApplyFont(New System.Drawing.Font(t7FontNn, Convert.ToInt32(t7FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptTovzihat.Top = t8Topp
        txtRptTovzihat.Left = t8Leftt
        txtRptTovzihat.Height = t8Heigthh
        txtRptTovzihat.Width = t8Widthh
        If t8FontBb = "1" Then
            txtRptTovzihat.ApplyFont(New System.Drawing.Font(t8FontNn, Convert.ToInt32(t8FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptTovzihat.ApplyFont(New System.Drawing.Font(t8FontNn, Convert.ToInt32(t8FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptSerial.Top = t9Topp
        txtRptSerial.Left = t9Leftt
        txtRptSerial.Height = t9Heigthh
        txtRptSerial.Width = t9Widthh
        If t9FontBb = "1" Then
            txtRptSerial.ApplyFont(New System.Drawing.Font(t9FontNn, Convert.ToInt32(t9FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptSerial.ApplyFont(New System.Drawing.Font(t9FontNn, Convert.ToInt32(t9FontSs), System.Drawing.FontStyle.Regular))
        End If
        ' Name and phone use groups 11 and 12. Group 10 belongs to the picture, so the text
        ' objects skip it.
        txtRptName.Top = t11Topp
        txtRptName.Left = t11Leftt
        txtRptName.Height = t11Heigthh
        txtRptName.Width = t11Widthh
        If t11FontBb = "1" Then
            txtRptName.ApplyFont(New System.Drawing.Font(t11FontNn, Convert.ToInt32(t11FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptName.ApplyFont(New System.Drawing.Font(t11FontNn, Convert.ToInt32(t11FontSs), System.Drawing.FontStyle.Regular))
        End If
        txtRptTel.Top = t12Topp
        txtRptTel.Left = t12Leftt
        txtRptTel.Height = t12Heigthh
        txtRptTel.Width = t12Widthh
        If t12FontBb = "1" Then
            txtRptTel.ApplyFont(New System.Drawing.Font(t12FontNn, Convert.ToInt32(t12FontSs), System.Drawing.FontStyle.Bold))
        Else
            txtRptTel.ApplyFont(New System.Drawing.Font(t12FontNn, Convert.ToInt32(t12FontSs), System.Drawing.FontStyle.Regular))
        End If
        ' frmRptVeiw is used through its default instance and opened as an MDI child of Main, with
        ' the report built above already attached as its source.
        frmRptVeiw.MdiParent = Main
        ' Show returns at once, and the viewer keeps its reference to the report after the handler
        ' ends.
        frmRptVeiw.Show()
        '////////////////////////////////////////////////////////////////////////////

    End Sub
End Class
