Public Class SplashTests
    <Fact>
    Sub TypesTheCreditsThenHandsOverToTheClock()
        Dim splash As New Form2
        splash.Show()
        Pump(40, Function() Not splash.Visible)

        Assert.False(splash.Visible)
        Assert.Equal("שם מוצר : שעון מעורר", splash.Pname.Text)
        Assert.Equal("גרסה : 24.05", splash.V.Text)
        Assert.EndsWith("אנא המתן ...", splash.Copy.Text)
        Dim clock = Application.OpenForms.OfType(Of Form1)().Single(Function(f) f.Visible)
        PutAway(clock)
    End Sub
End Class
