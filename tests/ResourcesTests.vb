''' <summary>
''' Checks through reflection that every static Bitmap property on the resources class returns an
''' image.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryPicturePropertyReturnsAPicture()
        ' Only non-public static properties are matched, so public ones are never counted.
        Dim pictures = GetType(Global.My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(54, pictures.Count)
        For Each picture In pictures
            Assert.True(picture.GetValue(Nothing) IsNot Nothing, picture.Name)
        Next
    End Sub

End Class
