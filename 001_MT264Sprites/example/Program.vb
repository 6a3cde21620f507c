Module Program

    ' Steers an HVSprite and bounces a TargetSprite inside a bitmap, tries a click on the
    ' target, draws both and saves the picture to the path given as the first argument.
    Sub Main(ByVal args() As String)
        Dim picture As New Bitmap(200, 150)
        Dim player As New HVSprite(New Point(10, 100), 20, 20)
        Dim target As New TargetSprite(New Point(150, 20), 30, 30, 12, 9)

        player.goRight(8)
        For tick As Integer = 1 To 10
            If tick = 6 Then player.goUp(10)
            player.move()
            target.move()
            If target.BoundingBox.Left < 0 Or target.BoundingBox.Right > picture.Width Then target.reflectX()
            If target.BoundingBox.Top < 0 Or target.BoundingBox.Bottom > picture.Height Then target.reflectY()
        Next

        Dim click As New Point(target.Position.X + 5, target.Position.Y + 5)
        Using g As Graphics = Graphics.FromImage(picture)
            g.Clear(Color.White)
            player.draw(g)
            target.draw(g)
        End Using
        picture.Save(args(0), Imaging.ImageFormat.Png)

        Console.WriteLine("HVSprite at " & player.Position.ToString() & ", box " & player.BoundingBox.ToString())
        Console.WriteLine("TargetSprite at " & target.Position.ToString() & ", box " & target.BoundingBox.ToString())
        Console.WriteLine("Click at " & click.ToString() & " hits the target: " & target.isHit(click))
        Console.WriteLine("Saved " & args(0))
    End Sub

End Module
