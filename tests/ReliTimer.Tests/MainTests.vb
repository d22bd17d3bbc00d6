Public Class MainTests
    Inherits UiTest

    <Fact>
    Public Sub Main_shows_the_time_and_takes_the_skin_from_the_last_line_of_the_skin_file()
        IO.File.WriteAllText(SkinFile, "Skin1" & vbCrLf & "Skin2")
        Dim main = App.Forms.Main
        main.Show()

        Assert.Equal("Skin2", main.TextBox1.Text)
        Assert.Equal(Date.Now.ToShortTimeString(), main.Label1.Text)
        Tick(main.Timer1)
        Assert.InRange(Date.Parse(main.Label1.Text), Date.Now.AddSeconds(-2), Date.Now)
        Assert.Equal(Date.Parse(main.Label1.Text).ToLongTimeString(), main.Label1.Text)
    End Sub

    <Fact>
    Public Sub An_absent_or_empty_skin_file_gives_a_blank_skin_and_the_long_time()
        For Each skin In {Nothing, ""}
            If skin IsNot Nothing Then IO.File.WriteAllText(SkinFile, skin)
            Dim main = App.Forms.Main
            main.Show()
            Assert.Equal("", main.TextBox1.Text)
            Assert.Equal(Date.Parse(main.Label1.Text).ToLongTimeString(), main.Label1.Text)
            main.Dispose()
        Next
    End Sub

End Class
