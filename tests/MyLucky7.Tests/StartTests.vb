Public Class StartTests

    <Fact>
    Public Sub StartShowsTheReelsAndCreditsFullScreen()
        Dim form = TestForm.Start()
        Try
            Assert.True(form.Visible)
            Assert.True(form.Panel1.Visible And form.Panel2.Visible And form.Panel3.Visible)
            Assert.Equal("0", form.Label7.Text)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class
