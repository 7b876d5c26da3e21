''' <summary>
''' Uses reflection to find every static non-public Bitmap property on the resources class, expects
''' sixteen of them, and checks that each one loads as a 71 by 96 picture.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Sub EveryCardPictureLoads()
        Dim cards = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(16, cards.Count)
        For Each card In cards
            ' These properties are static, so Nothing is passed as the target instance.
            Dim picture As Bitmap = card.GetValue(Nothing)
            Assert.True(picture IsNot Nothing, card.Name)
            Assert.Equal(New Size(71, 96), picture.Size)
        Next
    End Sub
End Class
