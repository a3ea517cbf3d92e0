' The tests that show a form stay in this one class, so that xunit runs them on one thread.
Public Class PrireZaTests

    <Fact>
    Public Sub StartRunsTheIntroAndLeavesNoFormOpen()
        ' Main closes the form after Show, so no form should remain in Application.OpenForms.
        Program.Main()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub IntroEndsWithRieBesideTheLogoAndTheYear()
        Using demo As New PrireZaDemoForm
            demo.Show()
            ' Show returns only after the intro has run, so these checks see its end state.
            Assert.Equal(New Drawing.Point(0, 0), demo.rie.Location)
            Assert.Same(demo.rie8.Image, demo.rie.Image)
            Assert.Same(demo.logo7.Image, demo.logo.Image)
            Assert.Equal(Drawing.Color.Azure, demo.logo.BackColor)
            Assert.True(demo.yearLabel.Visible)
            Assert.Equal(0.0, demo.Opacity)
        End Using
    End Sub

    <Fact>
    Public Sub SetYearBeforeShowIsTheYearShown()
        Using demo As New PrireZaDemoForm
            ' The year is set before Show, because Show runs the whole intro.
            demo.SetYear(2026)
            demo.Show()
            Assert.Equal("2026", demo.yearLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub JingleIsAWaveStream()
        ' A WAVE file starts with "RIFF" in bytes 0–3 and "WAVE" in bytes 8–11, so reading 12
        ' bytes is enough.
        Dim header(11) As Byte
        Using jingle = Global.ElneRen.My.Resources.andemo
            jingle.Read(header, 0, 12)
        End Using
        Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(header, 0, 4))
        Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(header, 8, 4))
    End Sub

End Class
