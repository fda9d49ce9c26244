' Stand-in for DevComponents DotNetBar (commercial control suite): its controls as plain Windows Forms
' controls, with the style properties and enums the designers set kept as inert properties.
Imports System.ComponentModel

Namespace Global.DevComponents.DotNetBar
    ' Values follow the index stored in viewForm.Skine.
    Public Enum eStyle
        Office2007Blue = 0
        Office2007Silver = 1
        Office2007Black = 2
        Office2007VistaGlass = 3
        Office2010Silver = 4
        Office2010Blue = 5
        Office2010Black = 6
        Windows7Blue = 7
    End Enum
    Public Enum eDotNetBarStyle
        Office2007
        Office2010
        StyleManagerControlled
    End Enum
    Public Enum eCornerType
        Square
        Rounded
    End Enum
    Public Enum eStyleBorderType
        None
        Solid
    End Enum
    Public Enum eButtonColor
        Office2007WithBackground
        OrangeWithBackground
        BlueWithBackground
        Magenta
        Flat
    End Enum
    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum
    Public Enum eColorSchemePart
        None
        PanelText
        PanelBorder
        PanelBackground
        PanelBackground2
        BarBackground
        BarBackground2
        BarDockedText
        BarDockedBorder
    End Enum
    Public Enum eImagePosition
        Left
        Right
        Top
        Bottom
    End Enum
    Public Enum eItemAlignment
        Near
        Center
        Far
    End Enum
    Public Enum eButtonTextAlignment
        Left
        Center
        Right
    End Enum
    Public Enum ImageAlignment
        [Default]
        TopRight
    End Enum

    Public Class ElementStyle
        Public [Class] As String
        Public BackColorSchemePart, BackColor2SchemePart, BorderColorSchemePart, TextColorSchemePart As eColorSchemePart
        Public BackColorGradientAngle, CornerDiameter As Integer
        Public BorderBottom, BorderLeft, BorderRight, BorderTop As eStyleBorderType
        Public BorderBottomWidth, BorderLeftWidth, BorderRightWidth, BorderTopWidth As Integer
        Public CornerType As eCornerType
        Public TextAlignment, TextLineAlignment As eStyleTextAlignment
    End Class

    Public Class SubItemsCollection
        Inherits ObjectModel.Collection(Of BaseItem)
        Friend Changed As Action
        Public Sub AddRange(ByVal items As BaseItem())
            For Each i In items : Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class BaseItem
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property GlobalItem As Boolean
        Public ReadOnly Property SubItems As New SubItemsCollection
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Event Click As EventHandler
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property Style As eDotNetBarStyle
        Public Property ColorTable As eButtonColor
        Public Property Tooltip As String
        Public ReadOnly Property SubItems As New SubItemsCollection
        Private _imgPos As eImagePosition, _textAl As eButtonTextAlignment = eButtonTextAlignment.Center
        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        Public Property ImagePosition As eImagePosition
            Get
                Return _imgPos
            End Get
            Set(ByVal value As eImagePosition)
                _imgPos = value
                TextImageRelation = {TextImageRelation.ImageBeforeText, TextImageRelation.TextBeforeImage,
                    TextImageRelation.ImageAboveText, TextImageRelation.TextAboveImage}(value)
            End Set
        End Property
        Public Property TextAlignment As eButtonTextAlignment
            Get
                Return _textAl
            End Get
            Set(ByVal value As eButtonTextAlignment)
                _textAl = value
                TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(value)
            End Set
        End Property
        ' With sub-items the button drops down a menu of them; picking one raises that item's Click.
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If SubItems.Count = 0 Then Return
            Dim m As New ContextMenuStrip With {.RightToLeft = RightToLeft}
            For Each it In SubItems
                Dim bi = TryCast(it, ButtonItem)
                m.Items.Add(it.Text, Nothing, Sub() If bi IsNot Nothing Then bi.PerformClick())
            Next
            m.Show(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Private _al As StringAlignment
        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
        Public Property TextAlignment As StringAlignment
            Get
                Return _al
            End Get
            Set(ByVal value As StringAlignment)
                _al = value
                TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(value)
            End Set
        End Property
    End Class

    Public Class ListBoxAdv
        Inherits ListBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property AutoScroll As Boolean
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Event ItemClick As EventHandler
        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim i = IndexFromPoint(e.Location)
            If i >= 0 Then SelectedIndex = i : RaiseEvent ItemClick(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
    End Class

    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class MessageBoxEx
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            ' The text goes to the standard Windows Forms message box rather than DotNetBar's
            ' styled dialog.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property FixedTabSize As Size
        ''' <summary>
        ''' Icon is kept, but the tab strip in this stub paints only the text; DotNetBar draws the
        ''' tab's icon beside its text.
        ''' </summary>
        Public Property Icon As Icon
        Public Property ImageAlignment As ImageAlignment
        Public Property TextAlignment As eItemAlignment?
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    ' A strip of tabs drawn across the top (right to left when RightToLeft); clicking a tab shows its
    ' AttachedControl and hides the others. The panels fill the area below the strip.
    Public Class SuperTabControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Tabs As New SubItemsCollection With {.Changed = AddressOf Sync}
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        ''' <summary>
        ''' This flag and ReorderTabsEnabled are inert here: no close buttons are drawn and tabs
        ''' cannot be dragged into a new order, both of which DotNetBar's SuperTabControl offers
        ''' when they are set.
        ''' </summary>
        Public Property CloseButtonOnTabsAlwaysDisplayed As Boolean
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font
        Private _size As New Size(100, 28), _sel As Integer = -1

        Public Sub New()
            DoubleBuffered = True
            Padding = New Padding(0, _size.Height + 2, 0, 0)
        End Sub
        Public Property FixedTabSize As Size
            Get
                Return _size
            End Get
            Set(ByVal value As Size)
                _size = value
                Padding = New Padding(0, value.Height + 2, 0, 0)
                Invalidate()
            End Set
        End Property
        Public Property SelectedTabIndex As Integer
            Get
                Return _sel
            End Get
            Set(ByVal value As Integer)
                _sel = value
                Sync()
            End Set
        End Property
        Public Property SelectedTab As SuperTabItem
            Get
                Return If(_sel >= 0 AndAlso _sel < Tabs.Count, TryCast(Tabs(_sel), SuperTabItem), Nothing)
            End Get
            Set(ByVal value As SuperTabItem)
                SelectedTabIndex = Tabs.IndexOf(value)
            End Set
        End Property
        Private Sub Sync()
            For i = 0 To Tabs.Count - 1
                Dim c = CType(Tabs(i), SuperTabItem).AttachedControl
                If c IsNot Nothing Then c.Visible = (i = _sel)
            Next
            Invalidate()
        End Sub
        Private Function TabRect(ByVal i As Integer) As Rectangle
            Dim x = i * _size.Width
            If RightToLeft = RightToLeft.Yes Then x = Width - x - _size.Width
            Return New Rectangle(x, 0, _size.Width, _size.Height)
        End Function
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, _size.Height, Width, _size.Height)
            For i = 0 To Tabs.Count - 1
                Dim r = TabRect(i), f = If(i = _sel, If(SelectedTabFont, Font), If(TabFont, Font))
                e.Graphics.FillRectangle(If(i = _sel, SystemBrushes.Window, SystemBrushes.ControlLight), r)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(e.Graphics, Tabs(i).Text, f, r, ForeColor,
                    TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For i = 0 To Tabs.Count - 1
                If TabRect(i).Contains(e.Location) Then SelectedTabIndex = i
            Next
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Sync()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Sync()
        End Sub
    End Class
End Namespace

Namespace Global.DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        ''' <summary>
        ''' Both colors are ignored in this stub; DotNetBar keeps them as the canvas and base colors
        ''' from which its Metro color table is generated.
        ''' </summary>
        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
        End Sub
    End Class
End Namespace

Namespace Global.DevComponents.DotNetBar.Controls
    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ' DotNetBar changes the state on mouse up, after the control's Click: Click handlers see the old state.
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Dim auto As Boolean = AutoCheck
            AutoCheck = False
            MyBase.OnClick(e)
            AutoCheck = auto
            If auto Then Checked = Not Checked
        End Sub
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' CheckValue here is a plain stored value with no link to Checked; in DotNetBar it follows
        ''' the check state through CheckValueChecked and CheckValueUnchecked.
        ''' </summary>
        Public Property CheckValue As Object
        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(ByVal value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    ' Owner drawing is DotNetBar's own business; here the list stays normally drawn.
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Public Shadows Property DrawMode As DrawMode
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    Public Class DataGridViewButtonXColumn
        Inherits DataGridViewButtonColumn
        ''' <summary>
        ''' The image is stored but never painted in this stub; in DotNetBar the buttons of this
        ''' column show it.
        ''' </summary>
        Public Property Image As Image
        Public Property Style As eDotNetBarStyle
        Public Sub New()
            UseColumnTextForButtonValue = True
        End Sub
    End Class

    ' A thin line across the middle of the control, vertical when VerticalLine.
    Public Class Line
        Inherits Control
        Private _v As Boolean
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub
        Public Property VerticalLine As Boolean
            Get
                Return _v
            End Get
            Set(ByVal value As Boolean)
                _v = value
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using p As New Pen(ForeColor)
                If _v Then e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height) Else e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
            End Using
        End Sub
    End Class

    ' A panel with its Text as a caption bar; the children sit in an inner panel below the caption
    ' (or over the whole panel when Text is empty), so designer coordinates stay below the caption.
    Public Class GroupPanel
        Inherits Panel
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Private ReadOnly inner As New Panel

        Public Sub New()
            DoubleBuffered = True
            Controls.Add(inner)
            AddHandler inner.Click, Sub(s, e) OnClick(e)
        End Sub
        Protected Overrides Function CreateControlsInstance() As ControlCollection
            Return New Redirect(Me)
        End Function
        Private Class Redirect
            Inherits ControlCollection
            Private ReadOnly g As GroupPanel
            Public Sub New(ByVal owner As GroupPanel)
                MyBase.New(owner)
                g = owner
            End Sub
            Public Overrides Sub Add(ByVal value As Control)
                If g.inner Is Nothing OrElse value Is g.inner Then MyBase.Add(value) Else g.inner.Controls.Add(value)
            End Sub
        End Class
        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(String.IsNullOrEmpty(Text), 0, Font.Height + 6)
            End Get
        End Property
        ' The inner panel follows at once (not only at layout time, which the designer suspends), so
        ' children anchored right keep their designer places.
        Private Sub Place()
            If inner IsNot Nothing Then inner.SetBounds(1, CaptionHeight + 1, Math.Max(0, Width - 2), Math.Max(0, Height - CaptionHeight - 2))
            Invalidate()
        End Sub
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Place()
        End Sub
        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            Place()
        End Sub
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Place()
        End Sub
        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            Place()
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If CaptionHeight = 0 Then Return
            Dim r As New Rectangle(1, 1, Width - 2, CaptionHeight)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, r)
            Dim flags = {TextFormatFlags.Left, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right}(Style.TextAlignment)
            If RightToLeft = RightToLeft.Yes Then flags = flags Or TextFormatFlags.RightToLeft
            TextRenderer.DrawText(e.Graphics, Text, Font, r, ForeColor, flags Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
