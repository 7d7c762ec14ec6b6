Public Class AppTests

    <Fact>
    Public Sub EveryPortraitIsABitmapFromTheEmbeddedSet()
        Dim portraits = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(49, portraits.Count)
        For Each portrait In portraits
            Assert.IsType(Of Bitmap)(portrait.GetValue(Nothing, Nothing))
        Next
    End Sub
End Class
