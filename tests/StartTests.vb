Public Class StartTests
    <Fact>
    Public Sub WindowOpensAndLoadCheckShowsNoWithoutServer()
        UseNothing()
        Using form As New Lookup()
            form.Show()
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.Icon)
            Assert.Equal("NO", form.lbinternet.Text)
            Assert.Equal(Color.Red, form.lbinternet.BackColor)
        End Using
    End Sub
End Class
