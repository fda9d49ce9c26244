' Saves a vehicle record entered on this form into the SabtC table of a Jet database and, for one
' of the two save buttons, also builds and shows a Crystal report of it. Both click handlers call
' SabtC_Insert first; it composes the plate text, optionally writes the form's picture to disk,
' inserts the row and returns the plate text. SabtEs_Click stops there. SabtE_Click loads the
' ImgAsli table as the report's data and picks a report layout from A4A5 and RptPortrait. It then
' positions, styles and fills each text object from shared setting values and opens the viewer
' under Main. Both handlers close this form and open frmShasi only when CheckBoxX1 is checked.
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports System.Data.OleDb
Imports HM_FarsiCalendar.PersianCalendar
Imports System.Management
Imports crystaldecisions.windows.forms
Imports crystaldecisions.crystalreports.engine
Partial Public Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form


    ''' <summary>
    ''' The saving part of SabtE, shared with SabtEs: inserts the row into SabtC and returns the
    ''' plate text.
    ''' </summary>
    Private Function SabtC_Insert() As String
        ' The plate text prefers the four plate boxes. When txtNP1 has text, the parts are joined
        ' as NP1, the Persian word, NP2, NP3, NP4, so 11, 22, 333, 44 gives "11 ایران 22 333 44".
        ' Otherwise it is TxtP followed by the word. With both empty it is a single space, so
        ' Pelak is never an empty string. Only txtNP1 decides the branch, so empty later parts
        ' still leave their separating spaces.
        Dim Pelak As String
        If txtNP1.Text <> "" Then
            Pelak = txtNP1.Text & " ایران " & txtNP2.Text & " " & txtNP3.Text & " " & txtNP4.Text
        Else
            If TxtP.Text <> "" Then
                Pelak = TxtP.Text & " ایران "
            Else
                Pelak = (" ")
            End If
        End If

        ' A new connection is opened on each call. The path is the application folder followed
        ' directly by Bank, so Bank has to begin with its own separator and include the file name.
        Dim con As OleDbConnection = New OleDbConnection
        con.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        con.Open()
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand
        cmd.Connection = con
        ' OleDb with the Jet provider binds parameters by position, not by name. The AddWithValue
        ' calls below must therefore stay in exactly the same order as this column list; the @
        ' names only label them.
        cmd.CommandText = "insert into SabtC (Tarikh, Saat, NamFamil, Ncolor, Ncar, numShasi, Pelak, shBcolor, Tovzihat, MablaghD, MablaghDN, MablaghDK, Pelak1, Pelak2, Pelak3, Pelak4, Pelak5, Tell, Serial, NamFamilNotSpace, imgE, TColor) values (@Tarikh, @Saat, @NamFamil, @Ncolor, @Ncar, @numShasi, @Pelak, @shBcolor, @Tovzihat, @MablaghD, @MablaghDN, @MablaghDK, @Pelak1, @Pelak2, @Pelak3, @Pelak4, @Pelak5 , @Tell, @Serial, @NamFamilNotSpace, @imgE, @TColor)"
        ' Every value is a string taken straight from a control or label, so any conversion to the
        ' column types is left to Jet.
        cmd.Parameters.AddWithValue("@Tarikh", txtDate.Text)
        cmd.Parameters.AddWithValue("@Saat", lblSaat.Text)
        cmd.Parameters.AddWithValue("@NamFamil", txtNam.Text)
        cmd.Parameters.AddWithValue("@Ncolor", cmbNcolor.Text)
        cmd.Parameters.AddWithValue("@Ncar", cmbNcar.Text)
        cmd.Parameters.AddWithValue("@numShasi", lblShasi.Text)
        cmd.Parameters.AddWithValue("@Pelak", Pelak)
        cmd.Parameters.AddWithValue("@shBcolor", txtShBcolor.Text)
        cmd.Parameters.AddWithValue("@Tovzihat", txtTovzihat.Text)
        cmd.Parameters.AddWithValue("@MablaghD", txtMablagh.Text)
        cmd.Parameters.AddWithValue("@MablaghDN", txtMablaghN.Text)
        cmd.Parameters.AddWithValue("@MablaghDK", txtMablaghK.Text)
        ' The separate plate parts are stored as well as the joined Pelak, with TxtP going into
        ' Pelak5.
        cmd.Parameters.AddWithValue("@Pelak1", txtNP1.Text)
        cmd.Parameters.AddWithValue("@Pelak2", txtNP2.Text)
        cmd.Parameters.AddWithValue("@Pelak3", txtNP3.Text)
        cmd.Parameters.AddWithValue("@Pelak4", txtNP4.Text)
        cmd.Parameters.AddWithValue("@Pelak5", TxtP.Text)
        cmd.Parameters.AddWithValue("@Tell", txtTell.Text)
        cmd.Parameters.AddWithValue("@serial", lblSerial.Text)
        ' Stores the name with every space removed alongside the original, so "ab cd e" is stored
        ' as "abcde".
        cmd.Parameters.AddWithValue("@NamFamilNotSpace", txtNam.Text.Replace(" ", ""))

        ' When Taghyir is False, the row gets empty strings for imgE and TColor. When it is True,
        ' the image path relative to the application folder and the fixed TColor text are stored
        ' instead.
        If Taghyir = False Then
            cmd.Parameters.AddWithValue("@imgE", "")
            cmd.Parameters.AddWithValue("@TColor", "")
        Else
            ' The JPEG is named after the serial and written before the insert runs. If saving
            ' fails, the exception leaves this method before any row is added.
            PictureBox1.Image.Save(Application.StartupPath & "/Tasavir/" & lblSerial.Text & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            cmd.Parameters.AddWithValue("@imgE", "\Tasavir\" & lblSerial.Text & ".jpg")
            cmd.Parameters.AddWithValue("@TColor", "دارای رنگ")
        End If
        ' Finally closes the connection even when the insert throws. The exception is not caught
        ' here, so it reaches the click handler, and the rest of that handler, including closing
        ' the form, does not run.
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        ' Returns the same text that was stored, so SabtE_Click prints exactly the plate that went
        ' into the row.
        Return Pelak
    End Function

    ''' <summary>
    ''' Saves without a report. The returned plate text is discarded, frmShasi is shown under Main
    ''' only when CheckBoxX1 is checked, and this form closes either way.
    ''' </summary>
    Private Sub SabtEs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SabtEs.Click
        SabtC_Insert()
        If CheckBoxX1.CheckState = Windows.Forms.CheckState.Checked Then
            frmShasi.MdiParent = Main
            frmShasi.Show()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves and then builds the print-out. Because the insert comes first, the row is already
    ''' stored if building or showing the report later fails.
    ''' </summary>
    Private Sub SabtE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SabtE.Click
        Dim Pelak As String = SabtC_Insert()
        ImageGozaresh()

        Dim str As String

        Dim cnn As OleDbConnection
        Dim dsr As OleDbDataAdapter

        Dim ds As New DataSet

        cnn = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        ds.Clear()
        cnn.Open()

        ' The dataset filled from ImgAsli is the report's only data source. Every other printed
        ' value is pushed below into named text objects from the form controls, not read back from
        ' the database.
        str = "select * from ImgAsli"
        dsr = New OleDbDataAdapter(str, cnn)
        dsr.Fill(ds, "ImgAsli")
        cnn.Close()

        ' Each layout branch below creates its report class, attaches it to the viewer on
        ' frmRptVeiw and binds the dataset. It then looks up the same objects by name, so every
        ' layout must have these text objects and ImgA1 at section index 3, and Picture1 at
        ' section index 2.
        Dim txtRptDate, txtRptSaat, txtRptPelak, txtRptNamCar, txtRptColorCar, txtRptShasi, txtRptBazdid, txtRptTovzihat, txtRptSerial, txtRptName, txtRptTel As TextObject
        Dim ImgB1 As BlobFieldObject
        Dim pic1 As PictureObject
        ' A4A5 picks the page size and RptPortrait = "Y" the portrait variant. Within a size, the
        ' two branches differ only in which report class they create.
        If A4A5 = "A4" Then
            If RptPortrait = "Y" Then
                Dim RR As New rptColorA4_Portrait
                frmRptVeiw.CrystalReportViewer1.ReportSource = RR
                RR.SetDataSource(ds)

                txtRptDate = RR.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = RR.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = RR.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = RR.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = RR.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTel")

                'IMG1
                ImgB1 = RR.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                pic1 = RR.ReportDefinition.Sections(2).ReportObjects("Picture1")
                ' Picture1 is stretched to the printable width and to the printable height less
                ' one, so it covers the content area of the page.
                pic1.Width = RR.PrintOptions.PageContentWidth
                pic1.Height = RR.PrintOptions.PageContentHeight - 1
            Else
                Dim RR As New rptColorA4
                frmRptVeiw.CrystalReportViewer1.ReportSource = RR
                RR.SetDataSource(ds)

                txtRptDate = RR.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = RR.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = RR.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = RR.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = RR.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTel")

                'IMG1
                ImgB1 = RR.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                pic1 = RR.ReportDefinition.Sections(2).ReportObjects("Picture1")
                pic1.Width = RR.PrintOptions.PageContentWidth
                pic1.Height = RR.PrintOptions.PageContentHeight - 1
            End If
            ' ImgA1's position and size come from the t10 settings. They are applied once after
            ' the orientation branch because they are the same for both orientations.
            ImgB1.Top = t10Topp
            ImgB1.Left = t10Leftt
            ImgB1.Height = t10Heigthh
            ImgB1.Width = t10Widthh
            ' Can Grow is switched off so the picture keeps the size set here instead of expanding
            ' with its content.
            pic1.ObjectFormat.EnableCanGrow = False
            ' The picture is collapsed to zero size, which hides it, when Zamine is "N" or when
            ' either A4.jpg or A4P.jpg is missing from Tasavir. Both files must exist, whichever
            ' orientation is printed, for the picture to show.
            If Zamine = "N" Or CheckFileExists(Application.StartupPath & "\Tasavir\A4.jpg") = False Or CheckFileExists(Application.StartupPath & "\Tasavir\A4P.jpg") = False Then
                pic1.Width = 0
                pic1.Height = 0
            End If
        ElseIf A4A5 = "A5" Then
            If RptPortrait = "Y" Then
                Dim RR As New rptColorA5_Portrait
                frmRptVeiw.CrystalReportViewer1.ReportSource = RR
                RR.SetDataSource(ds)

                txtRptDate = RR.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = RR.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = RR.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = RR.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = RR.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTel")

                'IMG1
                ImgB1 = RR.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                pic1 = RR.ReportDefinition.Sections(2).ReportObjects("Picture1")
                pic1.Width = RR.PrintOptions.PageContentWidth
                pic1.Height = RR.PrintOptions.PageContentHeight - 1
            Else
                Dim RR As New rptColorA5
                frmRptVeiw.CrystalReportViewer1.ReportSource = RR
                RR.SetDataSource(ds)

                txtRptDate = RR.ReportDefinition.Sections(3).ReportObjects("txtRptDate")
                txtRptSaat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSaat")
                txtRptPelak = RR.ReportDefinition.Sections(3).ReportObjects("txtRptPelak")
                txtRptNamCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptNamCar")
                txtRptColorCar = RR.ReportDefinition.Sections(3).ReportObjects("txtRptColorCar")
                txtRptShasi = RR.ReportDefinition.Sections(3).ReportObjects("txtRptShasi")
                txtRptBazdid = RR.ReportDefinition.Sections(3).ReportObjects("txtRptBazdid")
                txtRptTovzihat = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTovzihat")
                txtRptSerial = RR.ReportDefinition.Sections(3).ReportObjects("txtRptSerial")
                txtRptName = RR.ReportDefinition.Sections(3).ReportObjects("txtRptName")
                txtRptTel = RR.ReportDefinition.Sections(3).ReportObjects("txtRptTel")

                'IMG1
                ImgB1 = RR.ReportDefinition.Sections(3).ReportObjects("ImgA1")
                pic1 = RR.ReportDefinition.Sections(2).ReportObjects("Picture1")
                pic1.Width = RR.PrintOptions.PageContentWidth
                pic1.Height = RR.PrintOptions.PageContentHeight - 1
            End If
            ImgB1.Top = t10Topp
            ImgB1.Left = t10Leftt
            ImgB1.Height = t10Heigthh
            ImgB1.Width = t10Widthh
            pic1.ObjectFormat.EnableCanGrow = False
            ' The same rule applies to A5, checking A5.jpg and A5P.jpg instead.
            If Zamine = "N" Or CheckFileExists(Application.StartupPath & "\Tasavir\A5.jpg") = False Or CheckFileExists(Application.StartupPath & "\Tasavir\A5P.jpg") = False Then
                pic1.Width = 0
                pic1.Height = 0
            End If
        End If

        ' Aks = "N" hides ImgA1 by giving it zero size, which overrides the t10 size applied
        ' above.
        If Aks = "N" Then
            ImgB1.Width = 0
            ImgB1.Height = 0
        End If

        ' Values come from the same controls that were just saved. The plate uses the Pelak
        ' returned by SabtC_Insert rather than rebuilding it.
        txtRptDate.Text = txtDate.Text
        txtRptSaat.Text = lblSaat.Text
        txtRptPelak.Text = Pelak
        txtRptNamCar.Text = cmbNcar.Text
        txtRptColorCar.Text = cmbNcolor.Text
        txtRptShasi.Text = lblShasi.Text
        txtRptBazdid.Text = txtShBcolor.Text
        txtRptTovzihat.Text = txtTovzihat.Text
        txtRptSerial.Text = lblSerial.Text
        ' The name and phone print only when NameM or TelM is exactly "Y"; any other value prints
        ' them blank.
        If NameM = "Y" Then
            txtRptName.Text = txtNam.Text
        Else
            txtRptName.Text = ("")
        End If
        If TelM = "Y" Then
            txtRptTel.Text = txtTell.Text
        Else
            txtRptTel.Text = ("")
        End If
        ' Each text object has its own numbered group of settings: t1 to t9 cover date through
        ' serial, and t11 and t12 cover name and phone. In each group, tNFontBb = "1" gives bold
        ' and anything else regular, tNFontNn is the font family and tNFontSs is the size
        ' converted to an integer.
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
        ' The name and phone objects are still positioned and styled when their text was blanked
        ' above.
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
        ' The viewer form is parented to Main before it is shown. This form closes in both
        ' branches, and when frmShasi is requested it is shown first, so the report viewer is the
        ' last form opened.
        frmRptVeiw.MdiParent = Main
        If CheckBoxX1.CheckState = Windows.Forms.CheckState.Checked Then
            frmShasi.MdiParent = Main
            frmShasi.Show()
            Me.Close()
        Else
            Me.Close()
        End If
        frmRptVeiw.Show()
    End Sub
End Class
