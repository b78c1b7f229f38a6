''' <summary>Shows the program's forms on the display and lets their timers run, as the program does.</summary>
Module Forms
    ''' <summary>Lets the forms' timers tick until done() holds or the seconds run out.</summary>
    Sub Pump(seconds As Double, Optional done As Func(Of Boolean) = Nothing)
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do While Date.Now < deadline AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Function ShownClock() As Form1
        Dim clock As New Form1
        clock.Show()
        Pump(5, Function() clock.Label1.Text <> "Label1")
        Return clock
    End Function

    ''' <summary>Hides a clock and stops its timers; closing it would end the process (Form1_FormClosing).</summary>
    Sub PutAway(clock As Form1)
        clock.Timer1.Stop()
        clock.Timer2.Stop()
        clock.Hide()
    End Sub

    Function Ads() As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "pirsomot.txt"))
    End Function
End Module
