''' <summary>
''' Checks the Images resource class from two sides: its typed properties must return the Bitmap,
''' Icon or SvgImage they declare, and its ResourceManager must find images only by exact key.
''' Images.Culture is shared static state, so the test that sets it restores Nothing in a Finally
''' block before any other image is read.
''' </summary>
Public Class ImagesTests

    <Fact>
    Public Sub BitmapPropertyGivesBitmapOfTheSizeItsNameSays()
        Dim image As Bitmap = Images.Account48
        Assert.Equal(New Size(48, 48), image.Size)
    End Sub

    <Fact>
    Public Sub IconPropertyGivesIcon()
        Assert.IsType(Of Icon)(Images.Audit)
    End Sub

    <Fact>
    Public Sub SvgPropertyGivesSvgImage()
        Assert.IsType(Of SvgImage)(Images.AccountsSvg)
    End Sub

    <Fact>
    Public Sub ResourceManagerFindsImagesByExactKeyOnly()
        Assert.IsType(Of Bitmap)(Images.ResourceManager.GetObject("UserLIst32"))
        ' This differs from the key above only in case, so the lookup is case-sensitive.
        Assert.Null(Images.ResourceManager.GetObject("UserList32"))
        Assert.Null(Images.ResourceManager.GetObject("NoSuchImage"))
    End Sub

    <Fact>
    Public Sub CultureWithoutResourcesFallsBackToNeutralImages()
        Try
            Images.Culture = New CultureInfo("it-IT")
            Assert.IsType(Of Bitmap)(Images.Eltera128)
        Finally
            Images.Culture = Nothing
        End Try
        Assert.Null(Images.Culture)
        Assert.IsType(Of Bitmap)(Images.Eltera128)
    End Sub

    <Fact>
    Public Sub EveryImagePropertyGivesItsDeclaredType()
        Dim checkedCount As Integer = 0
        For Each prop In GetType(Images).GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            If prop.PropertyType Is GetType(Bitmap) OrElse prop.PropertyType Is GetType(Icon) OrElse prop.PropertyType Is GetType(SvgImage) Then
                ' Passing Nothing reads the Shared property, and the property name labels any
                ' failure.
                Assert.True(prop.PropertyType.IsInstanceOfType(prop.GetValue(Nothing)), prop.Name)
                checkedCount += 1
            End If
        Next
        ' This count must change whenever an image property is added or removed.
        Assert.Equal(811, checkedCount)
    End Sub

End Class
