' Stand-in for the Bunifu UI library (Bunifu.Framework.UI), which no package registry serves.
' It holds only the members that VeldaTor's designer files set, each doing its plain work.
Namespace Bunifu.Framework.UI

    ''' <summary>Rounds the corners of its TargetControl by ElipseRadius.</summary>
    Public Class BunifuElipse
        Inherits Component

        Private _target As Control
        Private _radius As Integer = 5

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                Apply(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.SizeChanged, AddressOf Apply
                _target = value
                If _target IsNot Nothing Then AddHandler _target.SizeChanged, AddressOf Apply
                Apply(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Apply(sender As Object, e As EventArgs)
            If _target Is Nothing Then Return
            _target.Region = RoundedRegion(_target.Size, _radius)
        End Sub

        Friend Shared Function RoundedRegion(size As Size, radius As Integer) As Region
            Dim d As Integer = Math.Max(1, Math.Min(radius * 2, Math.Min(size.Width, size.Height)))
            Using path As New GraphicsPath()
                path.AddArc(0, 0, d, d, 180, 90)
                path.AddArc(size.Width - d, 0, d, d, 270, 90)
                path.AddArc(size.Width - d, size.Height - d, d, d, 0, 90)
                path.AddArc(0, size.Height - d, d, d, 90, 90)
                path.CloseFigure()
                Return New Region(path)
            End Using
        End Function
    End Class

    ''' <summary>A picture box that grows by Zoom pixels while the mouse is over it, showing ImageActive where one is set.</summary>
    Public Class BunifuImageButton
        Inherits PictureBox

        Private _normal As Image
        Private _bounds As Rectangle

        Public Property ImageActive As Image
        Public Property Zoom As Integer

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _bounds = Bounds
            SetBounds(Left - Zoom \ 2, Top - Zoom \ 2, Width + Zoom, Height + Zoom)
            If ImageActive IsNot Nothing Then
                _normal = Image
                Image = ImageActive
            End If
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            If Not _bounds.IsEmpty Then Bounds = _bounds
            If _normal IsNot Nothing Then Image = _normal
            _normal = Nothing
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

    ''' <summary>A flat button that draws its icon and ButtonText, in its hover colours while the mouse is over it.</summary>
    Public Class BunifuFlatButton
        Inherits Control

        Private _hovered As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Activecolor As Color
        Public Property Normalcolor As Color
        Public Property OnHovercolor As Color
        Public Property OnHoverTextColor As Color
        Public Property Textcolor As Color
        Public Property Iconcolor As Color
        Public Property TextFont As Font = SystemFonts.DefaultFont
        Public Property ButtonText As String = ""
        Public Property BorderRadius As Integer
        Public Property Iconimage As Image
        Public Property Iconimage_Selected As Image
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        Public Property IconZoom As Double = 90
        Public Property IsTab As Boolean
        Public Property selected As Boolean

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hovered = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hovered = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            If BorderRadius > 0 Then Region = BunifuElipse.RoundedRegion(Size, BorderRadius)
            MyBase.OnSizeChanged(e)
        End Sub

        ''' <summary>
        ''' In this stub Iconimage_right and Iconimage_right_Selected are stored but never drawn,
        ''' unlike the Bunifu flat button, which shows that image at the button's right edge.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back As Color = If(_hovered, OnHovercolor, If(selected, Activecolor, Normalcolor))
            e.Graphics.Clear(back)
            Dim left As Integer = 4
            Dim icon As Image = If(selected AndAlso Iconimage_Selected IsNot Nothing, Iconimage_Selected, Iconimage)
            If icon IsNot Nothing Then
                Dim side As Integer = CInt(Height * IconZoom / 100)
                e.Graphics.DrawImage(icon, left, (Height - side) \ 2, side, side)
                left += side + 4
            End If
            Dim text As Rectangle = New Rectangle(left, 0, Width - left, Height)
            TextRenderer.DrawText(e.Graphics, ButtonText, TextFont, text, If(_hovered, OnHoverTextColor, Textcolor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
    End Class

End Namespace
