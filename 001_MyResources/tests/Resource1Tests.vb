Imports System.Drawing
Imports My.Resources
Imports Xunit

Public Class Resource1Tests

    <Fact>
    Public Sub PicturesAreBitmapsAndSoundsAreStreams()
        ' Assert.IsType requires exactly Bitmap, so a resource typed as another Image subclass
        ' fails.
        For Each picture In {Resource1.mroz, Resource1.myska, Resource1.oslik, Resource1.skunk, Resource1.tucnak, Resource1.veverka}
            Assert.IsType(Of Bitmap)(picture)
        Next
        For Each sound In {Resource1.Right, Resource1.Wrong}
            ' Sounds pass on any nonzero Length.
            Assert.True(sound.Length > 0)
        Next
    End Sub
End Class
