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
        Dim Pe As String
        If txtNP1.Text <> "" Then
            ' Example: parts "12", "345", "67" and "8" give "12 ایران 345 67 8". Only the first
            ' part is checked, so empty later parts leave extra spaces.
            Pe = txtNP1.Text & " ایران " & txtNP2.Text & " " & txtNP3.Text & " " & txtNP4.Text
        Else
            ' The single-field plate in TxtP is used only when the first split-plate field is
            ' empty. If both are empty, a single space is stored rather than an empty string.
            If TxtP.Text <> "" Then
                Pe = TxtP.Text & " ایران "
            Else
                Pe = " "
            End If
        End If

        Dim con As New OleDbConnection

        ' Bank is appended directly to the startup folder, so it must begin with its own path
        ' separator.
        con.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        con.Open()
        Dim cmd As New OleDbCommand
        cmd.Connection = con

        cmd.CommandText = "update SabtC set Tarikh=@Tarikh, Saat=@Saat, NamFamil=@NamFamil, Ncolor=@Ncolor, Ncar=@Ncar, numShasi=@numShasi, Pelak=@Pelak, shBcolor=@shBcolor, Tovzihat=@Tovzihat, MablaghD=@MablaghD, MablaghDN=@MablaghDN, MablaghDK=@MablaghDK, Pelak1=@Pelak1, Pelak2=@Pelak2, Pelak3=@Pelak3, Pelak4=@Pelak4, Pelak5=@Pelak5, Tell=@Tell, Serial=@Serial, NamFamilNotSpace=@NamFamilNotSpace, imgE=@imgE, TColor=@TColor where ID like @ID"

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
        ' This copy of the name has all spaces removed, so "a b c" is stored as "abc".
        cmd.Parameters.AddWithValue("@NamFamilNotSpace", txtNam.Text.Replace(" ", ""))

        ' When Taghyir is False the update writes empty strings to imgE and TColor, so any photo
        ' path stored earlier for this record is cleared.
        If Taghyir = False Then
            cmd.Parameters.AddWithValue("@imgE", "")
            cmd.Parameters.AddWithValue("@TColor", "")
        Else
            ' The photo is saved as the serial number plus .jpg, which replaces any earlier file
            ' for the same serial. This happens before the database update, so the file exists
            ' even if the update fails.
            PictureBox1.Image.Save(Application.StartupPath & "/Tasavir/" & lblSerial.Text & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            cmd.Parameters.AddWithValue("@imgE", "\Tasavir\" & lblSerial.Text & ".jpg")
            cmd.Parameters.AddWithValue("@TColor", "دارای رنگ")
        End If
        ' OLE DB binds parameters by position, not by name, so every AddWithValue must stay in the
        ' same order as its placeholder in the UPDATE text, with @ID last.
        cmd.Parameters.AddWithValue("@ID", Convert.ToString(idV))

        ' An ID that matches no row updates nothing and raises no error, and SabtEV still builds
        ' and shows the report.
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        Return Pe
    End Function

    Private Sub SabtEs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SabtEs1.Click
        SabtC_Update()
        frmSearch.MdiParent = Main
        frmSearch.Show()
        Me.Close()
    End Sub

    Private Sub SabtEV_Click(sender As System.Object, e As System.EventArgs) Handles SabtEV.Click
        Dim Pe As String = SabtC_Update()
        ImageGozaresh()

        Dim DS As New DataSet
        Dim req As String
        Dim cnn As OleDbConnection
        Dim cmdd As OleDbDataAdapter

        cnn = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        DS.Clear()
        cnn.Open()
        ' The report's data source is the whole ImgAsli table. The record's own values reach the
        ' report only through the text objects filled below from the form controls.
        req = "select * from ImgAsli"
        cmdd = New OleDbDataAdapter(req, cnn)
        cmdd.Fill(DS, "ImgAsli")
        cnn.Close()

        Dim t1, t2, t3, t4, t5, t6, t7, t8, t9, t11, t12 As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim ImgA1 As BlobFieldObject
        Dim Pic1 As PictureObject

        If A4A5 = "A4" Then


            If RptPortrait = "Y" Then

                Dim rptDoc As rptColorA4_Portrait
                rptDoc = New rptColorA4_Portrait
                frmRptVeiw.CrystalReportViewer1.ReportSource = rptDoc
                rptDoc.SetDataSource(DS)
                ' Objects are found by a fixed section index and by name. If the report design
                ' renames or moves any of them, this lookup breaks.
                t1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                t2 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                t3 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                t4 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                t5 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                t6 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                t7 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                t8 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                t9 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                t11 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                t12 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                ' The background picture sits in section 2 and is stretched to the printable area.
                ' Its height is one unit less than the content height.
                Pic1 = rptDoc.ReportDefinition.Sections(2).ReportObjects("Picture1")
                Pic1.Width = rptDoc.PrintOptions.PageContentWidth
                Pic1.Height = rptDoc.PrintOptions.PageContentHeight - 1

            Else

                Dim rptDoc As rptColorA4
                rptDoc = New rptColorA4
                frmRptVeiw.CrystalReportViewer1.ReportSource = rptDoc
                rptDoc.SetDataSource(DS)
                t1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                t2 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                t3 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                t4 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                t5 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                t6 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                t7 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                t8 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                t9 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                t11 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                t12 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                Pic1 = rptDoc.ReportDefinition.Sections(2).ReportObjects("Picture1")
                Pic1.Width = rptDoc.PrintOptions.PageContentWidth
                Pic1.Height = rptDoc.PrintOptions.PageContentHeight - 1

            End If

            ' The photo object takes the t10 layout settings, which is why t10 is skipped among
            ' the text objects.
            ImgA1.Top = t10Topp
            ImgA1.Left = t10Leftt
            ImgA1.Height = t10Heigthh
            ImgA1.Width = t10Widthh
            ' CanGrow is turned off so the background keeps the size set here instead of expanding
            ' with its image.
            Pic1.ObjectFormat.EnableCanGrow = False


            ' Or does not short-circuit, so both file checks always run. The background needs both
            ' the landscape and the portrait file present, whichever orientation is printed. A
            ' zero width and height hide the picture without removing it from the report.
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
                t1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                t2 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                t3 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                t4 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                t5 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                t6 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                t7 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                t8 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                t9 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                t11 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                t12 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
                ImgA1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                Pic1 = rptDoc.ReportDefinition.Sections(2).ReportObjects("Picture1")
                Pic1.Width = rptDoc.PrintOptions.PageContentWidth
                Pic1.Height = rptDoc.PrintOptions.PageContentHeight - 1

            Else

                Dim rptDoc As rptColorA5
                rptDoc = New rptColorA5
                frmRptVeiw.CrystalReportViewer1.ReportSource = rptDoc
                rptDoc.SetDataSource(DS)
                t1 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                t2 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                t3 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                t4 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                t5 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                t6 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                t7 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                t8 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                t9 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                t11 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                t12 = rptDoc.ReportDefinition.Sections(3).ReportObjects("txtRptTel")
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


            If Zamine = "N" Or CheckFileExists(Application.StartupPath & "\Tasavir\A5.jpg") = False Or CheckFileExists(Application.StartupPath & "\Tasavir\A5P.jpg") = False Then
                Pic1.Width = 0
                Pic1.Height = 0
            End If


        End If

        ' A4A5 must be "A4" or "A5". Otherwise t1 to t12, ImgA1 and Pic1 stay Nothing and the
        ' assignments from here on fail.
        If Aks = "N" Then
            ImgA1.Width = 0
            ImgA1.Height = 0
        End If

        t1.Text = txtDate.Text
        t2.Text = lblSaat.Text
        t3.Text = Pe
        t4.Text = cmbNcar.Text
        t5.Text = cmbNcolor.Text
        t6.Text = lblShasi.Text
        t7.Text = txtShBcolor.Text
        t8.Text = txtTovzihat.Text
        t9.Text = lblSerial.Text

        ' Only "Y" prints the name. Any other value blanks it on the report, while the database
        ' still keeps the name.
        If NameM = "Y" Then
            t11.Text = txtNam.Text
        Else
            t11.Text = ""
        End If

        ' The phone follows the same rule as the name: only "Y" prints it.
        If TelM = "Y" Then
            t12.Text = txtTell.Text
        Else
            t12.Text = ""
        End If

        ' Crystal Reports measures positions and sizes in twips, so a Top of 1440 means one inch
        ' down from the top of the section.
        t1.Top = t1Topp
        t1.Left = t1Leftt
        t1.Height = t1Heigthh
        t1.Width = t1Widthh
        ' Sizes pass through Convert.ToInt32, so a fractional or non-numeric string throws. An
        ' empty string also throws, and Nothing gives size 0, which the Font constructor rejects.
        If t1FontBb = "1" Then
            t1.ApplyFont(New Font(t1FontNn, Convert.ToInt32(t1FontSs), FontStyle.Bold))
        Else
            t1.ApplyFont(New Font(t1FontNn, Convert.ToInt32(t1FontSs), FontStyle.Regular))
        End If

        t2.Top = t2Topp
        t2.Left = t2Leftt
        t2.Height = t2Heigthh
        t2.Width = t2Widthh
        If t2FontBb = "1" Then
            t2.ApplyFont(New Font(t2FontNn, Convert.ToInt32(t2FontSs), FontStyle.Bold))
        Else
            t2.ApplyFont(New Font(t2FontNn, Convert.ToInt32(t2FontSs), FontStyle.Regular))
        End If

        t3.Top = t3Topp
        t3.Left = t3Leftt
        t3.Height = t3Heigthh
        t3.Width = t3Widthh
        If t3FontBb = "1" Then
            t3.ApplyFont(New Font(t3FontNn, Convert.ToInt32(t3FontSs), FontStyle.Bold))
        Else
            t3.ApplyFont(New Font(t3FontNn, Convert.ToInt32(t3FontSs), FontStyle.Regular))
        End If

        t4.Top = t4Topp
        t4.Left = t4Leftt
        t4.Height = t4Heigthh
        t4.Width = t4Widthh
        If t4FontBb = "1" Then
            t4.ApplyFont(New Font(t4FontNn, Convert.ToInt32(t4FontSs), FontStyle.Bold))
        Else
            t4.ApplyFont(New Font(t4FontNn, Convert.ToInt32(t4FontSs), FontStyle.Regular))
        End If

        t5.Top = t5Topp
        t5.Left = t5Leftt
        t5.Height = t5Heigthh
        t5.Width = t5Widthh
        If t5FontBb = "1" Then
            t5.ApplyFont(New Font(t5FontNn, Convert.ToInt32(t5FontSs), FontStyle.Bold))
        Else
            t5.ApplyFont(New Font(t5FontNn, Convert.ToInt32(t5FontSs), FontStyle.Regular))
        End If

        t6.Top = t6Topp
        t6.Left = t6Leftt
        t6.Height = t6Heigthh
        t6.Width = t6Widthh
        If t6FontBb = "1" Then
            t6.ApplyFont(New Font(t6FontNn, Convert.ToInt32(t6FontSs), FontStyle.Bold))
        Else
            t6.ApplyFont(New Font(t6FontNn, Convert.ToInt32(t6FontSs), FontStyle.Regular))
        End If

        t7.Top = t7Topp
        t7.Left = t7Leftt
        t7.Height = t7Heigthh
        t7.Width = t7Widthh
        If t7FontBb = "1" Then
            t7.ApplyFont(New Font(t7FontNn, Convert.ToInt32(t7FontSs), FontStyle.Bold))
        Else
            t7.ApplyFont(New Font(t7FontNn, Convert.ToInt32(t7FontSs), FontStyle.Regular))
        End If

        t8.Top = t8Topp
        t8.Left = t8Leftt
        t8.Height = t8Heigthh
        t8.Width = t8Widthh
        If t8FontBb = "1" Then
            t8.ApplyFont(New Font(t8FontNn, Convert.ToInt32(t8FontSs), FontStyle.Bold))
        Else
            t8.ApplyFont(New Font(t8FontNn, Convert.ToInt32(t8FontSs), FontStyle.Regular))
        End If

        t9.Top = t9Topp
        t9.Left = t9Leftt
        t9.Height = t9Heigthh
        t9.Width = t9Widthh
        If t9FontBb = "1" Then
            t9.ApplyFont(New Font(t9FontNn, Convert.ToInt32(t9FontSs), FontStyle.Bold))
        Else
            t9.ApplyFont(New Font(t9FontNn, Convert.ToInt32(t9FontSs), FontStyle.Regular))
        End If

        t11.Top = t11Topp
        t11.Left = t11Leftt
        t11.Height = t11Heigthh
        t11.Width = t11Widthh
        If t11FontBb = "1" Then
            t11.ApplyFont(New Font(t11FontNn, Convert.ToInt32(t11FontSs), FontStyle.Bold))
        Else
            t11.ApplyFont(New Font(t11FontNn, Convert.ToInt32(t11FontSs), FontStyle.Regular))
        End If

        t12.Top = t12Topp
        t12.Left = t12Leftt
        t12.Height = t12Heigthh
        t12.Width = t12Widthh
        If t12FontBb = "1" Then
            t12.ApplyFont(New Font(t12FontNn, Convert.ToInt32(t12FontSs), FontStyle.Bold))
        Else
            t12.ApplyFont(New Font(t12FontNn, Convert.ToInt32(t12FontSs), FontStyle.Regular))
        End If

        ' The report viewer is shown before this form closes, so it is already set up by the time
        ' Me.Close runs.
        frmSearch.MdiParent = Main
        frmSearch.Show()
        frmRptVeiw.MdiParent = Main
        frmRptVeiw.Show()
        Me.Close()
    End Sub

End Class
