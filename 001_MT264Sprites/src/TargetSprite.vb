''' <summary>
''' Draws a clickable target that can bounce. It uses the same outlined ellipse as HVSprite.
''' </summary>
Public Class TargetSprite
    Inherits BaseSprite

    Public Overrides Sub draw(ByVal g As System.Drawing.Graphics)
        g.FillEllipse(Brushes.DarkBlue, Position.X, Position.Y, Width, Height)
        g.DrawEllipse(Pens.Black, Position.X, Position.Y, Width, Height)
    End Sub

    Public Function isHit(ByVal clickPos As Point) As Boolean
        ' Tests against the rectangle, so clicks in the box corners outside the ellipse still
        ' count.
        Return Me.BoundingBox.Contains(clickPos)
    End Function

    Public Sub reflectX()
        ' Negating reverses horizontal travel, e.g. XMove 4 becomes -4, for bouncing off a
        ' vertical edge.
        XMove = XMove * -1
    End Sub

    Public Sub reflectY()
        YMove = YMove * -1
    End Sub


    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal pos As Point, _
    ByVal w As Integer, _
    ByVal h As Integer)

        MyBase.New(pos, w, h)
    End Sub

    Public Sub New(ByVal pos As Point, _
    ByVal w As Integer, _
    ByVal h As Integer, _
    ByVal xInc As Integer, _
    ByVal yInc As Integer)

        MyBase.New(pos, w, h, xInc, yInc)
    End Sub

End Class
