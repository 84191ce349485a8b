' Stand-in for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs shapes): only the members
' the forms call. A ShapeContainer is a control behind the other controls of its parent that draws its
' shapes; a shape repaints its container when the code changes its colours.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    Public MustInherit Class Shape
        Private _borderColor As Color = SystemColors.WindowText
        Public Property Name As String
        Public Property Parent As ShapeContainer

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Repinta()
            End Set
        End Property

        Protected Sub Repinta()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub Desenha(g As Graphics)
    End Class

    ''' <summary>A shape inside the rectangle Location/Size: BackColor under FillColor, BorderColor around.</summary>
    Public MustInherit Class SimpleShape
        Inherits Shape
        Private _backColor As Color = SystemColors.Control
        Private _fillColor As Color = Color.Black
        Public Property Location As Point
        Public Property Size As Size
        Public Property BackStyle As BackStyle
        Public Property FillStyle As FillStyle

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Repinta()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Repinta()
            End Set
        End Property

        Protected MustOverride Sub Contorno(caminho As GraphicsPath, area As Rectangle)

        Friend Overrides Sub Desenha(g As Graphics)
            Using caminho As New GraphicsPath(), fundo As New SolidBrush(BackColor), preenchimento As New SolidBrush(FillColor), borda As New Pen(BorderColor)
                Contorno(caminho, New Rectangle(Location, Size))
                If BackStyle = BackStyle.Opaque Then g.FillPath(fundo, caminho)
                If FillStyle = FillStyle.Solid Then g.FillPath(preenchimento, caminho)
                g.DrawPath(borda, caminho)
            End Using
        End Sub
    End Class

    Public Class OvalShape
        Inherits SimpleShape

        Protected Overrides Sub Contorno(caminho As GraphicsPath, area As Rectangle)
            caminho.AddEllipse(area)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits SimpleShape

        Protected Overrides Sub Contorno(caminho As GraphicsPath, area As Rectangle)
            caminho.AddRectangle(area)
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Desenha(g As Graphics)
            Using borda As New Pen(BorderColor)
                g.DrawLine(borda, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)
        Private ReadOnly dono As ShapeContainer

        Friend Sub New(dono As ShapeContainer)
            Me.dono = dono
        End Sub

        Public Sub AddRange(formas As Shape())
            For Each forma In formas
                forma.Parent = dono
                Add(forma)
            Next
            dono.Invalidate()
        End Sub
    End Class

    ''' <summary>Draws its shapes over its parent's colour; the first shape of the collection is drawn on top.</summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For i = Shapes.Count - 1 To 0 Step -1
                Shapes(i).Desenha(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
