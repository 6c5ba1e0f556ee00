' Stand-in for Microsoft.VisualBasic.PowerPacks (Microsoft.VisualBasic.PowerPacks.Vs.dll), which is
' not available under Mono: only what 004_EPatientSheet's body chart uses. A ShapeContainer is a
' transparent control that draws its OvalShapes (Location, Size, FillStyle, FillColor, BorderColor).

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>The fill pattern of a shape, with the documented numeric values.</summary>
    Public Enum FillStyle
        Transparent = 0
        Solid = 1
        Horizontal = 2
        Vertical = 3
        ForwardDiagonal = 4
        BackwardDiagonal = 5
        Cross = 6
        DiagonalCross = 7
        Percent05 = 8
        Percent10 = 9
        Percent20 = 10
        Percent25 = 11
        Percent30 = 12
        Percent40 = 13
        Percent50 = 14
        Percent60 = 15
        Percent70 = 16
        Percent75 = 17
        Percent80 = 18
        Percent90 = 19
        LightDownwardDiagonal = 20
        LightUpwardDiagonal = 21
        DarkDownwardDiagonal = 22
        DarkUpwardDiagonal = 23
        WideDownwardDiagonal = 24
        WideUpwardDiagonal = 25
        LightVertical = 26
        LightHorizontal = 27
        NarrowVertical = 28
        NarrowHorizontal = 29
        DarkVertical = 30
        DarkHorizontal = 31
        DashedDownwardDiagonal = 32
        DashedUpwardDiagonal = 33
        DashedHorizontal = 34
        DashedVertical = 35
        SmallConfetti = 36
        LargeConfetti = 37
        ZigZag = 38
        Wave = 39
        DiagonalBrick = 40
        HorizontalBrick = 41
        Weave = 42
        Plaid = 43
        Divot = 44
        DottedGrid = 45
        DottedDiamond = 46
        Shingle = 47
        Trellis = 48
        Sphere = 49
        SmallGrid = 50
        SmallCheckerBoard = 51
        LargeCheckerBoard = 52
        OutlinedDiamond = 53
        SolidDiamond = 54
    End Enum

    ''' <summary>A control that holds shapes and draws them on its parent's area.</summary>
    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly _shapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.Transparent
            Dock = DockStyle.Fill
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        ''' <summary>
        ''' Shapes here are only painted, so mouse input over them reaches the container; PowerPacks
        ''' shapes take their own clicks.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In _shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub
    End Class

    ''' <summary>The shapes of one container.</summary>
    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = owner
        End Sub
    End Class

    ''' <summary>A shape drawn on a ShapeContainer.</summary>
    Public MustInherit Class Shape
        Private _parent As ShapeContainer
        Private _visible As Boolean = True

        Public Property Name As String

        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(value As ShapeContainer)
                If _parent Is value Then Return
                If _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
                _parent = value
                If value IsNot Nothing AndAlso Not value.Shapes.Contains(Me) Then value.Shapes.Add(Me)
                Invalidate()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Invalidate()
            End Set
        End Property

        Protected Sub Invalidate()
            If _parent IsNot Nothing Then _parent.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    ''' <summary>A shape with a bounds, a border and a fill.</summary>
    Public MustInherit Class SimpleShape
        Inherits Shape

        Private _bounds As New Rectangle(0, 0, 75, 23)
        Private _fillStyle As FillStyle = FillStyle.Transparent
        Private _fillColor As Color = Color.Black
        Private _borderColor As Color = SystemColors.WindowText
        Private _backColor As Color = SystemColors.Control

        Public Property Location As Point
            Get
                Return _bounds.Location
            End Get
            Set(value As Point)
                _bounds.Location = value
                Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _bounds.Size
            End Get
            Set(value As Size)
                _bounds.Size = value
                Invalidate()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(value As FillStyle)
                _fillStyle = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The brush of the fill, or Nothing when transparent.</summary>
        Protected Function FillBrush() As Brush
            Select Case _fillStyle
                Case FillStyle.Transparent : Return Nothing
                Case FillStyle.Solid : Return New SolidBrush(_fillColor)
                Case Else : Return New HatchBrush(CType(_fillStyle - 2, HatchStyle), _fillColor, _backColor)
            End Select
        End Function
    End Class

    ''' <summary>An ellipse inside its bounds.</summary>
    Public Class OvalShape
        Inherits SimpleShape

        Public Sub New()
        End Sub

        Public Sub New(parent As ShapeContainer)
            Me.Parent = parent
        End Sub

        Friend Overrides Sub Draw(g As Graphics)
            Dim r As New Rectangle(Location, Size)
            Dim b = FillBrush()
            If b IsNot Nothing Then
                g.FillEllipse(b, r)
                b.Dispose()
            End If
            Using p As New Pen(BorderColor)
                g.DrawEllipse(p, r)
            End Using
        End Sub
    End Class

End Namespace
