''' <summary>
''' Keeps a sprite's position, size and per-step velocity, with a bounding rectangle that follows
''' the position so hit tests match where the sprite is drawn. All constructors go through setup.
''' The parameterless one gives a 50 by 50 sprite at the origin that does not move. Subclasses
''' supply draw. Callers call move once per step.
''' </summary>
Public MustInherit Class BaseSprite

    Private fPosition As Point
    Private fWidth As Integer
    Private fHeight As Integer
    Private fRectangle As Rectangle
    Private fXMove As Integer
    Private fYMove As Integer

    Public Property Position() As Point
        Get
            Return fPosition
        End Get
        Set(ByVal value As Point)
            fPosition = value
            ' The rectangle keeps its own copy of the location, so it is updated here too;
            ' otherwise BoundingBox would report the old place.
            fRectangle.Location = value
        End Set
    End Property


    Public ReadOnly Property Width() As Integer
        Get
            Return fWidth
        End Get
    End Property

    Public ReadOnly Property Height() As Integer
        Get
            Return fHeight
        End Get
    End Property

    Public ReadOnly Property BoundingBox() As Rectangle
        Get
            Return fRectangle
        End Get
    End Property

    Protected Property XMove() As Integer
        Get
            Return fXMove
        End Get
        Set(ByVal value As Integer)
            fXMove = value
        End Set
    End Property

    Protected Property YMove() As Integer
        Get
            Return fYMove
        End Get
        Set(ByVal value As Integer)
            fYMove = value
        End Set
    End Property

    Private Sub setup(ByVal pos As Point, _
    ByVal w As Integer, _
    ByVal h As Integer, _
    ByVal xInc As Integer, _
    ByVal yInc As Integer)

        fPosition = pos
        fWidth = w
        fHeight = h
        fXMove = xInc
        fYMove = yInc

        fRectangle.Location = pos
        fRectangle.Width = w
        fRectangle.Height = h

    End Sub


    Public Sub New()
        setup(New Point(0, 0), 50, 50, 0, 0)
    End Sub


    Public Sub New(ByVal pos As Point, ByVal w As Integer, ByVal h As Integer)
        setup(pos, w, h, 0, 0)
    End Sub


    Public Sub New(ByVal pos As Point, _
    ByVal w As Integer, _
    ByVal h As Integer, _
    ByVal xInc As Integer, _
    ByVal yInc As Integer)
        setup(pos, w, h, xInc, yInc)
    End Sub

    Public MustOverride Sub draw(ByVal g As Graphics)


    ''' <summary>
    ''' Replaces both components rather than adding to them.
    ''' </summary>
    Public Sub setMovement(ByVal xInc As Integer, ByVal yInc As Integer)

        fXMove = xInc
        fYMove = yInc

    End Sub

    Public Sub move()
        ' Adds one step of velocity, e.g. position (10,20) with moves (3,-2) becomes (13,18).
        fPosition.X += fXMove
        fPosition.Y += fYMove
        ' Re-synchronises the bounding box after the shift, as in the Position setter.
        fRectangle.Location = fPosition
    End Sub

End Class
