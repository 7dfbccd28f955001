' 代替: Microsoft.VisualBasic.PowerPacks (Visual Basic PowerPacks の図形: ShapeContainer, Shape, RectangleShape,
' LineShape, BackStyle) の代わり。デザイナーが設定するメンバーだけを持ち、ShapeContainer は
' デザイナーが置いた位置に四角形と線を描く。

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    '図形の共通部分
    Public MustInherit Class Shape
        Implements IDisposable

        Private _borderColor As Color = SystemColors.WindowText
        Private _borderWidth As Integer = 1
        Private _visible As Boolean = True

        Public Property Name As String
        Public Property Cursor As Cursor
        Public Property Parent As ShapeContainer

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                再描画()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = value
                再描画()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                再描画()
            End Set
        End Property

        Protected Sub 再描画()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub 描く(g As Graphics)

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Private _location As Point
        Private _size As Size = New Size(75, 23)
        Private _backColor As Color = SystemColors.Control
        Private _backStyle As BackStyle = BackStyle.Transparent

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                _location = value
                再描画()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value
                再描画()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                再描画()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return _backStyle
            End Get
            Set(value As BackStyle)
                _backStyle = value
                再描画()
            End Set
        End Property

        Friend Overrides Sub 描く(g As Graphics)
            Dim r As New Rectangle(Location, Size)
            If BackStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawRectangle(p, r)
            End Using
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(value As Integer)
                _x1 = value
                再描画()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(value As Integer)
                _y1 = value
                再描画()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(value As Integer)
                _x2 = value
                再描画()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(value As Integer)
                _y2 = value
                再描画()
            End Set
        End Property

        Friend Overrides Sub 描く(g As Graphics)
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.Invalidate()
        End Sub
    End Class

    '図形を載せて描くコントロール (先頭の図形がいちばん手前)
    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            '親 (パネルやフォーム) の背景と Paint が図形の下に見えるよう、背景は透明
            BackColor = Color.Transparent
        End Sub

        '図形は下敷き: ほかのコントロールを隠さないよう、いちばん奥に置く
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            SendToBack()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i = Shapes.Count - 1 To 0 Step -1
                If Shapes(i).Visible Then Shapes(i).描く(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
