''' <summary>
''' Speaks the time aloud like a telephone speaking clock and shows it on the form. Loading the form
''' starts a timer. Each tick reads the clock 14 seconds ahead and turns its hour, minute and
''' ten-second bucket into resource names. Only when the current second is a multiple of ten does it
''' play the clips in order and update the display. The timer is stopped at the start of each tick
''' and restarted at its end, so the blocking playback delays the next tick.
''' </summary>
Public Class SpeakingClock

    Private Sub SpeakingClock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1 = New Timer()

        AddHandler Timer1.Tick, AddressOf Timer1_Tick

        Timer1.Start()

    End Sub

    Public Sub Timer1_Tick(sender As Object, e As EventArgs)

        'Stop Timer
        Timer1.Stop()

        ' Reading 14 seconds ahead means the announced time lands after the clips finish. At
        ' 12:59:50 this gives 13:00:04, so the hour and minute roll over too.
        Dim msgtime As Date = Now.Add(New TimeSpan(0, 0, 0, 14))
        Dim nowHour As Integer
        Dim nowMinute As Integer
        Dim nowSecond As Integer

        nowHour = Hour(msgtime)

        nowMinute = Minute(msgtime)

        nowSecond = Second(msgtime)

        AmPm.Text = "am"
        If nowHour > 11 Then
            AmPm.Text = "pm"
        End If

        If nowHour > 12 Then
            nowHour = nowHour - 12
        End If


        'hour
        Dim nowtimehoursound As String
        nowtimehoursound = ""

        'minutes
        Dim nowtimeminutesound As String
        nowtimeminutesound = ""


        If nowHour = 0 Then nowHour = 12

        If nowHour = 1 Then nowtimehoursound = "It_will_be_1"
        If nowHour = 2 Then nowtimehoursound = "It_will_be_2"
        If nowHour = 3 Then nowtimehoursound = "It_will_be_3"
        If nowHour = 4 Then nowtimehoursound = "It_will_be_4"
        If nowHour = 5 Then nowtimehoursound = "It_will_be_5"
        If nowHour = 6 Then nowtimehoursound = "It_will_be_6"
        If nowHour = 7 Then nowtimehoursound = "It_will_be_7"
        If nowHour = 8 Then nowtimehoursound = "It_will_be_8"
        If nowHour = 9 Then nowtimehoursound = "It_will_be_9"
        If nowHour = 10 Then nowtimehoursound = "It_will_be_10"
        If nowHour = 11 Then nowtimehoursound = "It_will_be_11"
        If nowHour = 12 Then nowtimehoursound = "It_will_be_12"


        ' Format with "0#" pads single digits, so minute 5 becomes "_05".
        If nowMinute = 0 Then
            nowtimeminutesound = "Oclock"
        Else : nowtimeminutesound = "_" & Format(nowMinute, "0#")
        End If

        ' Floors the second to a whole ten, so 47 becomes 40 and one of the six second clips
        ' always matches.
        nowSecond = Int(nowSecond / 10) * 10


        Dim nowtimesecondsound As String
        nowtimesecondsound = ""
        'seconds
        If nowSecond = 0 Then nowtimesecondsound = "Precisely"
        If nowSecond = 10 Then nowtimesecondsound = "and_10_seconds"
        If nowSecond = 20 Then nowtimesecondsound = "and_20_seconds"
        If nowSecond = 30 Then nowtimesecondsound = "and_30_seconds"
        If nowSecond = 40 Then nowtimesecondsound = "and_40_seconds"
        If nowSecond = 50 Then nowtimesecondsound = "and_50_seconds"

        ' Tests the current second, not msgtime. A trigger at second 20 reads 34 ahead and
        ' announces 30, ten seconds on.
        If Int(Second(TimeOfDay) / 10) * 10 = Second(TimeOfDay) Then

            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject("At_the_third_stroke"), AudioPlayMode.WaitToComplete)
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject(nowtimehoursound), AudioPlayMode.WaitToComplete)
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject(nowtimeminutesound), AudioPlayMode.WaitToComplete)
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject(nowtimesecondsound), AudioPlayMode.WaitToComplete)
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject("Two_pips"), AudioPlayMode.WaitToComplete)

            'Display
            ClockDisplay.Text = Format(nowHour, "##") & ":" & Format(nowMinute, "0#") & ":" & Format(nowSecond, "0#")
            ' Plays in the background so the tick can return while the last pip sounds.
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject("One_pip"), AudioPlayMode.Background)

        End If

        Timer1.Start()


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
