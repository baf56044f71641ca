' Stand-in for Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, LineShape), which can't be
' had here: only the members that fSubInfo and its designer use. The container fills its form behind
' the other controls and draws its lines.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Friend Container As ShapeContainer

        Protected Sub Changed()
            If Container IsNot Nothing Then Container.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Private mX1, mY1, mX2, mY2 As Integer

        Public Property X1 As Integer
            Get
                Return mX1
            End Get
            Set(ByVal value As Integer)
                mX1 = value
                Changed()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return mY1
            End Get
            Set(ByVal value As Integer)
                mY1 = value
                Changed()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return mX2
            End Get
            Set(ByVal value As Integer)
                mX2 = value
                Changed()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return mY2
            End Get
            Set(ByVal value As Integer)
                mY2 = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            ' Every line is drawn with the one-pixel system window-text pen, while the real
            ' LineShape draws with its BorderColor, BorderWidth and BorderStyle, which this stub
            ' does not offer.
            g.DrawLine(SystemPens.WindowText, mX1, mY1, mX2, mY2)
        End Sub
    End Class

    Public Class ShapeCollection
        Private ReadOnly Owner As ShapeContainer
        Friend ReadOnly Items As New List(Of Shape)

        Friend Sub New(ByVal container As ShapeContainer)
            Owner = container
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                s.Container = Owner
                Items.Add(s)
            Next
            Owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            Dock = DockStyle.Fill
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes.Items
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
