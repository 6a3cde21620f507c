''' <summary>
''' Draws a dark blue ellipse outlined in black and steers along one axis at a time. Each go method
''' sets the speed for one direction and zeroes the other component, so the next move travels
''' straight.
''' </summary>
Public Class HVSprite
    Inherits BaseSprite

    Public Overrides Sub draw(ByVal g As System.Drawing.Graphics)
        g.FillEllipse(Brushes.DarkBlue, Position.X, Position.Y, Width, Height)
        g.DrawEllipse(Pens.Black, Position.X, Position.Y, Width, Height)
    End Sub

    Public Sub goUp(ByVal y As Integer)
        ' Screen y grows downward, so goUp(5) sets movement (0,-5).
        setMovement(0, -1 * y)
    End Sub

    Public Sub goDown(ByVal y As Integer)
        setMovement(0, y)
    End Sub

    Public Sub goLeft(ByVal x As Integer)
        setMovement(-1 * x, 0)
    End Sub

    Public Sub goRight(ByVal x As Integer)
        setMovement(x, 0)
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
