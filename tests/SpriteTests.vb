Imports MT264Sprites

Public Class SpriteTests

    <Fact>
    Public Sub SteeringSetsTheStepAndMoveCarriesTheBox()
        Dim sprite As New HVSprite(New Point(10, 20), 50, 40)
        sprite.goUp(5)
        sprite.move()
        Assert.Equal(New Point(10, 15), sprite.Position)
        sprite.goLeft(-2)
        sprite.move()
        sprite.goDown(3)
        sprite.move()
        Assert.Equal(New Rectangle(12, 18, 50, 40), sprite.BoundingBox)
        sprite.setMovement(3, -2)
        sprite.goRight(4)
        sprite.move()
        Assert.Equal(New Point(16, 18), sprite.Position)
        sprite.Position = New Point(100, 100)
        Assert.Equal(New Rectangle(100, 100, 50, 40), sprite.BoundingBox)
    End Sub

    <Fact>
    Public Sub ReflectReversesTheStepAndIsHitExcludesRightAndBottomEdges()
        Dim target As New TargetSprite(New Point(0, 0), 50, 50, 3, 0)
        target.reflectX()
        target.reflectY()
        target.move()
        Assert.Equal(New Point(-3, 0), target.Position)
        target.Position = New Point(0, 0)
        Assert.True(target.isHit(New Point(0, 0)))
        Assert.True(target.isHit(New Point(49, 49)))
        Assert.False(target.isHit(New Point(50, 0)))
        Assert.False(target.isHit(New Point(0, 50)))
    End Sub

    <Fact>
    Public Sub DrawPaintsAFilledOutlinedEllipseWhereTheSpriteIs()
        For Each sprite As BaseSprite In {New HVSprite(New Point(20, 30), 40, 20), New TargetSprite(New Point(20, 30), 40, 20)}
            Using picture As New Bitmap(100, 100), g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.White)
                sprite.draw(g)
                Assert.Equal(Color.DarkBlue.ToArgb(), picture.GetPixel(40, 40).ToArgb())
                Assert.Equal(Color.Black.ToArgb(), picture.GetPixel(20, 40).ToArgb())
                Assert.Equal(Color.White.ToArgb(), picture.GetPixel(21, 31).ToArgb())
                Assert.Equal(Color.White.ToArgb(), picture.GetPixel(70, 40).ToArgb())
            End Using
        Next
    End Sub

End Class
