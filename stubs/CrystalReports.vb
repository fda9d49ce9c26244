' Stand-in for SAP Crystal Reports (report engine and Windows Forms viewer): a report reads its
' layout from the plain text .rpt resource named by FullResourceName (page and margins, sections,
' objects; see src/rptColorA4.rpt), and CrystalReportViewer draws the page plainly. Units are twips.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.CrystalDecisions.Shared
    ''' <summary>
    ''' Empty in this stub, while the library's ExportOptions carries export destination and format
    ''' settings.
    ''' </summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace Global.CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class
End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ObjectFormat
        Public Property EnableCanGrow As Boolean = True
    End Class

    Public Class ReportObject
        Public Property Name As String
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer
        Public Property Height As Integer
        Public ReadOnly Property ObjectFormat As New ObjectFormat

        Friend Function Box(dy As Integer) As Rectangle
            Return New Rectangle(Left, Top + dy, Width, Height)
        End Function

        Friend Overridable Sub Draw(g As Graphics, doc As ReportDocument, dy As Integer)
        End Sub

        Friend Shared Sub DrawImage(g As Graphics, s As IO.Stream, r As Rectangle)
            Try
                Using img As Image = Image.FromStream(s)
                    g.DrawImage(img, r)
                End Using
            Catch ex As ArgumentException ' not an image (e.g. an empty blob): nothing drawn
            End Try
        End Sub
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Property Text As String = ""
        ''' <summary>
        ''' Every text object starts in Tahoma 10, because the layout lines carry no font; in
        ''' Crystal Reports the font comes from the report design, and here only ApplyFont changes
        ''' it.
        ''' </summary>
        Public ReadOnly Property Font As Font = New Font("Tahoma", 10)

        Public Sub ApplyFont(font As Font)
            _Font = font
        End Sub

        ' World units are twips: 1 point = 20 twips.
        Friend Overrides Sub Draw(g As Graphics, doc As ReportDocument, dy As Integer)
            Using f As New Font(Font.FontFamily, Font.SizeInPoints * 20, Font.Style, GraphicsUnit.Pixel)
                g.DrawString(Text, f, Brushes.Black, Box(dy))
            End Using
        End Sub
    End Class

    ' Picture with a file (relative to the program folder) named in the layout; drawn if it exists.
    Public Class PictureObject
        Inherits ReportObject
        Friend File As String

        Friend Overrides Sub Draw(g As Graphics, doc As ReportDocument, dy As Integer)
            If File = "" Then Return
            Dim p As String = IO.Path.Combine(Application.StartupPath, File)
            If Not IO.File.Exists(p) Then Return
            Using s As IO.Stream = IO.File.OpenRead(p)
                DrawImage(g, s, Box(dy))
            End Using
        End Sub
    End Class

    ' Image field bound to Table.Column: the bytes of the first row of the data source given to
    ' SetDataSource.
    Public Class BlobFieldObject
        Inherits ReportObject
        Friend Field As String

        ''' <summary>
        ''' Only the first row of the table is drawn, and only once; Crystal Reports prints a
        ''' details-section field once for each record of the data source.
        ''' </summary>
        Friend Overrides Sub Draw(g As Graphics, doc As ReportDocument, dy As Integer)
            Dim ds As DataSet = TryCast(doc.DataSource, DataSet)
            Dim tc() As String = Field.Split("."c)
            If ds Is Nothing OrElse Not ds.Tables.Contains(tc(0)) Then Return
            Dim t As DataTable = ds.Tables(tc(0))
            If t.Rows.Count = 0 OrElse Not t.Columns.Contains(tc(1)) Then Return
            Dim b As Byte() = TryCast(t.Rows(0)(tc(1)), Byte())
            If b Is Nothing OrElse b.Length = 0 Then Return
            DrawImage(g, New IO.MemoryStream(b), Box(dy))
        End Sub
    End Class

    Public Class ReportObjects
        Friend ReadOnly List As New List(Of ReportObject)

        Default Public ReadOnly Property Item(name As String) As ReportObject
            Get
                For Each o As ReportObject In List
                    If String.Equals(o.Name, name, StringComparison.OrdinalIgnoreCase) Then Return o
                Next
                Throw New ArgumentException("The report has no object named " & name)
            End Get
        End Property
    End Class

    Public Class Section
        Public Property Height As Integer
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class Sections
        Friend ReadOnly List As New List(Of Section)

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Return List(index)
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class PrintOptions
        Friend PaperWidth, PaperHeight, MarginLeft, MarginTop, MarginRight, MarginBottom As Integer

        Public ReadOnly Property PageContentWidth As Integer
            Get
                Return PaperWidth - MarginLeft - MarginRight
            End Get
        End Property

        Public ReadOnly Property PageContentHeight As Integer
            Get
                Return PaperHeight - MarginTop - MarginBottom
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component
        Private mDef As ReportDefinition
        Private mPrint As PrintOptions
        Friend DataSource As Object

        ''' <summary>
        ''' The object is only stored, and BlobFieldObject uses it only when it is a DataSet;
        ''' Crystal Reports also accepts a DataTable, a data reader or a collection here.
        ''' </summary>
        Public Sub SetDataSource(dataSource As Object)
            Me.DataSource = dataSource
        End Sub

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                LoadLayout()
                Return mDef
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                LoadLayout()
                Return mPrint
            End Get
        End Property

        Friend Overridable Function OpenLayout() As IO.Stream
            Return Nothing
        End Function

        ' Layout lines: "Page w h", "Margins left top right bottom", "Section i height", then the
        ' section's objects "TextObject name", "PictureObject name [file]", "BlobFieldObject name
        ' Table.Column". Lines starting with # are comments.
        Private Sub LoadLayout()
            If mDef IsNot Nothing Then Return
            Dim s As IO.Stream = OpenLayout()
            If s Is Nothing Then Throw New InvalidOperationException("Report layout not found: " & Me.GetType().Name)
            mDef = New ReportDefinition
            mPrint = New PrintOptions
            Dim sec As Section = Nothing
            Using r As New IO.StreamReader(s)
                Do While r.Peek() >= 0
                    Dim w() As String = r.ReadLine().Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                    If w.Length = 0 OrElse w(0).StartsWith("#") Then Continue Do
                    Dim o As ReportObject = Nothing
                    Select Case w(0)
                        Case "Page"
                            mPrint.PaperWidth = CInt(w(1)) : mPrint.PaperHeight = CInt(w(2))
                        Case "Margins"
                            mPrint.MarginLeft = CInt(w(1)) : mPrint.MarginTop = CInt(w(2))
                            mPrint.MarginRight = CInt(w(3)) : mPrint.MarginBottom = CInt(w(4))
                        Case "Section"
                            sec = New Section With {.Height = CInt(w(2))}
                            mDef.Sections.List.Add(sec)
                        Case "TextObject"
                            o = New TextObject
                        Case "PictureObject"
                            o = New PictureObject With {.File = If(w.Length > 2, w(2), "")}
                        Case "BlobFieldObject"
                            o = New BlobFieldObject With {.Field = w(2)}
                        Case Else
                            Throw New FormatException("Unknown report layout line: " & w(0))
                    End Select
                    If o IsNot Nothing Then
                        o.Name = w(1)
                        sec.ReportObjects.List.Add(o)
                    End If
                Loop
            End Using
        End Sub

        ' Page scaled to fit the bounds and clipped to the paper; sections stacked down the content
        ' area; objects of zero width or height are not drawn.
        Friend Sub DrawPage(g As Graphics, bounds As Rectangle)
            Dim p As PrintOptions = PrintOptions
            Dim k As Single = Math.Min((bounds.Width - 20) / p.PaperWidth, (bounds.Height - 20) / p.PaperHeight)
            If k <= 0 Then Return
            g.TranslateTransform(bounds.X + (bounds.Width - p.PaperWidth * k) / 2, bounds.Y + (bounds.Height - p.PaperHeight * k) / 2)
            g.ScaleTransform(k, k)
            g.FillRectangle(Brushes.White, 0, 0, p.PaperWidth, p.PaperHeight)
            g.SetClip(New Rectangle(0, 0, p.PaperWidth, p.PaperHeight))
            g.TranslateTransform(p.MarginLeft, p.MarginTop)
            Dim dy As Integer = 0
            ' Each section is drawn once, on a single page; Crystal Reports repeats sections for
            ' records and groups and splits the output across pages.
            For Each sec As Section In ReportDefinition.Sections.List
                For Each o As ReportObject In sec.ReportObjects.List
                    If o.Width > 0 AndAlso o.Height > 0 Then o.Draw(g, Me, dy)
                Next
                dy += sec.Height
            Next
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Friend Overrides Function OpenLayout() As IO.Stream
            Return Me.GetType().Assembly.GetManifestResourceStream(FullResourceName)
        End Function
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms
    ''' <summary>
    ''' Unlike the library's viewer, this control has no toolbar, paging, zoom, printing or export,
    ''' and only paints one page clipped to the paper.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits Control
        Private mSource As Object

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.Gray
        End Sub

        Public Property ReportSource As Object
            Get
                Return mSource
            End Get
            Set(value As Object)
                mSource = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' A ReportSource that is not a ReportDocument, such as a file path, draws nothing
            ' here; the library's viewer can also open a report from a path string.
            Dim doc As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(mSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If doc IsNot Nothing Then doc.DrawPage(e.Graphics, ClientRectangle)
        End Sub
    End Class
End Namespace
