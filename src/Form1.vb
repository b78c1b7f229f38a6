Imports System.IO

Partial Public Class Form1

    Dim strConn As String
    Dim dsS As New DataSet
    Dim sqlS As String
    Dim SachShemot As Integer
    Dim EmailSql As String
    Dim MechubarInternet As Byte


    Dim AdsMone As Integer
    Dim AdsFileImported As String
    Dim AdTitle As String
    Dim AdUrl As String
    Dim AdPic As String
    Dim Ran As New Random()
    Dim Peilut As String = ""

#Region "שעון"
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label1.Text = TimeOfDay.ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        ' The time text has the form HH:mm:ss in every culture, so characters 7 and 8 are the
        ' seconds. With these values, ads change on quarter-minute marks.
        If Mid(Label1.Text, 7, 2) = "00" Or Mid(Label1.Text, 7, 2) = "15" Or Mid(Label1.Text, 7, 2) = "30" Or Mid(Label1.Text, 7, 2) = "45" Then
            HatzegAds()
        End If

    End Sub
#End Region
    Sub HatzegAds()
        ChoosePirsometRandomalit()

        lblAdClickHere.Visible = True
        Try
            ' The ad is read at offsets +1, +2 and +3 from AdsMone. If the file holds no ad, or
            ' its line count is not a multiple of 3, an index can run past the end and the fixed
            ' sample ad below is shown.
            AdTitle = lstAdsInSoftware.Items(AdsMone + 1).ToString
            AdUrl = lstAdsInSoftware.Items(AdsMone + 2).ToString
            AdPic = lstAdsInSoftware.Items(AdsMone + 3).ToString
        Catch ex As Exception
            AdTitle = "אתר לדוגמה - אתר שיש בו הכל"
            AdUrl = "https://calranix.example/"
            AdPic = "https://i.imgur.com/oyIjwFo.png"
        End Try
        lblAdTitle.Text = AdTitle
        Try
            picAd.Visible = True
            Me.picAd.Load(AdPic)
        Catch ex As Exception
            picAd.Visible = False
        End Try

        lblAdClickHere.Text = "לחץ כאן לפרטים נוספים"
    End Sub

    Private Sub ChoosePirsometRandomalit()
        Randomize()
        'לוקח מספר רנדומלי מבין כל הפרסומות שיש
        AdsMone = Ran.Next(0, lstAdsInSoftware.Items.Count - 1)
        'מחלק את המספר שקיבל ל-3 כי 3 שדות יש בכל פרסומת
        AdsMone = Int(AdsMone / 3)
        'במידה והמספר הרנדומלי שקיבל הוא לא מתחלק ב-3 הכפלתי אותו ב-3 כדי להגיע לאיפה שהפרסומת מתחילה
        AdsMone = AdsMone * 3
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' This compares against HH:mm, so the sound is started again on each one-second tick for
        ' the whole matching minute.
        If txtIn.Text = Mid(Label1.Text, 1, 5) Then
            My.Computer.Audio.Play(Application.StartupPath & "\Alarm.wav")
            Button1.Visible = False
            Button2.Visible = True
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The two-digit hour and the minutes after the colon are compared as strings. This works
        ' only because the "00:00" mask, once completed, fixes their width.
        If Mid(txtIn.Text, 1, 2) < "00" Or Mid(txtIn.Text, 1, 2) > "23" Or Mid(txtIn.Text, 4) < "00" Or Mid(txtIn.Text, 4) > "59" Or Not txtIn.MaskCompleted Then
            MsgBox("השעה לא הוקלדה כראוי, נא בדוק שוב", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxRight, "שגיאת שעה")
            txtIn.Focus()

        Else
            If txtIn.Text = "" Then
                ErrorSet.SetError(txtIn, "נא הקלד שעה")
            Else
                ErrorSet.SetError(txtIn, "")
                Timer2.Enabled = True
                Peilut &= "הפעיל שעון מעורר" & vbCrLf
            End If

        End If
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim msg As String = ""
        msg &= "תודה שהשתמשתם בתוכנה שעון מעורר" & vbCrLf
        msg &= "אנא ספרו גם לאחרים" & vbCrLf
        msg &= vbCrLf
        msg &= "אתר לדוגמה" & vbCrLf
        msg &= "https://calranix.example/alarmclock/" & vbCrLf
        msg &= "info@calranix.example" & vbCrLf

        MsgBox(msg, MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "יציאה")
        End
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load


        ' This must be set before Pirsomot runs, because the ad file is fetched over HTTPS during
        ' that call.
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        lblCurrentVersion.Text = Application.ProductVersion

        Call Pirsomot()

        Button1.Visible = True
        Button2.Visible = False

        Peilut &= vbCrLf
        Peilut &= "התחלה: " & Now & vbCrLf
    End Sub

    Private Sub Pirsomot()
        With Me.lstAdsInSoftware
            ' The list only holds the ad lines, so it is shrunk to 1x1 to keep it out of sight.
            .Width = 1
            .Height = 1
            .Location = New Point(20, 20)
        End With

        lstAdsInSoftware.Items.Clear()
        AdsMone = -2

        lblAdTitle.Text = ""
        lblAdClickHere.Text = ""
        AdsFileImported = "https://www.calranix.example/vaadbait/webfiles/pirsomot.txt"
        If Environ("ALARMCLOCK_ADS_FILE") <> "" Then AdsFileImported = Environ("ALARMCLOCK_ADS_FILE")

        If lstAdsInSoftware.Items.Count = 0 Then
            Call LoadAdsInSoftware()
        End If
    End Sub

    Private Sub LoadAdsInSoftware()
        Dim item As String = "None"
        ' This placeholder keeps index 0 filled so the first ad's title sits at index 1. That
        ' matches the +1 offset used in HatzegAds.
        lstAdsInSoftware.Items.Add(item)
        Try
            Dim requestFile As System.Net.HttpWebRequest = System.Net.WebRequest.Create(AdsFileImported)
            Dim responseFile As System.Net.HttpWebResponse = requestFile.GetResponse
            Using inputStream = New StreamReader(responseFile.GetResponseStream)
                While inputStream.Peek > -1
                    item = inputStream.ReadLine()
                    lstAdsInSoftware.Items.Add(item)
                End While
            End Using

        Catch ex As Exception
            ' If the download fails, the list holds only the placeholder: the clock keeps running
            ' for the alarm, and HatzegAds shows its sample ad.


        End Try
    End Sub
    Private Sub NavigateWebURL(ByVal URL As String, Optional ByVal browser As String = "default") 'prevents multiple lines of the same code by checking broswer param
        ' Only http and https links are opened. Nothing and any other scheme are ignored.
        If URL Is Nothing OrElse Not (URL.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse URL.StartsWith("https://", StringComparison.OrdinalIgnoreCase)) Then
            Exit Sub
        End If
        If Not browser = "default" Then
            Try
                Process.Start(browser, URL)

            Catch ex As Exception
                Process.Start(URL)

            End Try
        Else
            Process.Start(URL)

        End If

    End Sub

#Region "סריאליזציה"

    Function GetHDSerialNo(ByVal strDrive As String) As String
        If strDrive = "" OrElse strDrive Is Nothing Then
            strDrive = "C"
        End If
        ' The drive letter is given without a colon. Example: "D" becomes DeviceID="D:".
        Dim disk As New Management.ManagementObject("Win32_LogicalDisk.DeviceID=""" & strDrive & ":""")
        disk.Get()

        Return disk("VolumeSerialNumber").ToString()
    End Function

#End Region


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub txtIn_GotFocus(sender As Object, e As EventArgs) Handles txtIn.GotFocus
        txtIn.SelectionStart = 0
        txtIn.SelectionLength = Len(txtIn.Text)
    End Sub

    Private Sub lblAdClickHere_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblAdClickHere.LinkClicked
        NavigateWebURL(AdUrl)
        Peilut &= "לחץ על פרסומת " & AdUrl & " - " & lblAdTitle.Text & vbCrLf
    End Sub

    Private Sub picAd_Click(sender As Object, e As EventArgs) Handles picAd.Click
        NavigateWebURL(AdUrl)
        Peilut &= "לחץ על תמונה " & AdUrl & " - " & lblAdTitle.Text & vbCrLf
    End Sub

    Private Sub picCalranix_Click(sender As Object, e As EventArgs) Handles picCalranix.Click
        Process.Start("https://calranix.example")
    End Sub
    Private Sub picCalranix_MouseLeave(sender As Object, e As EventArgs) Handles picCalranix.MouseLeave
        Cursor = Cursors.Default
    End Sub

    Private Sub picCalranix_MouseMove(sender As Object, e As MouseEventArgs) Handles picCalranix.MouseMove
        Cursor = Cursors.Hand
    End Sub

End Class
