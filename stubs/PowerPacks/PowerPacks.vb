' Stand-in for the Visual Basic PowerPacks shapes, which no registry here serves. It holds only
' what NumberMe's forms use: a container that paints its rectangles and ovals, scales them with
' the form and hands mouse presses to the shape under the pointer.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    Public MustInherit Class Shape
        Friend Container As ShapeContainer
        Private _location As Point
        Private _size As Size
        Private _backColor As Color = SystemColors.Control
        Private _enabled As Boolean = True

        Public Property Name As String
        Public Property Cursor As Cursor = Cursors.Default
        Public Property BackStyle As BackStyle = BackStyle.Transparent
        Public Property BorderColor As Color = Color.Black
        ' Held only: the fill shows with a FillStyle, which nothing here sets.
        Public Property FillColor As Color = Color.Black
        Public Property SelectionColor As Color = SystemColors.Highlight

        Public Event Click As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                Change(Sub() _location = value)
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                Change(Sub() _size = value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _size.Width
            End Get
            Set(value As Integer)
                Change(Sub() _size.Width = value)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                Change(Sub() _backColor = value)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                Change(Sub() _enabled = value)
            End Set
        End Property

        ''' <summary>The outline in the container's coordinates, for painting and hit tests.</summary>
        Private Function Outline() As GraphicsPath
            Dim path As New GraphicsPath()
            If TypeOf Me Is OvalShape Then
                path.AddEllipse(New Rectangle(_location, _size))
            Else
                path.AddRectangle(New Rectangle(_location, _size))
            End If
            Return path
        End Function

        Private Sub Change(apply As Action)
            Dim before As New Rectangle(_location, _size)
            apply()
            If Container IsNot Nothing Then
                Dim after As Rectangle = Rectangle.Union(before, New Rectangle(_location, _size))
                after.Inflate(1, 1)
                Container.Invalidate(after)
            End If
        End Sub

        Friend Sub Paint(g As Graphics)
            Using path As GraphicsPath = Outline()
                If BackStyle = BackStyle.Opaque Then
                    Using brush As New SolidBrush(BackColor)
                        g.FillPath(brush, path)
                    End Using
                End If
                Using pen As New Pen(BorderColor)
                    g.DrawPath(pen, path)
                End Using
            End Using
        End Sub

        Friend Function Contains(p As Point) As Boolean
            Using path As GraphicsPath = Outline()
                Return path.IsVisible(p)
            End Using
        End Function

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub

        Friend Sub RaiseMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape
    End Class

    Public Class OvalShape
        Inherits Shape
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)
        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        ''' <summary>
        ''' Only insertion is overridden, so removing a shape here neither repaints the container
        ''' nor clears the shape's Container, unlike PowerPacks, where removing a shape from Shapes
        ''' also detaches it from its ShapeContainer.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            item.Container = _owner
            MyBase.InsertItem(index, item)
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' Paints its shapes and hands mouse presses to them. As in a Controls collection, the first
    ''' shape stands in front.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i As Integer = Shapes.Count - 1 To 0 Step -1
                Shapes(i).Paint(e.Graphics)
            Next
        End Sub

        ' Under Mono the location and the size come in separate calls; each scales its own part.
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each s As Shape In Shapes
                If (specified And BoundsSpecified.Location) <> 0 Then
                    s.Location = New Point(CInt(s.Location.X * factor.Width), CInt(s.Location.Y * factor.Height))
                End If
                If (specified And BoundsSpecified.Size) <> 0 Then
                    s.Size = New Size(CInt(s.Size.Width * factor.Width), CInt(s.Size.Height * factor.Height))
                End If
            Next
        End Sub

        Private Function ShapeAt(p As Point) As Shape
            For Each s As Shape In Shapes
                If s.Enabled AndAlso s.Contains(p) Then Return s
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim s As Shape = ShapeAt(e.Location)
            Cursor = If(s Is Nothing, Nothing, s.Cursor)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            ShapeAt(e.Location)?.RaiseMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            ShapeAt(e.Location)?.RaiseMouseUp(e)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            ShapeAt(e.Location)?.RaiseClick(e)
        End Sub
    End Class

End Namespace
