' Stand-in for Microsoft Visual Basic PowerPacks, which is not to be had here. It holds only the
' members that FrmPrincipale uses: a ShapeContainer control that draws its line and rectangle
' shapes.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Only two fill styles exist in this stub, while the PowerPacks FillStyle enum also has hatch
    ''' patterns such as Horizontal, Vertical and Cross.
    ''' </summary>
    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    Public MustInherit Class Shape
        Friend Container As ShapeContainer

        Public Property Name As String

        Public Property BorderColor As Color = SystemColors.WindowText

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As New Pen(BorderColor)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Private _fillColor As Color = Color.White

        ''' <summary>
        ''' Setting Location, Size or FillStyle here does not repaint the container, which only
        ''' FillColor and adding a shape do; PowerPacks shapes redraw when such properties change.
        ''' </summary>
        Public Property Location As Point
        Public Property Size As Size
        Public Property FillStyle As FillStyle

        ''' <summary>
        ''' A new fill colour is shown at once.
        ''' </summary>
        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(ByVal value As Color)
                _fillColor = value
                If Container IsNot Nothing Then Container.Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Dim r As New Rectangle(Location, Size)
            If Me.FillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(_fillColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Using p As New Pen(BorderColor)
                g.DrawRectangle(p, r)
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
            item.Container = _owner
            MyBase.InsertItem(index, item)
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' A control that paints its shapes, in the order they were added.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class
End Namespace
