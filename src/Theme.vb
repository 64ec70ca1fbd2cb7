''' <summary>
''' One named colour of a themed control.
''' </summary>
Public Class Bloom
    Public Property Name As String
    Public Property Value As Color

    Public Sub New(ByVal name As String, ByVal value As Color)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

''' <summary>
''' Base of the themed controls: named colours, an optional image beside the text, rounded corners
''' and painting over the parent's background.
''' </summary>
Public MustInherit Class ThemeControl
    Inherits Control

    Private ReadOnly Palette As New List(Of Bloom)

    Protected Sub New(ByVal ParamArray colors As Bloom())
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        Palette.AddRange(colors)
    End Sub

    Public Property Image As Image
    Public Property NoRounding As Boolean
    Public Property Transparent As Boolean

    ''' <summary>
    ''' The colours this control paints with; setting replaces each colour that an item names.
    ''' </summary>
    Public Property Colors As Bloom()
        Get
            Return Palette.Select(Function(b) New Bloom(b.Name, b.Value)).ToArray()
        End Get
        Set(ByVal value As Bloom())
            For Each item As Bloom In value
                Dim own As Bloom = Palette.Find(Function(b) b.Name = item.Name)
                If own IsNot Nothing Then own.Value = item.Value
            Next
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The same colours as one string, each colour's ARGB value in palette order, separated by ";".
    ''' </summary>
    Public Property Customization As String
        Get
            Return String.Join(";", Palette.Select(Function(b) b.Value.ToArgb()))
        End Get
        Set(ByVal value As String)
            If value = "" Then Return
            Dim parts As String() = value.Split(";"c)
            For n As Integer = 0 To Math.Min(parts.Length, Palette.Count) - 1
                Palette(n).Value = Color.FromArgb(CInt(parts(n)))
            Next
            Invalidate()
        End Set
    End Property

    Protected Function GetColor(ByVal name As String) As Color
        Return Palette.Find(Function(b) b.Name = name).Value
    End Function

    ''' <summary>
    ''' The outline of a rectangle, with rounded corners unless NoRounding is set.
    ''' </summary>
    Protected Function Shape(ByVal r As Rectangle) As GraphicsPath
        Dim path As New GraphicsPath
        If NoRounding Then
            path.AddRectangle(r)
        Else
            Const d As Integer = 8
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
        End If
        Return path
    End Function

    ''' <summary>
    ''' The colour that shows outside the rounded corners.
    ''' </summary>
    Protected Overridable ReadOnly Property BehindColor As Color
        Get
            Return If(Parent Is Nothing, BackColor, Parent.BackColor)
        End Get
    End Property

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        If Transparent AndAlso Parent IsNot Nothing Then
            Dim state As GraphicsState = e.Graphics.Save()
            e.Graphics.TranslateTransform(-Left, -Top)
            Dim behind As New PaintEventArgs(e.Graphics, Bounds)
            InvokePaintBackground(Parent, behind)
            InvokePaint(Parent, behind)
            e.Graphics.Restore(state)
        Else
            e.Graphics.Clear(BehindColor)
        End If
    End Sub

    ''' <summary>
    ''' Draws the Image, when set, at the left of the area and the Text beside it.
    ''' </summary>
    Protected Sub DrawText(ByVal g As Graphics, ByVal area As Rectangle, ByVal color As Color, ByVal alignment As StringAlignment)
        If Image IsNot Nothing Then
            g.DrawImage(Image, area.X + 4, area.Y + (area.Height - Image.Height) \ 2, Image.Width, Image.Height)
            area = New Rectangle(area.X + Image.Width + 8, area.Y, area.Width - Image.Width - 8, area.Height)
        End If
        Using format As New StringFormat With {.Alignment = alignment, .LineAlignment = StringAlignment.Center,
                                               .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap},
              brush As New SolidBrush(color)
            g.DrawString(Text, Font, brush, area, format)
        End Using
    End Sub
End Class

''' <summary>
''' Base of the themed controls that hold others: a body in BackColor with a header strip showing the
''' Text. Sitting directly on a Form, it gives the form its BorderStyle and TransparencyKey, moves it
''' when the header is dragged (Movable), resizes it from the right and bottom edges (Sizable) and
''' keeps it within the screen's working area when maximized (SmartBounds).
''' </summary>
Public MustInherit Class ThemeContainer
    Inherits ThemeControl

    Private Const HeaderHeight As Integer = 30
    Private Const Edge As Integer = 6

    Private Grab As Point
    Private StartSize As Size
    Private Moving, SizingX, SizingY As Boolean

    Protected Sub New(ByVal back As Color, ByVal ParamArray colors As Bloom())
        MyBase.New(colors)
        BackColor = back
    End Sub

    Public Property BorderStyle As FormBorderStyle
    Public Property TransparencyKey As Color
    Public Property Movable As Boolean
    Public Property Sizable As Boolean
    Public Property SmartBounds As Boolean

    Protected Overrides ReadOnly Property BehindColor As Color
        Get
            If TypeOf Parent Is Form AndAlso Not TransparencyKey.IsEmpty Then Return TransparencyKey
            Return MyBase.BehindColor
        End Get
    End Property

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        Dim form As Form = TryCast(Parent, Form)
        If form Is Nothing Then Return
        form.FormBorderStyle = BorderStyle
        form.TransparencyKey = TransparencyKey
        If SmartBounds Then form.MaximumSize = Screen.FromControl(form).WorkingArea.Size
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If e.Button <> MouseButtons.Left OrElse Not TypeOf Parent Is Form Then Return
        Grab = e.Location
        StartSize = Parent.Size
        SizingX = Sizable AndAlso e.X >= Width - Edge
        SizingY = Sizable AndAlso e.Y >= Height - Edge
        Moving = Movable AndAlso e.Y < HeaderHeight AndAlso Not (SizingX OrElse SizingY)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If e.Button <> MouseButtons.Left OrElse Not TypeOf Parent Is Form Then Return
        If Moving Then Parent.Location += New Size(e.X - Grab.X, e.Y - Grab.Y)
        If SizingX OrElse SizingY Then
            Parent.Size = New Size(If(SizingX, StartSize.Width + e.X - Grab.X, StartSize.Width),
                                   If(SizingY, StartSize.Height + e.Y - Grab.Y, StartSize.Height))
        End If
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Using outline As GraphicsPath = Shape(New Rectangle(0, 0, Width - 1, Height - 1)),
              body As New SolidBrush(BackColor), header As New SolidBrush(GetColor("Header")), border As New Pen(GetColor("Border"))
            g.FillPath(body, outline)
            g.SetClip(outline)
            g.FillRectangle(header, 0, 0, Width, HeaderHeight)
            g.ResetClip()
            g.DrawLine(border, 0, HeaderHeight, Width, HeaderHeight)
            g.DrawPath(border, outline)
        End Using
        DrawText(g, New Rectangle(8, 0, Width - 16, HeaderHeight), GetColor("Text"), StringAlignment.Near)
    End Sub
End Class

''' <summary>
''' The window: a dark body with a header that shows the Text.
''' </summary>
Public Class DroneTheme
    Inherits ThemeContainer

    Public Sub New()
        MyBase.New(Color.FromArgb(40, 40, 40), New Bloom("Header", Color.FromArgb(22, 22, 22)),
                   New Bloom("Border", Color.FromArgb(60, 60, 60)), New Bloom("Text", Color.DodgerBlue))
    End Sub
End Class

''' <summary>
''' A framed box with its Text as caption.
''' </summary>
Public Class DroneGroupBox
    Inherits ThemeContainer

    Public Sub New()
        MyBase.New(Color.FromArgb(34, 34, 34), New Bloom("Header", Color.FromArgb(28, 28, 28)),
                   New Bloom("Border", Color.FromArgb(60, 60, 60)), New Bloom("Text", Color.SteelBlue))
    End Sub
End Class

''' <summary>
''' A button that paints its Text and MouseState, and raises Click like any control.
''' </summary>
Public Class DroneButton
    Inherits ThemeControl

    Private State As MouseState

    Public Sub New()
        MyBase.New(New Bloom("Back", Color.FromArgb(30, 30, 30)), New Bloom("Over", Color.FromArgb(45, 45, 45)),
                   New Bloom("Down", Color.FromArgb(20, 20, 20)), New Bloom("Border", Color.FromArgb(60, 60, 60)),
                   New Bloom("Text", Color.DodgerBlue), New Bloom("Block", Color.Gray))
    End Sub

    Private Sub SetState(ByVal value As MouseState)
        State = value
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        SetState(MouseState.Over)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        SetState(MouseState.None)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        SetState(MouseState.Down)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        SetState(MouseState.Over)
    End Sub

    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        MyBase.OnEnabledChanged(e)
        SetState(If(Enabled, MouseState.None, MouseState.Block))
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim face As String = If(State = MouseState.Over, "Over", If(State = MouseState.Down, "Down", "Back"))
        Using outline As GraphicsPath = Shape(New Rectangle(0, 0, Width - 1, Height - 1)),
              body As New SolidBrush(GetColor(face)), border As New Pen(GetColor("Border"))
            e.Graphics.FillPath(body, outline)
            e.Graphics.DrawPath(border, outline)
        End Using
        DrawText(e.Graphics, ClientRectangle, GetColor(If(State = MouseState.Block, "Block", "Text")), StringAlignment.Center)
    End Sub
End Class

''' <summary>
''' A line across the middle of the control, along its Orientation.
''' </summary>
Public Class DroneSeperator
    Inherits ThemeControl

    Public Sub New()
        MyBase.New(New Bloom("Line", Color.FromArgb(60, 60, 60)))
    End Sub

    Public Property Orientation As Orientation

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Using line As New Pen(GetColor("Line"))
            If Orientation = Orientation.Horizontal Then
                e.Graphics.DrawLine(line, 0, Height \ 2, Width, Height \ 2)
            Else
                e.Graphics.DrawLine(line, Width \ 2, 0, Width \ 2, Height)
            End If
        End Using
    End Sub
End Class
