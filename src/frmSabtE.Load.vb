' Sets up the drawing form when it loads and provides helpers that move images between disk, a Jet
' OLE DB database and the two picture boxes. Load takes one of two paths. A new entry gets the
' current time, the date, a seven-digit serial, a base image and fresh working bitmaps. An edit
' opens an existing image file instead. Both paths leave bmp_image as a copy of PictureBox1.Image
' with g drawing on it, and Fill and loadpics rebuild that pair after they replace the image.
Imports System.Drawing.Drawing2D
Imports DevComponents
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime.InteropServices
Partial Public Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Width-1 pen; Load replaces its black colour with the background colour of panel11.
    ''' </summary>
    Private p As Pen = New Pen(Brushes.Black, 1)
    Public action As String = "نقطه شروع1"

    Public Taviz As Boolean = False
    ''' <summary>
    ''' VB array bounds give the upper index, so this holds indices 0 through 1000, which is 1001
    ''' points.
    ''' </summary>
    Private curvePoints(1000) As Point

    Public Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Flood-fills the region under the mouse with the colour RangSatl. It uses Win32 GDI on a
    ''' memory copy of the image, then puts the result back into PictureBox1.
    ''' </summary>
    Private Sub Fill(ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim GFF As System.IntPtr = New System.IntPtr()
        Dim mDC As System.IntPtr = New System.IntPtr()
        Dim BMP As System.IntPtr = New System.IntPtr()
        Dim OLDBMP As System.IntPtr = New System.IntPtr()
        Dim OLDBRUSH As System.IntPtr = New System.IntPtr()
        Dim BRUSH As System.IntPtr = New System.IntPtr()
        Dim lret As Integer = 0
        Dim lWidth As Integer = 0
        Dim lHeight As Integer = 0
        ' The working pair g and bmp_image is rebuilt from the current image before its device
        ' context is taken.
        g.Dispose()
        bmp_image = New Bitmap(PictureBox1.Image)
        g = Graphics.FromImage(bmp_image)
        Dim gg As Graphics = Nothing
        GFF = g.GetHdc()
        mDC = CreateCompatibleDC(GFF)
        lWidth = PictureBox1.Image.Width
        lHeight = PictureBox1.Image.Height
        ' The memory bitmap is compatible with the DC of bmp_image and has the image's size, so
        ' the fill runs on an exact copy of the picture.
        BMP = CreateCompatibleBitmap(GFF, lWidth, lHeight)
        BRUSH = CreateSolidBrush(RangSatl)
        OLDBMP = SelectObject(mDC, BMP)
        ' Selecting the brush makes RangSatl the fill colour for ExtFloodFill; SelectObject
        ' returns the objects it replaced, which are kept for restoring.
        OLDBRUSH = SelectObject(mDC, BRUSH)


        gg = Graphics.FromHdc(mDC)


        gg.DrawImage(PictureBox1.Image, 0, 0)
        ' e.X and e.Y are used unchanged as pixel coordinates, so the fill lands under the cursor
        ' only while the image is shown unscaled at the box's top-left. Fill type 1 spreads from
        ' that point over connected pixels that have the colour &HFFFFFF.
        ExtFloodFill(mDC, e.X, e.Y, &HFFFFFF, 1)


        ' Restoring the old objects hands back the handles of the filled bitmap and the brush,
        ' which must be deselected before they are deleted.
        BMP = SelectObject(mDC, OLDBMP)
        BRUSH = SelectObject(mDC, OLDBRUSH)

        g.ReleaseHdc(GFF)
        g.Dispose()
        gg.Dispose()


        lret = DeleteDC(GFF)


        lret = DeleteDC(mDC)


        GFF = Nothing
        mDC = Nothing
        lret = 0

        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()

        ' FromHbitmap makes its own GDI+ copy, so the GDI bitmap can be deleted right after.
        PictureBox1.Image = Image.FromHbitmap(BMP)


        DeleteObject(BMP)
        DeleteObject(BRUSH)

        GC.Collect()

        bmp_image.Dispose()
        ' The pair is rebuilt from the filled image so later drawing lands on top of the fill.
        bmp_image = New Bitmap(PictureBox1.Image)
        g = Graphics.FromImage(bmp_image)

    End Sub

    Private Sub frmSabtE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Moves the form 25 pixels down from its starting position.
        Me.Location = New System.Drawing.Point(Me.Location.X, Me.Location.Y + 25)

        ' virayesh False means a new entry; otherwise an existing image file is opened for
        ' editing.
        If Variabalss.virayesh = False Then
            SabtEV.Visible = False
            lblSaat.Text = DateTime.Now.ToString("HH:mm")
            txtDate.Text = HM_FarsiCalendar.FarsiDate.FarsiToday.ToString
            lblShasi.Text = Variabalss.shomareShasi


            txtNumShasi.Text = Variabalss.shomareShasi
            LabelX17.Text = Val(Variabalss.SerialA) + 1
            ' A SerialA of 0 gives the first serial directly.
            If Variabalss.SerialA = 0 Then
                lblSerial.Text = "0000001"
            Else
                ' The next serial, SerialA + 1, is padded with leading zeros to seven digits
                ' according to its length. For SerialA 41, LabelX17 is "42", two characters, so
                ' lblSerial becomes "0000042". A value of eight or more digits matches no branch
                ' and leaves lblSerial unchanged.
                If Len(LabelX17.Text) = 1 Then
                    Dim nextSerial As String = Val(Variabalss.SerialA) + 1
                    lblSerial.Text = "000000" + nextSerial
                ElseIf Len(LabelX17.Text) = 2 Then
                    Dim nextSerial As String = Val(Variabalss.SerialA) + 1
                    lblSerial.Text = "00000" + nextSerial
                ElseIf Len(LabelX17.Text) = 3 Then
                    Dim nextSerial As String = Val(Variabalss.SerialA) + 1
                    lblSerial.Text = "0000" + nextSerial
                ElseIf Len(LabelX17.Text) = 4 Then
                    Dim nextSerial As String = Val(Variabalss.SerialA) + 1
                    lblSerial.Text = "000" + nextSerial
                ElseIf Len(LabelX17.Text) = 5 Then
                    Dim nextSerial As String = Val(Variabalss.SerialA) + 1
                    lblSerial.Text = "00" + nextSerial
                ElseIf Len(LabelX17.Text) = 6 Then
                    Dim nextSerial As String = Val(Variabalss.SerialA) + 1
                    lblSerial.Text = "0" + nextSerial
                ElseIf Len(LabelX17.Text) = 7 Then
                    Dim nextSerial As String = Val(Variabalss.SerialA) + 1
                    lblSerial.Text = nextSerial
                End If
            End If
            Variabalss.Taghyir = False
            ' A Bitmap built from a file keeps that file open for as long as the bitmap lives.
            PictureBox1.Image = New Bitmap(Windows.Forms.Application.StartupPath + "/Tasavir/ImgA.jpg")
            TcolorPicN()

            ' New_file copies the image just set into bmp_image, so it must run after it;
            ' New_file1 and New_file2 size their bitmaps from the PictureBox1 control.
            New_file()
            New_file1()
            New_file2()
            DataBand()
            Me.listFull = False
        Else
            ' fs is a field and stays open because an Image made by FromStream needs its stream
            ' for its whole lifetime.
            fs = New FileStream(Variabalss.fileDelet, FileMode.Open, FileAccess.Read)
            PictureBox1.Image = Image.FromStream(fs)
            bmp_image = New Bitmap(PictureBox1.Image)
            g = Graphics.FromImage(bmp_image)

        End If



        p.Color = Me.panel11.BackColor
        ' The cursor file is read from the program's folder (StartupPath).
        PictureBox1.Cursor = New Cursor(Windows.Forms.Application.StartupPath & "\cross.cur")
        Dim addstring As New Add_string(Me.symbol_font, Me.symbol_text)
        addstring.Tag = Me


        ' Each of the three inputs gets suggest-style autocompletion from a custom collection
        ' filled by its own addItems helper, and is then passed to ListItems.
        Me.cmbNcolor.AutoCompleteMode = AutoCompleteMode.Suggest

        Me.cmbNcolor.AutoCompleteSource = AutoCompleteSource.CustomSource

        Dim custumSourcenc As New AutoCompleteStringCollection()
        addItemsColor(custumSourcenc)
        Me.cmbNcolor.AutoCompleteCustomSource = custumSourcenc
        ListItems(Me.cmbNcolor)


        Me.cmbNcar.AutoCompleteMode = AutoCompleteMode.Suggest

        Me.cmbNcar.AutoCompleteSource = AutoCompleteSource.CustomSource

        Dim custumSourceCar As New AutoCompleteStringCollection()
        addItemsKhodro(custumSourceCar)
        Me.cmbNcar.AutoCompleteCustomSource = custumSourceCar
        ListItems(Me.cmbNcar)

        Me.txtTovzihat.AutoCompleteMode = AutoCompleteMode.Suggest

        Me.txtTovzihat.AutoCompleteSource = AutoCompleteSource.CustomSource

        Dim custumSourceTV As New AutoCompleteStringCollection()
        addItemsTovzihat(custumSourceTV)
        Me.txtTovzihat.AutoCompleteCustomSource = custumSourceTV
        ListItems(Me.txtTovzihat)
        ' These shared values start empty each time the form loads.
        Variabalss.Tovzihh = ""
        Variabalss.CarN = ""
        Variabalss.ColorN = ""
    End Sub
    ''' <summary>
    ''' Writes the bytes of Tasavir\ImgA.jpg into imgA for every row of ImgAsli, since the UPDATE
    ''' has no WHERE. The Finally closes the connection even when reading the file or the update
    ''' throws.
    ''' </summary>
    Public Function ImageA() As Object
        ' StartupPath has no trailing separator, so Variabalss.Bank must begin with one for the
        ' data source path to be valid.
        Dim con As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" _
        & Windows.Forms.Application.StartupPath & Variabalss.Bank)
        Dim cmd As New OleDbCommand
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "update ImgAsli set imgA=@stimage"
        Try
            ' Jet OLE DB binds parameters by position, so the name @stimage matters only as the
            ' single placeholder.
            cmd.Parameters.AddWithValue("@stimage", ConvertImageToByte(Windows.Forms.Application.StartupPath & "\Tasavir\ImgA.jpg"))
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Function

    Public Function ConvertByteToImage(ByVal ImageByte() As Byte) As Image
        ' The stream stays open because GDI+ reads from it for as long as the returned image is in
        ' use.
        Dim ms As New MemoryStream(ImageByte)
        Dim toimage As Image = Image.FromStream(ms)
        Return toimage
    End Function
    'ConvertImageToByte Function
    Private Function ConvertImageToByte(ByVal ImageLocation As String) As Byte()
        ' Reads the whole file. The length from FileInfo is narrowed to Integer for ReadBytes, and
        ' closing the reader also closes fs.
        Dim fs As New FileStream(ImageLocation, FileMode.Open, FileAccess.Read)
        Dim br As New BinaryReader(fs)
        Dim bytes() As Byte
        Dim fiImageInfo As New FileInfo(ImageLocation)
        Dim lngImageLength As Long = fiImageInfo.Length
        bytes = br.ReadBytes(lngImageLength)
        br.Close()
        Return bytes
    End Function
    ''' <summary>
    ''' Loads the second column (index 1, in SELECT * order) of the first ImgAsli row as the drawing
    ''' image and rebuilds bmp_image and g on a copy of it. With no rows nothing changes, and the
    ''' cell is cast implicitly, so it must hold image bytes.
    ''' </summary>
    Public Sub loadpics()
        Dim con As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" _
     & Windows.Forms.Application.StartupPath & Variabalss.Bank)
        Dim cmd As New OleDbCommand
        Dim dt As New DataTable
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "SELECT * From ImgAsli"
        dt.Load(cmd.ExecuteReader)
        If dt.Rows.Count > 0 Then
            PictureBox1.Image = ConvertByteToImage(dt.Rows(0).Item(1))
            bmp_image = New Bitmap(PictureBox1.Image)
            g = Graphics.FromImage(bmp_image)
        End If
        con.Close()

    End Sub
    ''' <summary>
    ''' Same query as loadpics, but index 2 goes into PictureBox2; TcolorPicD reads index 3 instead.
    ''' Load calls this method for new entries.
    ''' </summary>
    Public Sub TcolorPicN()
        Dim con As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" _
    & Windows.Forms.Application.StartupPath & Variabalss.Bank)
        Dim cmd As New OleDbCommand
        Dim dt As New DataTable
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "SELECT * From ImgAsli"
        dt.Load(cmd.ExecuteReader)
        If dt.Rows.Count > 0 Then
            PictureBox2.Image = ConvertByteToImage(dt.Rows(0).Item(2))
        End If
        con.Close()
    End Sub
    Public Sub TcolorPicD()
        Dim con As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" _
   & Windows.Forms.Application.StartupPath & Variabalss.Bank)
        Dim cmd As New OleDbCommand
        Dim dt As New DataTable
        con.Open()
        cmd.Connection = con
        cmd.CommandText = "SELECT * From ImgAsli"
        dt.Load(cmd.ExecuteReader)
        If dt.Rows.Count > 0 Then
            PictureBox2.Image = ConvertByteToImage(dt.Rows(0).Item(3))
        End If
        con.Close()
    End Sub

    ''' <summary>
    ''' The white-filled bitmap is disposed before anything reads it. What remains is bmp_image as a
    ''' copy of PictureBox1.Image with g on it, so PictureBox1.Image must already be set.
    ''' </summary>
    Private Sub New_file()
        Me.bmp_image = Nothing
        Me.bmp_image = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        g = Graphics.FromImage(bmp_image)
        g.SmoothingMode = SmoothingMode.HighQuality
        g.FillRectangle(Brushes.White, New Rectangle(0, 0, _
        bmp_image.Width, bmp_image.Height))
        g.Dispose()
        Me.bmp_image.Dispose()
        Me.bmp_image = New Bitmap(PictureBox1.Image)
        g = Graphics.FromImage(bmp_image)

    End Sub
    ''' <summary>
    ''' Gives each of the 16 bmp_image slots a new blank bitmap the size of the PictureBox1 control,
    ''' not of its image.
    ''' </summary>
    Private Sub New_file1()
        Me.bmp_image1 = Nothing
        Me.bmp_image1 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        Me.bmp_image2 = Nothing
        Me.bmp_image2 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image3 = Nothing
        Me.bmp_image3 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image4 = Nothing
        Me.bmp_image4 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        Me.bmp_image5 = Nothing
        Me.bmp_image5 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image6 = Nothing
        Me.bmp_image6 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image7 = Nothing
        Me.bmp_image7 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image8 = Nothing
        Me.bmp_image8 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        Me.bmp_image9 = Nothing
        Me.bmp_image9 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image10 = Nothing
        Me.bmp_image10 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image11 = Nothing
        Me.bmp_image11 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image12 = Nothing
        Me.bmp_image12 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        Me.bmp_image13 = Nothing
        Me.bmp_image13 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image14 = Nothing
        Me.bmp_image14 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image15 = Nothing
        Me.bmp_image15 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_image16 = Nothing
        Me.bmp_image16 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)


    End Sub
    ''' <summary>
    ''' Gives the 16 bmp_imag slots blank bitmaps of the control's size, then shifts the bmp_image
    ''' slots down by one.
    ''' </summary>
    Private Sub New_file2()
        Me.bmp_imag1 = Nothing
        Me.bmp_imag1 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag2 = Nothing
        Me.bmp_imag2 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag3 = Nothing
        Me.bmp_imag3 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag4 = Nothing
        Me.bmp_imag4 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        Me.bmp_imag5 = Nothing
        Me.bmp_imag5 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag6 = Nothing
        Me.bmp_imag6 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag7 = Nothing
        Me.bmp_imag7 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag8 = Nothing
        Me.bmp_imag8 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        Me.bmp_imag9 = Nothing
        Me.bmp_imag9 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag10 = Nothing
        Me.bmp_imag10 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag11 = Nothing
        Me.bmp_imag11 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag12 = Nothing
        Me.bmp_imag12 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        Me.bmp_imag13 = Nothing
        Me.bmp_imag13 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag14 = Nothing
        Me.bmp_imag14 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag15 = Nothing
        Me.bmp_imag15 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)

        Me.bmp_imag16 = Nothing
        Me.bmp_imag16 = New Bitmap(Me.PictureBox1.Width, _
        Me.PictureBox1.Height)
        ' Each slot takes a copy of the next one. bmp_image16 keeps its own bitmap, so slots 15
        ' and 16 end with equal content. The blank bitmaps they held before are then released.
        Dim blank() As Bitmap = {bmp_image1, bmp_image2, bmp_image3, bmp_image4, bmp_image5, bmp_image6, bmp_image7, bmp_image8, bmp_image9, bmp_image10, bmp_image11, bmp_image12, bmp_image13, bmp_image14, bmp_image15}
        ' Running from the top down lets each slot copy its neighbour before that neighbour is
        ' replaced; bottom-up order would make every slot a copy of bmp_image16.
        Me.bmp_image1 = New Bitmap(Me.bmp_image2)
        Me.bmp_image2 = New Bitmap(Me.bmp_image3)
        Me.bmp_image3 = New Bitmap(Me.bmp_image4)
        Me.bmp_image4 = New Bitmap(Me.bmp_image5)
        Me.bmp_image5 = New Bitmap(Me.bmp_image6)
        Me.bmp_image6 = New Bitmap(Me.bmp_image7)
        Me.bmp_image7 = New Bitmap(Me.bmp_image8)
        Me.bmp_image8 = New Bitmap(Me.bmp_image9)
        Me.bmp_image9 = New Bitmap(Me.bmp_image10)
        Me.bmp_image10 = New Bitmap(Me.bmp_image11)
        Me.bmp_image11 = New Bitmap(Me.bmp_image12)
        Me.bmp_image12 = New Bitmap(Me.bmp_image13)
        Me.bmp_image13 = New Bitmap(Me.bmp_image14)
        Me.bmp_image14 = New Bitmap(Me.bmp_image15)
        Me.bmp_image15 = New Bitmap(Me.bmp_image16)
        For Each b As Bitmap In blank
            b.Dispose()
        Next


    End Sub

End Class
