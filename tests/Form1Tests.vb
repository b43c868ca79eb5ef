''' <summary>
''' xUnit tests that show Form1 and check its width and Button1's caption, first at start and then
''' after one and two clicks, so the button must switch between the 288 and 789 widths.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartShowsTheChatRoomAloneWithTheFeedButton()
        Using form As New Global.LorlaTo.Form1()
            ' Show runs the form's load before the checks.
            form.Show()
            Assert.Equal(288, form.Width)
            Assert.Equal("Entradas del dia en Privitix RSS", form.Controls("Button1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ButtonOpensTheFeedAndCerrarClosesIt()
        Using form As New Global.LorlaTo.Form1()
            form.Show()
            Dim button = CType(form.Controls("Button1"), Button)
            button.PerformClick()
            Assert.Equal(789, form.Width)
            Assert.Equal("Cerrar", button.Text)
            ' A second click must restore the starting state.
            button.PerformClick()
            Assert.Equal(288, form.Width)
            Assert.Equal("Entradas del dia en Privitix RSS", button.Text)
        End Using
    End Sub
End Class
