' Loads and saves the settings form's appearance and print-layout data, kept in the viewForm table
' of an Access database opened through Jet OLE DB. SheklZaheri reads the first row into the
' picture box, the two text boxes and IndexStyle, and copies shared layout variables (positions in
' twips, bold flags, font sizes and names, paper and option flags) into the text boxes and check
' boxes. The skin buttons set IndexStyle and restyle the Logo form's StyleManager1 at once, but
' nothing is stored until ButtonX4 writes IndexStyle, txtNamM and the picture back. ButtonX7
' stores txtSalem separately, and ButtonX6 reloads everything from the database and reapplies the
' stored skin.
Imports Karshenasi.Variabalss
Imports System.IO
Imports System.Data.Odbc
Imports System.Data.OleDb
Partial Public Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub SheklZaheri()
        ' Application.StartupPath has no trailing backslash, so Variabalss.Bank has to start with
        ' a path separator for the data source to resolve.
        Dim con As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank)
        Dim com As New OleDbCommand
        Dim dt As New DataTable
        ' The connection is opened before the Try, so if Open throws, the Finally never runs; once
        ' it is open, the Finally closes it even when reading fails.
        con.Open()
        com.Connection = con
        com.CommandText = "SELECT * From viewForm"
        Try
        ' All rows are loaded, but only row 0 is used, and its columns are read by position: 1 is
        ' the skin index, 2 the picture bytes, 3 and 4 the two text boxes, and 5 RamzFeli.
        dt.Load(com.ExecuteReader)
        If (dt.Rows.Count > 0) Then

            PictureBox1.Image = ConvertByteToImage(dt.Rows(0).Item(2))
            RamzFeli = dt.Rows(0).Item(5).ToString
            txtSalem.Text = dt.Rows(0).Item(3).ToString
            txtNamM.Text = dt.Rows(0).Item(4).ToString
            ' Each stored position or size is divided by TwipCm for display; with TwipCm at 567, a
            ' top of 1134 would show as 2.
            t1.Text = t1Topp / TwipCm
            t2.Text = t1Leftt / TwipCm
            t3.Text = t1Widthh / TwipCm
            t4.Text = t1Heigthh / TwipCm
            ' The bold flag is compared as the string "1"; any other value, including an empty
            ' one, unchecks the box.
            If t1FontBb = "1" Then
                CheckBoxX1.CheckState = CheckState.Checked
            Else
                CheckBoxX1.CheckState = CheckState.Unchecked
            End If
            t5.Text = t1FontSs
            lstFont1.Text = t1FontNn


            t6.Text = t2Topp / TwipCm
            t7.Text = t2Leftt / TwipCm
            t8.Text = t2Widthh / TwipCm
            t9.Text = t2Heigthh / TwipCm
            If t2FontBb = "1" Then
                CheckBoxX2.CheckState = CheckState.Checked
            Else
                CheckBoxX2.CheckState = CheckState.Unchecked
            End If
            t10.Text = t2FontSs
            lstFont2.Text = t2FontNn


            ' The third group of boxes (t11–t15) shows the t4 values, and the sixth group
            ' (t26–t30) shows the t3 values, so box numbers do not follow variable numbers.
            t11.Text = t4Topp / TwipCm
            t12.Text = t4Leftt / TwipCm
            t13.Text = t4Widthh / TwipCm
            t14.Text = t4Heigthh / TwipCm


            If t4FontBb = "1" Then
                CheckBoxX3.CheckState = CheckState.Checked
            Else
                CheckBoxX3.CheckState = CheckState.Unchecked
            End If
            t15.Text = t4FontSs
            lstFont3.Text = t4FontNn


            t16.Text = t5Topp / TwipCm
            t17.Text = t5Leftt / TwipCm
            t18.Text = t5Widthh / TwipCm
            t19.Text = t5Heigthh / TwipCm

            If t5FontBb = "1" Then
                CheckBoxX4.CheckState = CheckState.Checked
            Else
                CheckBoxX4.CheckState = CheckState.Unchecked
            End If
            t20.Text = t5FontSs
            lstFont4.Text = t5FontNn



            t21.Text = t6Topp / TwipCm
            t22.Text = t6Leftt / TwipCm
            t23.Text = t6Widthh / TwipCm
            t24.Text = t6Heigthh / TwipCm

            If t6FontBb = "1" Then
                CheckBoxX5.CheckState = CheckState.Checked
            Else
                CheckBoxX5.CheckState = CheckState.Unchecked
            End If
            t25.Text = t6FontSs
            lstFont5.Text = t6FontNn



            t26.Text = t3Topp / TwipCm
            t27.Text = t3Leftt / TwipCm
            t28.Text = t3Widthh / TwipCm
            t29.Text = t3Heigthh / TwipCm
            If t3FontBb = "1" Then
                CheckBoxX6.CheckState = CheckState.Checked
            Else
                CheckBoxX6.CheckState = CheckState.Unchecked
            End If
            t30.Text = t3FontSs
            lstFont6.Text = t3FontNn


            t31.Text = t7Topp / TwipCm
            t32.Text = t7Leftt / TwipCm
            t33.Text = t7Widthh / TwipCm
            t34.Text = t7Heigthh / TwipCm
            If t7FontBb = "1" Then
                CheckBoxX7.CheckState = CheckState.Checked
            Else
                CheckBoxX7.CheckState = CheckState.Unchecked
            End If
            t35.Text = t7FontSs
            lstFont7.Text = t7FontNn


            t36.Text = t8Topp / TwipCm
            t37.Text = t8Leftt / TwipCm
            t38.Text = t8Widthh / TwipCm
            t39.Text = t8Heigthh / TwipCm

            If t8FontBb = "1" Then
                CheckBoxX8.CheckState = CheckState.Checked
            Else
                CheckBoxX8.CheckState = CheckState.Unchecked
            End If
            t40.Text = t8FontSs
            lstFont8.Text = t8FontNn

            t41.Text = t9Topp / TwipCm
            t42.Text = t9Leftt / TwipCm
            t43.Text = t9Widthh / TwipCm
            t44.Text = t9Heigthh / TwipCm
            If t9FontBb = "1" Then
                CheckBoxX9.CheckState = CheckState.Checked
            Else
                CheckBoxX9.CheckState = CheckState.Unchecked
            End If
            t45.Text = t9FontSs
            lstFont9.Text = t9FontNn

            ' Groups 11 and 12 fill t51–t60 before group 10 fills t46–t49, and group 10 has only
            ' position and size, with no bold or font controls.
            t51.Text = t11Topp / TwipCm
            t52.Text = t11Leftt / TwipCm
            t53.Text = t11Widthh / TwipCm
            t54.Text = t11Heigthh / TwipCm
            If t11FontBb = "1" Then
                CheckBoxX11.CheckState = CheckState.Checked
            Else
                CheckBoxX11.CheckState = CheckState.Unchecked
            End If
            t55.Text = t11FontSs
            lstFont11.Text = t11FontNn
            t56.Text = t12Topp / TwipCm
            t57.Text = t12Leftt / TwipCm
            t58.Text = t12Widthh / TwipCm
            t59.Text = t12Heigthh / TwipCm
            If t12FontBb = "1" Then
                CheckBoxX12.CheckState = CheckState.Checked
            Else
                CheckBoxX12.CheckState = CheckState.Unchecked
            End If
            t60.Text = t12FontSs
            lstFont12.Text = t12FontNn

            t46.Text = t10Topp / TwipCm
            t47.Text = t10Leftt / TwipCm
            t48.Text = t10Widthh / TwipCm
            t49.Text = t10Heigthh / TwipCm
            ' Any A4A5 value other than "A4" checks ChkA5, and neither branch clears the other
            ' box.
            If A4A5 = "A4" Then
                ChkA4.CheckState = CheckState.Checked
            Else
                ChkA5.CheckState = CheckState.Checked
            End If
            ' These flags only ever set Checked; a value other than "Y" leaves the box as it was,
            ' so a reload through ButtonX6 does not clear a box ticked earlier.
            If Aks = "Y" Then
                ChkAks.CheckState = CheckState.Checked
            End If
            If NameM = "Y" Then
                ChkName.CheckState = CheckState.Checked
            End If
            If (TelM = "Y") Then
                ChkTel.CheckState = CheckState.Checked
            End If
            If Zamine = "Y" Then
                ChkBackground.CheckState = CheckState.Checked
            End If
            If RptPortrait = "Y" Then
                ChkPortrait.CheckState = CheckState.Checked
            End If

            ' The index uses the same 0–7 mapping as btn1_Click; a value outside that range keeps
            ' IndexStyle but leaves btnSkin.Text unchanged.
            IndexStyle = dt.Rows(0).Item(1)
            If dt.Rows(0).Item(1) = 0 Then
                btnSkin.Text = "Office2007Blue"
            ElseIf dt.Rows(0).Item(1) = 1 Then
                btnSkin.Text = "Office2007Silver"
            ElseIf dt.Rows(0).Item(1) = 2 Then
                btnSkin.Text = "Office2007Black"
            ElseIf dt.Rows(0).Item(1) = 3 Then
                btnSkin.Text = "Office2007VistaGlass"

            ElseIf dt.Rows(0).Item(1) = 4 Then
                btnSkin.Text = "Office2010Silver"
            ElseIf dt.Rows(0).Item(1) = 5 Then
                btnSkin.Text = "Office2010Blue"
            ElseIf dt.Rows(0).Item(1) = 6 Then
                btnSkin.Text = "Office2010Black"
            ElseIf dt.Rows(0).Item(1) = 7 Then
                btnSkin.Text = "Windows7Blue"

            End If
            ' A DBNull in column 5 turns into "" through ToString, so a null and an empty value
            ' both enable only btnJadid; any other value enables edit and delete instead.
            If dt.Rows(0).Item(5).ToString = "" Then
                btnJadid.Enabled = True
                btnEdit.Enabled = False
                btnDelet.Enabled = False
            Else
                btnJadid.Enabled = False
                btnEdit.Enabled = True
                btnDelet.Enabled = True
            End If


            ' A non-empty k114 disables txtMatn and ButtonX1; these are never re-enabled here.
            If k114 <> "" Then
                txtMatn.Enabled = False
                ButtonX1.Enabled = False
            End If
        End If
        Finally
        con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The MemoryStream is not closed, because an image created by Image.FromStream needs its
    ''' stream to stay open for as long as the image is used.
    ''' </summary>
    Function ConvertByteToImage(ByVal ImageByte() As Byte) As Image
        Dim rs As New MemoryStream(ImageByte)
        Dim im As Image = Image.FromStream(rs)
        Return im
    End Function
    ''' <summary>
    ''' Reads the whole file by asking FileInfo for its length and passing that count to ReadBytes.
    ''' </summary>
    Private Function ConvertImageToByte(ByVal ImageLocation As String) As Byte()
        Dim fstream As New System.IO.FileStream(ImageLocation, IO.FileMode.Open, IO.FileAccess.Read)
        Dim binary_reader As New IO.BinaryReader(fstream)
        Dim b() As Byte
        Dim F As New IO.FileInfo(ImageLocation)
        Dim n As Long = F.Length
        b = binary_reader.ReadBytes(n)
        Return b
    End Function
    ''' <summary>
    ''' This one handler serves all eight skin buttons and reads the caption through late binding on
    ''' sender. The caption picks both the eStyle and the IndexStyle number, which must match the
    ''' mapping in SheklZaheri for a saved skin to reload as the same one.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click

        ' The style is applied to the Logo form right away, but the database keeps the old index
        ' until ButtonX4 saves IndexStyle.
        btnSkin.Text = sender.text
        If sender.text = "Office2007Blue" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
            IndexStyle = 0
        ElseIf sender.text = "Office2007Black" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Black
            IndexStyle = 2
        ElseIf sender.text = "Office2007Silver" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Silver
            IndexStyle = 1
        ElseIf sender.text = "Office2007VistaGlass" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007VistaGlass
            IndexStyle = 3
        ElseIf sender.text = "Office2010Black" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
            IndexStyle = 6
        ElseIf sender.text = "Office2010Blue" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
            IndexStyle = 5
        ElseIf sender.text = "Office2010Silver" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
            IndexStyle = 4
        ElseIf sender.text = "Windows7Blue" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Windows7Blue
            IndexStyle = 7
        End If

    End Sub


    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click

        ' The reload runs first, so btnSkin.Text and IndexStyle go back to the stored skin, and
        ' the branches below then reapply that skin, undoing any unsaved skin choice.
        SheklZaheri()
        If btnSkin.Text = "Office2007Blue" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
        ElseIf btnSkin.Text = "Office2007Black" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Black
        ElseIf btnSkin.Text = "Office2007Silver" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Silver
        ElseIf btnSkin.Text = "Office2007VistaGlass" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007VistaGlass
        ElseIf btnSkin.Text = "Office2010Black" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
        ElseIf btnSkin.Text = "Office2010Blue" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
        ElseIf btnSkin.Text = "Office2010Silver" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        ElseIf btnSkin.Text = "Windows7Blue" Then
            My.Forms.Logo.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Windows7Blue
        End If
    End Sub

    Private Sub openFile()

        Try
            Dim fdlg As New OpenFileDialog()
            ' Only BMP and JPG files are offered; cancelling leaves the current picture in place.
            fdlg.Filter = "Image Files(*.BMP;*.JPG;)|*.BMP;*.JPG;"
            fdlg.Title = "انتخاب تصویر"
            If fdlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' A Bitmap made from a file name keeps that file locked while the bitmap is alive.
                ' Any SystemException from the dialog or from loading is caught and ignored, so a
                ' bad file simply leaves the old picture.
                Dim bm = New Bitmap(fdlg.FileName)

                PictureBox1.Image = bm
            End If
        Catch ex As SystemException

        End Try
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click


        openFile()

    End Sub

    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click

        Dim memstr As New MemoryStream
        ' If no picture is loaded, Save fails, the error is ignored, the stream stays empty, and
        ' the stored picture is kept.
        Try
            PictureBox1.Image.Save(memstr, System.Drawing.Imaging.ImageFormat.Bmp)
        Catch
        End Try

        ' When Save failed, nothing was written, so GetBuffer returns an empty array; that length
        ' picks the update that leaves ImageBack alone.
        Dim bytePic() As Byte = memstr.GetBuffer()
        memstr.Close()

        Dim ConBank2 As New OleDbConnection
        ConBank2.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank
        ConBank2.Open()

        Dim ComBank2 As New OleDbCommand
        ComBank2.Connection = ConBank2
        ' There is no WHERE clause, so every row of viewForm is updated, which matches SheklZaheri
        ' reading only row 0.
        ComBank2.CommandText = "update viewForm set Skine=@Skine, NamMarkaz=@NamMarkaz, ImageBack=@ImageBack"
        If bytePic.Length = 0 Then ComBank2.CommandText = "update viewForm set Skine=@Skine, NamMarkaz=@NamMarkaz"
        ' OleDb matches parameters by position, not by name, so they are added in the same order
        ' as the placeholders in the SQL.
        ComBank2.Parameters.AddWithValue("@Skine", IndexStyle)
        ComBank2.Parameters.AddWithValue("@NamMarkaz", txtNamM.Text)
        ' ImageBack is added with an explicit Binary type only when there are picture bytes, so
        ' the parameter count matches whichever SQL text was chosen.
        If bytePic.Length > 0 Then ComBank2.Parameters.Add("@ImageBack", OleDbType.Binary).Value = bytePic
        ComBank2.ExecuteNonQuery()
        ConBank2.Close()


        ' The main form's caption and background are updated directly from this form, so the
        ' change shows without reloading from the database.
        My.Forms.Main.btnNamN.Text = txtNamM.Text
        My.Forms.Main.BackgroundImage = PictureBox1.Image
        DevComponents.DotNetBar.MessageBoxEx.Show("تغییرات انجام شد.", "تنظیمات", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub SuperTabControlPanel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuperTabControlPanel3.Click


    End Sub

    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click


        Dim ConGozareshat As New OleDbConnection
        ConGozareshat.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Variabalss.Bank
        ConGozareshat.Open()

        Dim ComGozareshat As New OleDbCommand
        ComGozareshat.Connection = ConGozareshat
        ' Like the skin update, this writes Salem into every row of viewForm.
        ComGozareshat.CommandText = "update viewForm set Salem=@Salem"
        ComGozareshat.Parameters.AddWithValue("@Salem", txtSalem.Text)
        ' SalemS is assigned before ExecuteNonQuery, so if the update throws, the shared value has
        ' changed while the stored one has not.
        SalemS = txtSalem.Text
        ComGozareshat.ExecuteNonQuery()
        ConGozareshat.Close()
    End Sub
End Class
