' Types out a block of about-screen text letter by letter on a timer while a typing sound plays,
' then fades the form away and hands over to Form1. Timer1 drives the animation through the Frame
' counter. It fills the labels AboutMe, Pname, V, Cname and Copy in that order, finishing each one
' before the next starts, then stops the sound and disables itself at the last frame. Timer2
' counts its own ticks in Seconds, independently of Timer1, and on its 25th tick runs the fade,
' hides this form and shows Form1. Load only starts the sound.
Imports System.Runtime.InteropServices

Public Class Form2
    ''' <summary>
    ''' Index of the next animation step. It starts at 0 and rises by one per Timer1 tick, so Frame
    ''' 0 shows nothing and the first letter appears on the second tick.
    ''' </summary>
    Dim Frame As Integer
    Dim Big As Long
    ''' <summary>
    ''' Blend flag for AnimateWindow, giving a fade rather than a slide.
    ''' </summary>
    Private Const AW_BLEND As Integer = &H80000

    ''' <summary>
    ''' Native call that animates the window given by its handle over dwTime milliseconds, with the
    ''' effect chosen by dwFlags.
    ''' </summary>
    Private Declare Function AnimateWindow Lib "user32" (ByVal hwnd As Integer, ByVal dwTime As Integer, ByVal dwFlags As Integer) As Boolean


    ''' <summary>
    ''' Hide flag for AnimateWindow, OR-ed with AW_BLEND so the window fades out instead of in.
    ''' </summary>
    Dim winHide As Integer = &H10000
    ''' <summary>
    ''' Count of Timer2 ticks; only the value 25 triggers anything.
    ''' </summary>
    Dim Seconds As Integer


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each case sets one label to a longer prefix of its text, with a trailing underscore as a
        ' cursor. The last case for a label drops the underscore, and the next label starts on the
        ' following frame.
        Select Case Frame
            Case 1
                AboutMe.Text = "מ_"
            Case 2
                AboutMe.Text = "מי_"
            Case 3
                AboutMe.Text = "מי _"
            Case 4
                AboutMe.Text = "מי א_"
            Case 5
                AboutMe.Text = "מי אנ_"
            Case 6
                AboutMe.Text = "מי אנח_"
            Case 7
                AboutMe.Text = "מי אנחנ_"
            Case 8
                AboutMe.Text = "מי אנחנו"
            Case 9
                Pname.Text = "ש_"
            Case 10
                Pname.Text = "שם_"
            Case 11
                Pname.Text = " שם_"
            Case 12
                Pname.Text = "שם מ_"
            Case 13
                Pname.Text = "שם מו_"
            Case 14
                Pname.Text = "שם מוצ_"
            Case 15
                Pname.Text = "שם מוצר_"
            Case 16
                Pname.Text = "שם מוצר _"
            Case 17
                Pname.Text = "שם מוצר :_"
            Case 18
                Pname.Text = "שם מוצר : _"
            Case 19
                Pname.Text = "שם מוצר : ש_"
            Case 20
                Pname.Text = "שם מוצר : שע_"
            Case 21
                Pname.Text = "שם מוצר : שעו_"
            Case 22
                Pname.Text = "שם מוצר : שעון_"
            Case 23
                Pname.Text = "שם מוצר : שעון _"
            ' Same text as the previous frame, so the cursor holds still for one tick.
            Case 24
                Pname.Text = "שם מוצר : שעון _"
            Case 25
                Pname.Text = "שם מוצר : שעון מ_"
            Case 26
                Pname.Text = "שם מוצר : שעון מעו_"
            Case 27
                Pname.Text = "שם מוצר : שעון מעור_"
            Case 28
                Pname.Text = "שם מוצר : שעון מעורר"
            Case 29
                V.Text = "גרס_"
            Case 30
                V.Text = "גרסה_"
            Case 31
                V.Text = "גרסה _"
            Case 32
                V.Text = "גרסה :_"
            Case 33
                V.Text = "גרסה : _"
            Case 34
                V.Text = "גרסה : 24_"
            Case 35
                V.Text = "גרסה : 24._"
            Case 36
                V.Text = "גרסה : 24.0_"
            Case 37
                V.Text = "גרסה : 24.05"
            Case 38
                Cname.Text = "ע_"
            Case 39
                Cname.Text = "עו_"
            Case 40
                Cname.Text = "עור_"
            Case 41
                Cname.Text = "עורך_"
            Case 42
                Cname.Text = "עורך:_"
            Case 43
                Cname.Text = "עורך: _"
            Case 44
                Cname.Text = "עורך: ש_"
            Case 45
                Cname.Text = "עורך: שח_"
            Case 46
                Cname.Text = "עורך: שחר_"
            Case 47
                Cname.Text = "עורך: שחרי_"
            Case 48
                Cname.Text = "עורך: שחרית_"
            Case 49
                Cname.Text = "עורך: שחרית _"
            Case 50
                Cname.Text = "עורך: שחרית ד_"
            Case 51
                Cname.Text = "עורך: שחרית דו_"
            Case 52
                Cname.Text = "עורך: שחרית דוג_"
            Case 53
                Cname.Text = "עורך: שחרית דוגמ_"
            Case 54
                Cname.Text = "עורך: שחרית דוגמה_"
            Case 55
                Cname.Text = "עורך: שחרית דוגמה _"
            Case 56
                Cname.Text = "עורך: שחרית דוגמה מ_"
            Case 57
                Cname.Text = "עורך: שחרית דוגמה מע_"
            Case 58
                Cname.Text = "עורך: שחרית דוגמה מער_"
            Case 59
                Cname.Text = "עורך: שחרית דוגמה מערכ_"
            Case 60
                Cname.Text = "עורך: שחרית דוגמה מערכו_"
            Case 61
                Cname.Text = "עורך: שחרית דוגמה מערכות"
            Case 62
                Copy.Text = "כ_"
            Case 63
                Copy.Text = "כל_"
            Case 64
                Copy.Text = "כל _"
            Case 65
                Copy.Text = "כל ה_"
            Case 66
                Copy.Text = "כל הז_"
            Case 67
                Copy.Text = "כל הזכ_"
            Case 68
                Copy.Text = "כל הזכו_"
            Case 69
                Copy.Text = "כל הזכוי_"
            Case 70
                Copy.Text = "כל הזכויו_"
            Case 71
                Copy.Text = "כל הזכויות_"
            Case 72
                Copy.Text = "כל הזכויות _"
            Case 73
                Copy.Text = "כל הזכויות ש_"
            Case 74
                Copy.Text = "כל הזכויות שמ_"
            Case 75
                Copy.Text = "כל הזכויות שמו_"
            Case 76
                Copy.Text = "כל הזכויות שמורו_"
            Case 77
                Copy.Text = "כל הזכויות שמורות"


            ' No case matches Frame 78, so that tick leaves the screen unchanged before this final
            ' step.
            Case 79

                Copy.Text = "כל הזכויות שמורות 2024         אנא המתן ..."
                ' Ends the background sound started in Form2_Load, so the typing noise stops with
                ' the text.
                My.Computer.Audio.Stop()
                ' Stops further ticks; Frame still increments once more below but is never read
                ' again.
                Timer1.Enabled = False
        End Select
        ' Runs after every case, including frames with no matching case.
        Frame += 1


    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Plays from the application folder in the background, so Load returns at once and the
        ' timers run while the sound plays.
        My.Computer.Audio.Play(Application.StartupPath & "\Type.wav")
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Seconds += 1
        ' The equality test fires exactly once, because Timer2 is disabled in the same branch and
        ' Seconds never passes 25.
        If Seconds = 25 Then
            ' Fades the window out over 3500 ms before it is hidden.
            AnimateWindow(Me.Handle.ToInt32(), 3500, winHide Or AW_BLEND)
            Me.Hide()
            ' Form1 is reached through its default instance; this form is hidden, not closed.
            Form1.Show()
            Timer2.Enabled = False
        End If
    End Sub

End Class
