''' <summary>
''' Shows the splash form and waits up to forty seconds for it to hide itself. It then checks the
''' product name, version and closing text, and that the clock form is now shown.
''' </summary>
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
        Assert.True(Alarm_Clock.My.MyProject.Forms.Form1.Visible)
        PutAway(Alarm_Clock.My.MyProject.Forms.Form1)
    End Sub
End Class
