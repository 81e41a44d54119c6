' STAND-IN for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs shapes), which is
' Windows-only outside code and cannot be had here. It is not the real library: it holds only the
' shape members the IXVAVIK forms and their .resx files set, under the real names, and the
' ShapeContainer draws the lines and ovals itself.
Imports System.Drawing.Drawing2D

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    ''' <summary>
    ''' Only Solid and Transparent are declared here, and OvalShape.Draw fills only for Solid. The
    ''' real Power Packs FillStyle also has hatch patterns such as Cross and DiagonalCross, which no
    ''' form can set against this stub.
    ''' </summary>
    Public Enum FillStyle
        Solid
        Transparent
    End Enum

    ''' <summary>A shape drawn by the ShapeContainer it is added to.</summary>
    Public MustInherit Class Shape
        Private _visible As Boolean = True
        Private _borderColor As Color = SystemColors.WindowText
        Private _borderWidth As Integer = 1
        Private _borderStyle As DashStyle = DashStyle.Solid

        Public Property Name As String = ""
        Public Property Cursor As Cursor = Cursors.Default
        Public Property Parent As ShapeContainer

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(ByVal value As Integer)
                _borderWidth = value
                Invalidate()
            End Set
        End Property

        Public Property BorderStyle As DashStyle
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As DashStyle)
                _borderStyle = value
                Invalidate()
            End Set
        End Property

        Public Sub Invalidate()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Protected Function NewPen() As Pen
            Dim p As New Pen(_borderColor, _borderWidth)
            p.DashStyle = _borderStyle
            Return p
        End Function

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(ByVal value As Integer)
                _x1 = value
                Invalidate()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(ByVal value As Integer)
                _y1 = value
                Invalidate()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(ByVal value As Integer)
                _x2 = value
                Invalidate()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(ByVal value As Integer)
                _y2 = value
                Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As Pen = NewPen()
                g.DrawLine(p, _x1, _y1, _x2, _y2)
            End Using
        End Sub
    End Class

    Public Class OvalShape
        Inherits Shape
        Private _bounds As New Rectangle(0, 0, 75, 23)
        Private _backColor As Color = SystemColors.Control
        Private _backStyle As BackStyle = BackStyle.Transparent
        Private _fillColor As Color = Color.Black
        Private _fillStyle As FillStyle = FillStyle.Transparent

        Public Property Location As Point
            Get
                Return _bounds.Location
            End Get
            Set(ByVal value As Point)
                _bounds.Location = value
                Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _bounds.Size
            End Get
            Set(ByVal value As Size)
                _bounds.Size = value
                Invalidate()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(ByVal value As Color)
                _backColor = value
                Invalidate()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return _backStyle
            End Get
            Set(ByVal value As BackStyle)
                _backStyle = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(ByVal value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(ByVal value As FillStyle)
                _fillStyle = value
                Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            If _backStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(_backColor)
                    g.FillEllipse(b, _bounds)
                End Using
            End If
            If _fillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(_fillColor)
                    g.FillEllipse(b, _bounds)
                End Using
            End If
            Using p As Pen = NewPen()
                g.DrawEllipse(p, _bounds)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)
        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>The control that holds and draws the shapes; shape coordinates are its own.</summary>
    Public Class ShapeContainer
        Inherits System.Windows.Forms.UserControl
        Private ReadOnly _shapes As ShapeCollection

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            Me.DoubleBuffered = True
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each s As Shape In _shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
