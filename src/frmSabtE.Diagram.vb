' Provides drawing tools on PictureBox1, chosen by the string in action, which the label, palette
' and mouse handlers set and the mouse handlers read. Clicks commit text stamps, pen dots, hatched
' polygons and hatched rectangles through g. Mouse moves either preview a shape on a throwaway
' copy of bmp_image or draw straight through g, and MouseDown and MouseUp start and end a freehand
' line mode. After each click that draws without error, a copy of bmp_image goes into one of the
' fifteen slots bmp_image1 to bmp_image15, which ListB1 lists; MouseDown shifts the slots first,
' so the newest fifteen are kept. The file also loads matching SabtC rows into DataGridView1 and
' moves focus between two text boxes.
Imports System.Data.OleDb
Partial Public Class frmSabtE
    Inherits DevComponents.DotNetBar.Office2007Form

#Region " + Draw Tabel Mozayaee + "
    ''' <summary>
    ''' Commits the current mode's drawing or moves a multi-click mode to its next step, then stores
    ''' a snapshot. For the same press MouseDown runs first, so when fifteen snapshots exist the
    ''' slots have already been shifted by the time the Else branch below overwrites slot 15.
    ''' </summary>
    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        Try

            Select Case action
                ' Stamps the selected label's text so that its centre lands on the pointer,
                ' because W and H hold half that label's width and height. Example: a 40x20 label
                ' clicked at (100,50) draws from (80,40). When Taviz is True, which is set for
                ' Label17 and Label18, the colour comes from Panel6; otherwise it comes from
                ' panel11.
                Case "متن"
                    If (Not String.IsNullOrEmpty(symbol_text)) Then
                        PictureBox1.Image = bmp_image
                        If Taviz = True Then
                            linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, bmp_image.Width, bmp_image.Height), Panel6.BackColor, Panel6.BackColor, System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                        Else
                            linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, bmp_image.Width, bmp_image.Height), panel11.BackColor, panel11.BackColor, System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                        End If
                        g.DrawString(symbol_text, symbol_font, linearBr, e.X - W, e.Y - H)
                        If Taghyir = False Then
                            Taghyir = True
                        End If
                    End If

                ' Only the left button paints. It draws a filled circle of diameter p.Width
                ' centred on the pointer, and MouseMove paints the same circles while the button
                ' is held.
                Case "قلم"
                    If e.Button = System.Windows.Forms.MouseButtons.Left Then
                        linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, 4, 4), panel11.BackColor, panel11.BackColor, System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                        g.FillEllipse(linearBr, e.X - (p.Width \ 2), e.Y - (p.Width \ 2), p.Width, p.Width)
                        If Taghyir = False Then
                            Taghyir = True
                        End If
                    End If

                ' First click of a polygon. curvePoints must hold at least 1000 elements, or
                ' Array.Clear throws and the Catch shows the message. The point becomes vertex 0,
                ' and the mode switches to adding vertices.
                Case "نقطه شروع1"
                    start_pnt = New Point(e.X, e.Y)
                    Array.Clear(curvePoints, 0, 1000)
                    ArrayIndex = 0
                    curvePoints(ArrayIndex) = New Point(e.X, e.Y)
                    action = "خط1"

                ' Each left click appends a vertex and draws the edge from the previous vertex. A
                ' right click fills the polygon through vertices 0 to ArrayIndex with a dark red
                ' hatch, and its own position is not added. Example: a start click then two left
                ' clicks give ArrayIndex 2 and a triangle, which FillPolygon closes back to vertex
                ' 0.
                Case "خط1"

                    If (e.Button = System.Windows.Forms.MouseButtons.Right) Then
                        ' Copies only the vertices in use, ArrayIndex + 1 of them, so the cleared
                        ' slots after them do not become extra polygon points.
                        Dim pts() As System.Drawing.Point
                        ReDim pts(ArrayIndex)
                        Dim i As Integer
                        For i = 0 To ArrayIndex
                            pts(i) = curvePoints(i)
                        Next i
                        Dim hb As New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, System.Drawing.Color.DarkRed, System.Drawing.Color.Transparent)
                        g.FillPolygon(hb, pts)
                        PictureBox1.Image = bmp_image
                        ' Returns to waiting for a new start point, so the next click begins a
                        ' separate polygon.
                        action = "نقطه شروع1"
                        If Taghyir = False Then
                            Taghyir = True
                        End If
                    ElseIf (e.Button = MouseButtons.Left) Then
                        ArrayIndex += 1S
                        curvePoints(ArrayIndex) = New Point(e.X, e.Y)
                        linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, 4, 4), panel11.BackColor, panel11.BackColor, System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                        g.DrawLine(p, start_pnt, New Point(e.X, e.Y))
                        start_pnt = New Point(e.X, e.Y)
                        If Taghyir = False Then
                            Taghyir = True
                        End If
                    End If

                ' A rectangle takes three clicks. This one fixes a corner. The second ends width
                ' mode, during which MouseMove tracked the X extent, and the third ends height
                ' mode and fills the box.
                Case "شروع مربع"
                    start_pnt = New Point(e.X, e.Y)


                    action = "عرض مربع"
                    If Taghyir = False Then
                        Taghyir = True
                    End If
                Case "عرض مربع"
                    action = "طول مربع"
                    If Taghyir = False Then
                        Taghyir = True
                    End If
                Case "طول مربع"
                    Dim hb As System.Drawing.Drawing2D.HatchBrush
                    hb = New System.Drawing.Drawing2D.HatchBrush _
                            (System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, System.Drawing.Color.DarkRed, System.Drawing.Color.Transparent)
                    ' The rectangle uses the values from the last MouseMove, not this click's
                    ' position. start_pnt_X and rect_width were fixed in width mode, and
                    ' start_pnt_Y and rect_height in height mode.
                    g.FillRectangle(hb, New Rectangle(start_pnt_X, start_pnt_Y, _
                        rect_width, rect_height))
                    action = "شروع مربع"
                    If Taghyir = False Then
                        Taghyir = True
                    End If
            End Select


            ' Shows bmp_image again, replacing any preview copy that MouseMove left in the picture
            ' box.
            PictureBox1.Image = bmp_image

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' Every click that drew without error ends here, outside the Try, so a snapshot is stored
        ' even when no mode drew anything; a drawing error is shown and stores none. Slots fill in
        ' order from 1 to 15, one per click, and the list's item count decides which slot is next.
        If ListB1.Items.Count = 0 Then
            bmp_image1 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 1")
        ElseIf ListB1.Items.Count = 1 Then
            bmp_image2 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 2")
        ElseIf ListB1.Items.Count = 2 Then
            bmp_image3 = New Bitmap(bmp_image)

            ListB1.Items.Add("تصویر 3")
        ElseIf ListB1.Items.Count = 3 Then
            bmp_image4 = New Bitmap(bmp_image)

            ListB1.Items.Add("تصویر 4")
        ElseIf ListB1.Items.Count = 4 Then
            bmp_image5 = New Bitmap(bmp_image)

            ListB1.Items.Add("تصویر 5")
        ElseIf ListB1.Items.Count = 5 Then
            bmp_image6 = New Bitmap(bmp_image)

            ListB1.Items.Add("تصویر 6")
        ElseIf ListB1.Items.Count = 6 Then
            bmp_image7 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 7")

        ElseIf ListB1.Items.Count = 7 Then

            bmp_image8 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 8")
        ElseIf ListB1.Items.Count = 8 Then
            bmp_image9 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 9")

        ElseIf ListB1.Items.Count = 9 Then

            bmp_image10 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 10")


        ElseIf ListB1.Items.Count = 10 Then
            bmp_image11 = New Bitmap(bmp_image)

            ListB1.Items.Add("تصویر 11")
        ElseIf ListB1.Items.Count = 11 Then
            bmp_image12 = New Bitmap(bmp_image)


            ListB1.Items.Add("تصویر 12")
        ElseIf ListB1.Items.Count = 12 Then
            bmp_image13 = New Bitmap(bmp_image)

            ListB1.Items.Add("تصویر 13")
        ElseIf ListB1.Items.Count = 13 Then

            bmp_image14 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 14")
        ElseIf ListB1.Items.Count = 14 Then

            bmp_image15 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 15")
            ' listFull becomes True only when slot 15 is filled for the first time; from then on
            ' every click takes the Else branch.
            listFull = True
        Else
            ' At fifteen entries MouseDown has already moved slots 2 to 15 into 1 to 14. Here the
            ' last list entry is replaced and slot 15 takes the new picture, so the list stays at
            ' fifteen.
            ListB1.Items.RemoveAt(14)
            bmp_image15 = New Bitmap(bmp_image)
            ListB1.Items.Add("تصویر 15")


        End If
    End Sub


    ''' <summary>
    ''' Previews without committing. Text and rectangle modes draw on a fresh copy of bmp_image and
    ''' show that copy, while pen and freehand modes draw through g as the pointer moves. Any
    ''' exception here is swallowed with no message.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        Try
            ' The image shown before this move. If the move replaces it and it is not bmp_image (an
            ' earlier preview), it is disposed below.
            Dim shown As Image = PictureBox1.Image
            Select Case action
                ' Draws the text at alpha 147 of 255, so the preview is partly transparent, at the
                ' same offset the click will stamp it.
                Case "متن"

                    If (Not String.IsNullOrEmpty(symbol_text)) Then
                        PictureBox1.Image = bmp_image
                        Dim sz As SizeF = g.MeasureString(symbol_text, symbol_font)
                        Dim BMP As Bitmap = New Bitmap(bmp_image)
                        Dim graf As Graphics = Graphics.FromImage(BMP)
                        If Taviz = True Then
                            linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, sz.Width, sz.Height), Color.FromArgb(147, Panel6.BackColor), Color.FromArgb(147, Panel6.BackColor), System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)

                        Else
                            linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, sz.Width, sz.Height), Color.FromArgb(147, panel11.BackColor), Color.FromArgb(147, panel11.BackColor), System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                        End If
                        graf.DrawString(symbol_text, symbol_font, linearBr, e.X - W, e.Y - H)
                        graf.Dispose()
                        linearBr.Dispose()
                        PictureBox1.Image = BMP
                    End If

                Case "قلم"
                    If e.Button = System.Windows.Forms.MouseButtons.Left Then
                        linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, 4, 4), panel11.BackColor, panel11.BackColor, System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                        g.FillEllipse(linearBr, e.X - (p.Width \ 2), e.Y - (p.Width \ 2), p.Width, p.Width)
                        linearBr.Dispose()
                    End If
                    PictureBox1.Image = bmp_image

                ' Freehand mode, entered from MouseDown. Each move draws a segment from start_pnt
                ' to the pointer and then moves start_pnt there, so the segments join into one
                ' stroke until MouseUp.
                Case "خط"
                    linearBr = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, 4, 4), panel11.BackColor, panel11.BackColor, System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal)
                    g.DrawLine(p, start_pnt, New Point(e.X, e.Y))
                    linearBr.Dispose()
                    start_pnt = New Point(e.X, e.Y)
                    PictureBox1.Image = bmp_image

                Case "عرض مربع"
                    PictureBox1.Image = bmp_image
                    Dim BMP As Bitmap = New Bitmap(bmp_image)
                    Dim graf As Graphics = Graphics.FromImage(BMP)
                    ' Shows a horizontal line from the corner to the pointer's X, kept at the
                    ' corner's own Y.
                    graf.DrawLine(p, start_pnt, New Point(e.X, start_pnt.Y))
                    graf.Dispose()
                    ' Min and Abs let the box be dragged in either direction. Example: a start at
                    ' X=100 and the pointer at X=60 give start_pnt_X=60 and rect_width=40.
                    start_pnt_X = Math.Min(e.X, start_pnt.X)
                    rect_width = Math.Abs(e.X - start_pnt.X)
                    PictureBox1.Image = BMP
                Case "طول مربع"
                    PictureBox1.Image = bmp_image
                    Dim BMP As Bitmap = New Bitmap(bmp_image)
                    Dim graf As Graphics = Graphics.FromImage(BMP)
                    ' Height follows the same Min/Abs rule as width, and the preview fills the
                    ' whole box with the same hatch that the third click commits.
                    rect_height = Math.Abs(e.Y - start_pnt.Y)
                    start_pnt_Y = Math.Min(e.Y, start_pnt.Y)
                    Dim hb As System.Drawing.Drawing2D.HatchBrush
                    hb = New System.Drawing.Drawing2D.HatchBrush _
                            (System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, _
                            System.Drawing.Color.DarkRed, System.Drawing.Color.Transparent)
                    graf.FillRectangle(hb, New Rectangle(start_pnt_X, start_pnt_Y, rect_width, rect_height))
                    graf.Dispose()
                    hb.Dispose()
                    PictureBox1.Image = BMP
            End Select
            If shown IsNot PictureBox1.Image AndAlso shown IsNot bmp_image Then shown.Dispose()

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Turns on text mode for any label passed in, with the same centring offsets, font and text
    ''' that Label1_Click sets. It leaves the cursor, the label highlights and Taviz unchanged, so
    ''' Taviz keeps its last value.
    ''' </summary>
    Public Function SelectTextOtherLabel(ByVal labelname As Label)
        W = labelname.Width / 2
        H = labelname.Height / 2
        action = "متن"
        Dim mform As New Add_string(symbol_font, symbol_text)
        mform.Tag = Me
        symbol_font = labelname.Font
        symbol_text = labelname.Text
    End Function

    ''' <summary>
    ''' Selects a symbol label for stamping by setting the centring offsets, a cursor, the colour
    ''' source and the label's font and text. sender is an Object, so Width, Name and BackColor are
    ''' resolved at run time. Label3 also triggers Label3_Click, so a click on it runs both
    ''' handlers, and each sets action and the cursor.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, Label2.Click, Label8.Click, Label3.Click, Label7.Click, Label4.Click, Label11.Click, Label10.Click, Label6.Click, Label9.Click, Label5.Click, Label14.Click, Label17.Click, Label18.Click, Label25.Click, Label24.Click, Label23.Click, Label22.Click, Label21.Click, Label20.Click, Label31.Click, Label30.Click, Label29.Click, Label28.Click, Label27.Click, Label26.Click, Label32.Click, Label33.Click, Label45.Click, Label44.Click, Label43.Click, Label42.Click, Label41.Click, Label40.Click, Label47.Click, Label46.Click
        W = sender.width / 2
        H = sender.Height / 2
        ' The cursor file is read from the program's folder. The cursor it replaces is released,
        ' unless it is the shared hand cursor.
        Dim oldCursor As Cursor = PictureBox1.Cursor
        PictureBox1.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\cross1.cur")
        If oldCursor IsNot Cursors.Hand Then oldCursor.Dispose()

        action = "متن"
        ' Only these two labels take their colour from Panel6; every other label uses the current
        ' palette colour in panel11.
        If (sender.name = "Label17" Or sender.name = "Label18") Then

            Taviz = True


        Else
            Taviz = False

        End If

        Dim mform As New Add_string(symbol_font, symbol_text)
        mform.Tag = Me
        symbol_font = sender.Font
        symbol_text = sender.Text
        ' Clears all the symbol labels to WhiteSmoke before marking this one Silver, so only the
        ' chosen label stays highlighted.
        SetBacColorAlaem()
        sender.backcolor = Color.Silver
    End Sub


    ''' <summary>
    ''' Resets the highlight on the same 36 labels that Label1_Click handles.
    ''' </summary>
    Public Function SetBacColorAlaem()
        Label1.BackColor = Color.WhiteSmoke
        Label2.BackColor = Color.WhiteSmoke
        Label3.BackColor = Color.WhiteSmoke
        Label4.BackColor = Color.WhiteSmoke
        Label5.BackColor = Color.WhiteSmoke
        Label6.BackColor = Color.WhiteSmoke
        Label7.BackColor = Color.WhiteSmoke
        Label8.BackColor = Color.WhiteSmoke
        Label9.BackColor = Color.WhiteSmoke
        Label10.BackColor = Color.WhiteSmoke
        Label11.BackColor = Color.WhiteSmoke
        Label14.BackColor = Color.WhiteSmoke
        Label17.BackColor = Color.WhiteSmoke
        Label18.BackColor = Color.WhiteSmoke
        Label20.BackColor = Color.WhiteSmoke
        Label21.BackColor = Color.WhiteSmoke
        Label22.BackColor = Color.WhiteSmoke
        Label23.BackColor = Color.WhiteSmoke
        Label24.BackColor = Color.WhiteSmoke
        Label25.BackColor = Color.WhiteSmoke
        Label26.BackColor = Color.WhiteSmoke
        Label27.BackColor = Color.WhiteSmoke
        Label28.BackColor = Color.WhiteSmoke
        Label29.BackColor = Color.WhiteSmoke
        Label30.BackColor = Color.WhiteSmoke
        Label31.BackColor = Color.WhiteSmoke
        Label32.BackColor = Color.WhiteSmoke
        Label33.BackColor = Color.WhiteSmoke

        Label40.BackColor = Color.WhiteSmoke
        Label41.BackColor = Color.WhiteSmoke
        Label42.BackColor = Color.WhiteSmoke
        Label43.BackColor = Color.WhiteSmoke
        Label44.BackColor = Color.WhiteSmoke
        Label45.BackColor = Color.WhiteSmoke
        Label46.BackColor = Color.WhiteSmoke
        Label47.BackColor = Color.WhiteSmoke
    End Function
    ''' <summary>
    ''' Switches to the polygon tool, which waits for its first vertex, and swaps in a cursor from
    ''' the program's folder in the same way as Label1_Click.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        action = "نقطه شروع1"
        Dim oldCursor As Cursor = PictureBox1.Cursor
        PictureBox1.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\cross.cur")
        If oldCursor IsNot Cursors.Hand Then oldCursor.Dispose()
        SetBacColorAlaem()
        sender.backcolor = Color.Silver
    End Sub

#End Region

    ''' <summary>
    ''' Runs before MouseClick for the same press. With fifteen snapshots, each slot takes a copy of
    ''' the next one and the old slot 1 is dropped. Example: pictures 1 to 15 become 2 to 15, and
    ''' slots 14 and 15 both hold the old 15 until the click overwrites slot 15.
    ''' </summary>
    Private Sub pictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If ListB1.Items.Count = 15 Then
            bmp_image1 = New Bitmap(bmp_image2)
            bmp_image2 = New Bitmap(bmp_image3)
            bmp_image3 = New Bitmap(bmp_image4)
            bmp_image4 = New Bitmap(bmp_image5)
            bmp_image5 = New Bitmap(bmp_image6)
            bmp_image6 = New Bitmap(bmp_image7)
            bmp_image7 = New Bitmap(bmp_image8)
            bmp_image8 = New Bitmap(bmp_image9)
            bmp_image9 = New Bitmap(bmp_image10)
            bmp_image10 = New Bitmap(bmp_image11)
            bmp_image11 = New Bitmap(bmp_image12)
            bmp_image12 = New Bitmap(bmp_image13)
            bmp_image13 = New Bitmap(bmp_image14)
            bmp_image14 = New Bitmap(bmp_image15)

        End If

        Try
            Select Case action
                ' Freehand: the press fixes the stroke's start and switches to line mode, which
                ' MouseMove draws and MouseUp ends.
                Case "نقطه شروع"
                    start_pnt = New Point(e.X, e.Y)
                    action = "خط"

                ' Fill mode: RangSatl is set to 128 before the press is passed to Fill.
                Case "color"
                    RangSatl = 128
                    Fill(e)


            End Select
            PictureBox1.Image = bmp_image
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Ends a freehand stroke and returns to waiting for the next press. TcolorPicD runs only for a
    ''' stroke that finds Taghyir False, and Taghyir is set True right after that call.
    ''' </summary>
    Private Sub pictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        If action = "خط" Then
            If Not (Taghyir) Then
                TcolorPicD()
                Taghyir = True
            End If
            action = "نقطه شروع"
        End If
    End Sub


    ''' <summary>
    ''' Copies the clicked palette panel's colour into panel11.BackColor. The pen and text modes
    ''' read that colour, text only when Taviz is False. Panel6 is also one of these panels.
    ''' </summary>
    Private Sub panel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles panel10.Click, panel5.Click, panel9.Click, panel4.Click, panel8.Click, panel3.Click, panel1.Click, panel7.Click, Panel6.Click, Panel2.Click
        panel11.BackColor = sender.BackColor
    End Sub
    ''' <summary>
    ''' Loads the SabtC rows whose numShasi matches shomareShasi into DataGridView1. The Jet
    ''' database path is the startup folder with Bank appended and no separator added between them.
    ''' Fill opens and closes the connection itself.
    ''' </summary>
    Private Sub DataBand()
        Dim sqL As String
        Dim ds As New DataSet()
        Dim DataBaseConection As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        sqL = "select * from SabtC Where numShasi like ?"

        Dim da As New OleDbDataAdapter(sqL, DataBaseConection)
        ' OleDb binds ? by position, so the parameter name is not used. Concatenating with an
        ' empty string turns Nothing into an empty string. No wildcard is added, so LIKE matches
        ' the whole value unless it contains % or _.
        da.SelectCommand.Parameters.AddWithValue("@numShasi", shomareShasi & "")
        da.Fill(ds, "SabtC")
        DataGridView1.DataSource = ds.Tables("SabtC")
    End Sub

    Private Sub txtNP4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNP4.TextChanged
        ' Focus moves to txtNP3 only when the length is exactly two. Pasting three or more
        ' characters at once leaves focus in txtNP4.
        If Len(txtNP4.Text) = 2 Then
            txtNP3.Focus()
        End If
    End Sub
End Class
