Imports System.Globalization

Public Class ClockTests
    <Fact>
    Sub ShowsTheRunningTimeOfDay()
        Dim clock = ShownClock()
        Dim first = clock.Label1.Text
        Dim shown = Date.ParseExact(first, "HH:mm:ss", CultureInfo.InvariantCulture)
        ' The shown time may lag the system clock by up to three seconds, which allows for the
        ' timer tick and for the time spent starting the form.
        Assert.True(Math.Abs((Date.Now.TimeOfDay - shown.TimeOfDay).TotalSeconds) < 3)
        ' This waits up to three seconds for the label to change, which shows that a timer keeps
        ' rewriting it rather than the time being set once at load.
        Pump(3, Function() clock.Label1.Text <> first)
        Assert.NotEqual(first, clock.Label1.Text)
        Assert.True(clock.Label1.Visible)
        PutAway(clock)
    End Sub

    <Fact>
    Sub ShowsHoursMinutesAndSecondsUnderATwelveHourCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The default en-US time pattern uses AM/PM and an unpadded hour, so the regex checks that
        ' the label keeps a fixed two-digit, 24-hour layout whatever the culture.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            Dim clock = ShownClock()
            Assert.Matches("^\d\d:\d\d:\d\d$", clock.Label1.Text)
            PutAway(clock)
        Finally
            ' The thread culture is restored so that later tests on this thread format as before.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Sub RefusesAnHourOrMinuteOutOfRangeOrIncomplete()
        Dim clock = ShownClock()
        ' The cases are an hour above 23, a minute above 59, and a minute with only one digit.
        For Each typed In {"25:10", "07:75", "07:3"}
            Dim caption As String = Nothing
            ' The click opens a modal dialog that blocks PerformClick. This timer ticks inside the
            ' dialog's message loop, records the dialog's caption and closes it, so the click
            ' returns.
            Dim closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                        If box Is Nothing Then Return
                                        closer.Stop()
                                        caption = box.Text
                                        box.Close()
                                    End Sub
            closer.Start()
            clock.txtIn.Text = typed
            clock.Button1.PerformClick()
            ' If no dialog appeared, caption stays Nothing and the assertion below fails.
            closer.Stop()

            Assert.Equal("שגיאת שעה", caption)
            ' Timer2 staying off means a refused time arms no alarm.
            Assert.False(clock.Timer2.Enabled)
        Next
        PutAway(clock)
    End Sub

    <Fact>
    Sub RingsAnAlarmArmedForTheCurrentMinute()
        Dim clock = ShownClock()
        ' Waiting until the seconds are below 58 keeps the typed HH:mm from passing before the
        ' click. For example, typing 07:30 at 07:30:59 could land at 07:31.
        Pump(20, Function() Mid(clock.Label1.Text, 7, 2) < "58")
        clock.txtIn.Text = Mid(clock.Label1.Text, 1, 5)
        clock.Button1.PerformClick()
        Pump(3, Function() clock.Button2.Visible)

        Assert.True(clock.Button2.Visible)
        Assert.False(clock.Button1.Visible)
        PutAway(clock)
    End Sub

    <Fact>
    Sub LoadsTheAdsFileAndShowsOneOfItsAds()
        Dim clock = ShownClock()
        Dim lines = Ads()
        Assert.Equal({"None"}.Concat(lines), clock.lstAdsInSoftware.Items.Cast(Of String)())

        clock.HatzegAds()
        Dim title = Array.IndexOf(lines, clock.lblAdTitle.Text)
        ' The file holds ads as groups of three lines, with the title first and the image location
        ' two lines later. A title at index 3 therefore pairs with the image at index 5.
        Assert.True(title >= 0 AndAlso title Mod 3 = 0)
        Assert.Equal(lines(title + 2), clock.picAd.ImageLocation)
        Assert.NotNull(clock.picAd.Image)
        PutAway(clock)
    End Sub

    <Fact>
    Sub DrawsEveryAdOfAWellFormedFileAndNeverTheSample()
        Dim clock = ShownClock()
        PutAway(clock)
        Dim shown As New HashSet(Of String)
        ' The set of drawn titles must equal exactly the titles at indices 0, 3 and 6, so every ad
        ' appears and the sample title never does.
        For draw = 1 To 150
            clock.HatzegAds()
            shown.Add(clock.lblAdTitle.Text)
        Next
        Dim lines = Ads()
        Assert.Equal({lines(0), lines(3), lines(6)}.OrderBy(Function(t) t), shown.OrderBy(Function(t) t))
    End Sub

    <Fact>
    Sub ShowsTheSampleAdWhenTheFileHoldsNoAd()
        Dim clock = ShownClock()
        PutAway(clock)
        ' A list holding only "None" has no ads, so HatzegAds must fall back to the sample title.
        clock.lstAdsInSoftware.Items.Clear()
        clock.lstAdsInSoftware.Items.Add("None")
        clock.HatzegAds()
        Assert.Equal("אתר לדוגמה - אתר שיש בו הכל", clock.lblAdTitle.Text)
    End Sub

    <Fact>
    Sub KeepsTheClockAndRingsWhenTheAdServerDoesNotAnswer()
        Dim address = Environ("ALARMCLOCK_ADS_FILE")
        ' Nothing is expected to answer on loopback port 9, so loading the ads fails.
        Environment.SetEnvironmentVariable("ALARMCLOCK_ADS_FILE", "http://127.0.0.1:9/pirsomot.txt")
        Try
            Dim clock = ShownClock()
            Assert.Equal({"None"}, clock.lstAdsInSoftware.Items.Cast(Of String)())
            Assert.True(clock.Label1.Visible)
            ' Seconds below 50 leave room for the ten-second wait below.
            Pump(20, Function() Mid(clock.Label1.Text, 7, 2) < "50")
            clock.txtIn.Text = Mid(clock.Label1.Text, 1, 5)
            clock.Button1.PerformClick()
            Pump(10, Function() clock.Button2.Visible)
            Assert.True(clock.Button2.Visible)
            PutAway(clock)
        Finally
            Environment.SetEnvironmentVariable("ALARMCLOCK_ADS_FILE", address)
        End Try
    End Sub
End Class
