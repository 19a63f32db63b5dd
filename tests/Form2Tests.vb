''' <summary>
''' xUnit tests that show Form2, check its title, picture and icon, and check that clicking Button1
''' disposes it.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub StartShowsAboutBoxWithPictureAndIcon()
        Using about As New Form2()
            about.Show()
            Assert.Equal("About 7OEMEditoR", about.Text)
            Assert.NotNull(about.Controls("PictureBox1").BackgroundImage)
            Assert.NotNull(about.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesAboutBox()
        Dim about As New Form2()
        about.Show()
        CType(about.Controls("Button1"), Button).PerformClick()
        ' Close disposes a form opened with Show, so a true IsDisposed shows that the click closed
        ' the form.
        Assert.True(about.IsDisposed)
    End Sub
End Class
