' Saves the edited record back into table SabtC and then either returns to the search form or
' builds a printable Crystal report of the record. Both click handlers first call SabtC_Update,
' which writes every form field (and, when Taghyir is True, a saved copy of the picture) to the
' row matching idV and returns the plate text. SabtEV_Click then calls ImageGozaresh and loads
' table ImgAsli into a DataSet as the report's data. It picks one of four report classes from A4A5
' and RptPortrait, and places, sizes and styles each report object from the layout settings t1 to
' t12. Both handlers finish by showing frmSearch under Main and closing this form.
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' The saving part of SabtEV, shared with SabtEs1: updates the record idV in SabtC and returns
    ''' the plate text.
    ''' </summary>
    Private Function SabtC_Update() As String
        ' Pe is the plate text. The four plate boxes win whenever txtNP1 is non-empty, even if
        ' TxtP is also filled. For example, "12", "345", "ب" and "67" give "12 ایران 345 ب 67".
        ' Otherwise TxtP alone gives TxtP & " ایران ", and with both empty the result is a single
        ' space, not an empty string.
        Dim Pe As String
        If txtNP1.Text <> "" Then
            Pe = txtNP1.Text & " ایران " & txtNP2.Text & " " & txtNP3.Text & " " & txtNP4.Text
        Else
            If TxtP.Text <> "" Then
                Pe = TxtP.Text & " ایران "
            Else
                Pe = " "
            End If
        End If

        Dim con As New OleDbConnection

        ' Bank is appended straight to Application.StartupPath, which has no trailing separator,
        ' so Bank has to begin with its own backslash for the path to resolve.
        con.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        con.Open()
        Dim cmd As New OleDbCommand
        cmd.Connection = con

        ' With the Jet OleDb provider, parameters bind by position, not by name. The AddWithValue
        ' calls below must therefore follow the exact order of the placeholders in this statement,
        ' ending with @ID. LIKE with a value that has no wildcards behaves as an equality test on
        ' the text form of idV.
        cmd.CommandText = "update SabtC set Tarikh=@Tarikh, Saat=@Saat, NamFamil=@NamFamil, Ncolor=@Ncolor, Ncar=@Ncar, numShasi=@numShasi, Pelak=@Pelak, shBcolor=@shBcolor, Tovzihat=@Tovzihat, MablaghD=@MablaghD, MablaghDN=@MablaghDN, MablaghDK=@MablaghDK, Pelak1=@Pelak1, Pelak2=@Pelak2, Pelak3=@Pelak3, Pelak4=@Pelak4, Pelak5=@Pelak5, Tell=@Tell, Serial=@Serial, NamFamilNotSpace=@NamFamilNotSpace, imgE=@imgE, TColor=@TColor where ID like @ID"

        ' Any column added to the SET list needs its AddWithValue inserted at the same position in
        ' this sequence, or every later value shifts into the wrong column.
        cmd.Parameters.AddWithValue("@Tarikh", txtDate.Text)
        cmd.Parameters.AddWithValue("@Saat", lblSaat.Text)
        cmd.Parameters.AddWithValue("@NamFamil", txtNam.Text)
        cmd.Parameters.AddWithValue("@Ncolor", cmbNcolor.Text)
        cmd.Parameters.AddWithValue("@Ncar", cmbNcar.Text)
        cmd.Parameters.AddWithValue("@numShasi", txtNumShasi.Text)
        cmd.Parameters.AddWithValue("@Pelak", Pe)
        cmd.Parameters.AddWithValue("@shBcolor", txtShBcolor.Text)
        cmd.Parameters.AddWithValue("@Tovzihat", txtTovzihat.Text)
        cmd.Parameters.AddWithValue("@MablaghD", txtMablagh.Text)
        cmd.Parameters.AddWithValue("@MablaghDN", txtMablaghN.Text)
        cmd.Parameters.AddWithValue("@MablaghDK", txtMablaghK.Text)
        cmd.Parameters.AddWithValue("@Pelak1", txtNP1.Text)
        cmd.Parameters.AddWithValue("@Pelak2", txtNP2.Text)
        cmd.Parameters.AddWithValue("@Pelak3", txtNP3.Text)
        cmd.Parameters.AddWithValue("@Pelak4", txtNP4.Text)
        cmd.Parameters.AddWithValue("@Pelak5", TxtP.Text)
        cmd.Parameters.AddWithValue("@Tell", txtTell.Text)
        cmd.Parameters.AddWithValue("@Serial", lblSerial.Text)
        ' Stores the name with every ordinary space removed, so "ab cd" is saved as "abcd". Tabs
        ' and other whitespace are kept.
        cmd.Parameters.AddWithValue("@NamFamilNotSpace", txtNam.Text.Replace(" ", ""))

        ' Taghyir selects between two outcomes. When it is False, imgE and TColor are written as
        ' empty strings, so the row keeps no picture path after this update. When it is True, the
        ' picture is written to disk and its path stored.
        If Taghyir = False Then
            cmd.Parameters.AddWithValue("@imgE", "")
            cmd.Parameters.AddWithValue("@TColor", "")
        Else
            ' PictureBox1.Image must hold an image and the Tasavir folder must exist, or Save
            ' throws before the database is touched. The file is named after lblSerial, so saving
            ' the same serial again overwrites the earlier file. The stored path is relative to
            ' the startup folder and uses backslashes, while Save mixes in a forward slash, which
            ' Windows accepts.
            PictureBox1.Image.Save(Application.StartupPath & "/Tasavir/" & lblSerial.Text & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            cmd.Parameters.AddWithValue("@imgE", "\Tasavir\" & lblSerial.Text & ".jpg")
            cmd.Parameters.AddWithValue("@TColor", "دارای رنگ")
        End If
        ' idV is turned into a string to match the text comparison done by LIKE in the WHERE
        ' clause.
        cmd.Parameters.AddWithValue("@ID", Convert.ToString(idV))

        ' An ID that matches no row updates nothing and raises no error, and SabtEV still builds
        ' and shows the report.
        Try
            ' Finally closes the connection even when the update throws. The exception still
            ' reaches the calling click handler, which then neither navigates nor closes the form.
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        Return Pe
    End Function

    Private Sub SabtEs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SabtEs1.Click
        ' The returned plate text is not needed here. If the update throws, the lines below are
        ' skipped and this form stays open with its edits.
        SabtC_Update()
        frmSearch.MdiParent = Main
        frmSearch.Show()
        Me.Close()
    End Sub

    Private Sub SabtEV_Click(sender As System.Object, e As System.EventArgs) Handles SabtEV.Click
        ' The same Pe that was stored is reused as the report's plate text, so the printout and
        ' the saved row cannot differ.
        Dim Pe As String = SabtC_Update()
        ' ImageGozaresh runs after the save and before ImgAsli is read, so the report sees the
        ' table as it stands after that call.
        ImageGozaresh()

        Dim DS As New DataSet
        Dim req As String
        Dim cnn As OleDbConnection
        Dim cmdd As OleDbDataAdapter

        cnn = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        DS.Clear()
        cnn.Open()
        ' Every row of ImgAsli is loaded into a DataTable named "ImgAsli". SetDataSource matches
        ' DataSet tables to report tables by name, so this name must match the one the report
        ' designs use.
        req = "select * from ImgAsli"
        cmdd = New OleDbDataAdapter(req, cnn)
        cmdd.Fill(DS, "ImgAsli")
        cnn.Close()

        Dim txtRptDate, txtRptSaat, txtRptPelak, txtRptNamCar, txtRptColorCar, txtRptShasi, txtRptBazdid, txtRptTovzihat, txtRptSerial, txtRptName, txtRptTel As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim ImgA1 As BlobFieldObject
        Dim Pic1 As PictureObject

        ' Each of the four branches below is identical apart from the report class. Each binds the
        ' report to the viewer, assigns the data, then looks up the text objects and ImgA1 by name
        ' in section index 3 and Picture1 in section index 2. Every report design must keep those
        ' names in those sections.
        If A4A5 = "A4" Then


            If RptPortrait = "Y" Then

                Dim rptDoc As rptColorA4_Portrait
                rptDoc = New rptColorA4_Portrait
                frmRptVeiw.CrystalReportViewer1.ReportSource = rptDoc
                rptDoc.SetDataSource(DS)
                txtRptDate = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                Pic1 = rptDoc.ReportDefinition.Sections(2).ReportObjects("Picture1")
                ' Picture1 is stretched to the printable content area and kept one unit short of
                ' its height, so it covers the page without spilling onto another.
                Pic1.Width = rptDoc.PrintOptions.PageContentWidth
                Pic1.Height = rptDoc.PrintOptions.PageContentHeight - 1

            Else

                Dim rptDoc As rptColorA4
                rptDoc = New rptColorA4
                frmRptVeiw.CrystalReportViewer1.ReportSource = rptDoc
                rptDoc.SetDataSource(DS)
                txtRptDate = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                Pic1 = rptDoc.ReportDefinition.Sections(2).ReportObjects("Picture1")
                Pic1.Width = rptDoc.PrintOptions.PageContentWidth
                Pic1.Height = rptDoc.PrintOptions.PageContentHeight - 1

            End If

            ' The photo object takes the t10 layout settings.
            ImgA1.Top = t10Topp
            ImgA1.Left = t10Leftt
            ImgA1.Height = t10Heigthh
            ImgA1.Width = t10Widthh
            ' With CanGrow off, the picture stays at the size set here instead of expanding with
            ' its content.
            Pic1.ObjectFormat.EnableCanGrow = False


            ' The page-sized picture is hidden by shrinking it to zero when Zamine is "N" or when
            ' either A4.jpg or A4P.jpg is missing. Both files must exist whatever the orientation.
            ' Or does not short-circuit, so both file checks always run.
            If Zamine = "N" Or CheckFileExists(Application.StartupPath & "\Tasavir\A4.jpg") = False Or CheckFileExists(Application.StartupPath & "\Tasavir\A4P.jpg") = False Then
                Pic1.Width = 0
                Pic1.Height = 0
            End If


        ElseIf A4A5 = "A5" Then

            If RptPortrait = "Y" Then

                Dim rptDoc As rptColorA5_Portrait
                rptDoc = New rptColorA5_Portrait
                frmRptVeiw.CrystalReportViewer1.ReportSource = rptDoc
                rptDoc.SetDataSource(DS)
                txtRptDate = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                Pic1 = rptDoc.ReportDefinition.Sections(2).ReportObjects("Picture1")
                Pic1.Width = rptDoc.PrintOptions.PageContentWidth
                Pic1.Height = rptDoc.PrintOptions.PageContentHeight - 1

            Else

                Dim rptDoc As rptColorA5
                rptDoc = New rptColorA5
                frmRptVeiw.CrystalReportViewer1.ReportSource = rptDoc
                rptDoc.SetDataSource(DS)
                txtRptDate = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                Pic1 = rptDoc.ReportDefinition.Sections(2).ReportObjects("Picture1")
                Pic1.Width = rptDoc.PrintOptions.PageContentWidth
                Pic1.Height = rptDoc.PrintOptions.PageContentHeight - 1

            End If

            ImgA1.Top = t10Topp
            ImgA1.Left = t10Leftt
            ImgA1.Height = t10Heigthh
            ImgA1.Width = t10Widthh
            Pic1.ObjectFormat.EnableCanGrow = False


            ' Same rule for A5: both A5.jpg and A5P.jpg must exist and Zamine must not be "N", or
            ' the picture is collapsed to zero size.
            If Zamine = "N" Or CheckFileExists(Application.StartupPath & "\Tasavir\A5.jpg") = False Or CheckFileExists(Application.StartupPath & "\Tasavir\A5P.jpg") = False Then
                Pic1.Width = 0
                Pic1.Height = 0
            End If


        End If

        ' A4A5 must be "A4" or "A5". Otherwise the text objects, ImgA1 and Pic1 stay Nothing and the
        ' assignments from here on fail.
        If Aks = "N" Then
            ImgA1.Width = 0
            ImgA1.Height = 0
        End If

        ' The report texts come straight from the form controls as they stand after the save,
        ' except the plate, which uses the composed Pe.
        txtRptDate.Text = txtDate.Text
        txtRptSaat.Text = lblSaat.Text
        txtRptPelak.Text = Pe
        txtRptNamCar.Text = cmbNcar.Text
        txtRptColorCar.Text = cmbNcolor.Text
        txtRptShasi.Text = lblShasi.Text
        txtRptBazdid.Text = txtShBcolor.Text
        txtRptTovzihat.Text = txtTovzihat.Text
        txtRptSerial.Text = lblSerial.Text

        ' Only the exact value "Y" prints the name; any other value, including lowercase "y",
        ' leaves the field blank. TelM below follows the same rule for the phone number.
        If NameM = "Y" Then
            txtRptName.Text = txtNam.Text
        Else
            txtRptName.Text = ""
        End If

        If TelM = "Y" Then
            txtRptTel.Text = txtTell.Text
        Else
            txtRptTel.Text = ""
        End If

        ' Each report field takes its position, size and font from its own numbered setting group:
        ' t1 date, t2 time, t3 plate, t4 car name, t5 colour, t6 chassis, t7 txtRptBazdid, t8
        ' description, t9 serial. Only a FontBb value of exactly "1" gives bold; anything else
        ' gives regular. The size goes through Convert.ToInt32, so a text setting such as "12"
        ' becomes a 12-point font, and text that is not a whole number throws.
        txtRptDate.Top = t1Topp
        txtRptDate.Left = t1Leftt
        txtRptDate.Height = t1Heigthh
        txtRptDate.Width = t1Widthh
        If t1FontBb = "1" Then
            txtRptDate.ApplyFont(New Font(t1FontNn, Convert.ToInt32(t1FontSs), FontStyle.Bold))
        Else
            txtRptDate.ApplyFont(New Font(t1FontNn, Convert.ToInt32(t1FontSs), FontStyle.Regular))
        End If

        txtRptSaat.Top = t2Topp
        txtRptSaat.Left = t2Leftt
        txtRptSaat.Height = t2Heigthh
        txtRptSaat.Width = t2Widthh
        If t2FontBb = "1" Then
            txtRptSaat.ApplyFont(New Font(t2FontNn, Convert.ToInt32(t2FontSs), FontStyle.Bold))
        Else
            txtRptSaat.ApplyFont(New Font(t2FontNn, Convert.ToInt32(t2FontSs), FontStyle.Regular))
        End If

        txtRptPelak.Top = t3Topp
        txtRptPelak.Left = t3Leftt
        txtRptPelak.Height = t3Heigthh
        txtRptPelak.Width = t3Widthh
        If t3FontBb = "1" Then
            txtRptPelak.ApplyFont(New Font(t3FontNn, Convert.ToInt32(t3FontSs), FontStyle.Bold))
        Else
            txtRptPelak.ApplyFont(New Font(t3FontNn, Convert.ToInt32(t3FontSs), FontStyle.Regular))
        End If

        txtRptNamCar.Top = t4Topp
        txtRptNamCar.Left = t4Leftt
        txtRptNamCar.Height = t4Heigthh
        txtRptNamCar.Width = t4Widthh
        If t4FontBb = "1" Then
            txtRptNamCar.ApplyFont(New Font(t4FontNn, Convert.ToInt32(t4FontSs), FontStyle.Bold))
        Else
            txtRptNamCar.ApplyFont(New Font(t4FontNn, Convert.ToInt32(t4FontSs), FontStyle.Regular))
        End If

        txtRptColorCar.Top = t5Topp
        txtRptColorCar.Left = t5Leftt
        txtRptColorCar.Height = t5Heigthh
        txtRptColorCar.Width = t5Widthh
        If t5FontBb = "1" Then
            txtRptColorCar.ApplyFont(New Font(t5FontNn, Convert.ToInt32(t5FontSs), FontStyle.Bold))
        Else
            txtRptColorCar.ApplyFont(New Font(t5FontNn, Convert.ToInt32(t5FontSs), FontStyle.Regular))
        End If

        txtRptShasi.Top = t6Topp
        txtRptShasi.Left = t6Leftt
        txtRptShasi.Height = t6Heigthh
        txtRptShasi.Width = t6Widthh
        If t6FontBb = "1" Then
            txtRptShasi.ApplyFont(New Font(t6FontNn, Convert.ToInt32(t6FontSs), FontStyle.Bold))
        Else
            txtRptShasi.ApplyFont(New Font(t6FontNn, Convert.ToInt32(t6FontSs), FontStyle.Regular))
        End If

        txtRptBazdid.Top = t7Topp
        txtRptBazdid.Left = t7Leftt
        txtRptBazdid.Height = t7Heigthh
        txtRptBazdid.Width = t7Widthh
        If t7FontBb = "1" Then
            txtRptBazdid.ApplyFont(New Font(t7FontNn, Convert.ToInt32(t7FontSs), FontStyle.Bold))
        Else
            txtRptBazdid.ApplyFont(New Font(t7FontNn, Convert.ToInt32(t7FontSs), FontStyle.Regular))
        End If

        txtRptTovzihat.Top = t8Topp
        txtRptTovzihat.Left = t8Leftt
        txtRptTovzihat.Height = t8Heigthh
        txtRptTovzihat.Width = t8Widthh
        If t8FontBb = "1" Then
            txtRptTovzihat.ApplyFont(New Font(t8FontNn, Convert.ToInt32(t8FontSs), FontStyle.Bold))
        Else
            txtRptTovzihat.ApplyFont(New Font(t8FontNn, Convert.ToInt32(t8FontSs), FontStyle.Regular))
        End If

        txtRptSerial.Top = t9Topp
        txtRptSerial.Left = t9Leftt
        txtRptSerial.Height = t9Heigthh
        txtRptSerial.Width = t9Widthh
        If t9FontBb = "1" Then
            txtRptSerial.ApplyFont(New Font(t9FontNn, Convert.ToInt32(t9FontSs), FontStyle.Bold))
        Else
            txtRptSerial.ApplyFont(New Font(t9FontNn, Convert.ToInt32(t9FontSs), FontStyle.Regular))
        End If

        ' The numbering skips t10 here because that group already placed ImgA1. The name and phone
        ' fields use t11 and t12 under the same bold and size rules.
        txtRptName.Top = t11Topp
        txtRptName.Left = t11Leftt
        txtRptName.Height = t11Heigthh
        txtRptName.Width = t11Widthh
        If t11FontBb = "1" Then
            txtRptName.ApplyFont(New Font(t11FontNn, Convert.ToInt32(t11FontSs), FontStyle.Bold))
        Else
            txtRptName.ApplyFont(New Font(t11FontNn, Convert.ToInt32(t11FontSs), FontStyle.Regular))
        End If

        txtRptTel.Top = t12Topp
        txtRptTel.Left = t12Leftt
        txtRptTel.Height = t12Heigthh
        txtRptTel.Width = t12Widthh
        If t12FontBb = "1" Then
            txtRptTel.ApplyFont(New Font(t12FontNn, Convert.ToInt32(t12FontSs), FontStyle.Bold))
        Else
            txtRptTel.ApplyFont(New Font(t12FontNn, Convert.ToInt32(t12FontSs), FontStyle.Regular))
        End If

        ' frmSearch is shown before frmRptVeiw, so the report viewer is the last child opened
        ' under Main. This form closes only after both are shown.
        frmSearch.MdiParent = Main
        frmSearch.Show()
        frmRptVeiw.MdiParent = Main
        frmRptVeiw.Show()
        Me.Close()
    End Sub

End Class
