Imports System.Globalization
Imports System.Windows.Forms
Imports Xunit

Public Class SpeakingClockTests

    <Fact>
    Public Sub ProgramOpensTheClockAndEndsWhenItsExitButtonIsClicked()
        Dim window As Global.SpeakingClock.SpeakingClock = Nothing
        ' Ticks through the UI message loop, so it fires only once Main has shown the clock form.
        Dim clicker As New Timer() With {.Interval = 500}
        AddHandler clicker.Tick,
            Sub()
                clicker.Stop()
                ' Single also fails the test if no clock window, or more than one, is open.
                window = Application.OpenForms.OfType(Of Global.SpeakingClock.SpeakingClock)().Single()
                window.Button1.PerformClick()
            End Sub
        clicker.Start()

        ' Main returns once the program ends.
        GetType(Global.SpeakingClock.SpeakingClock).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})

        ' Disposes the form's timer so it stops ticking after the program has ended.
        window.Timer1.Dispose()
        Assert.Equal("Speaking Clock v2", window.Text)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub FaceShowsTheTimeFourteenSecondsAheadAtTheNextTenSecondMark()
        Using clock As New Global.SpeakingClock.SpeakingClock()
            clock.Show()
            Dim deadline = Date.Now.AddSeconds(12)
            ' Waits up to twelve seconds, more than one ten-second interval, for the first update
            ' to replace the starting face.
            Do While clock.ClockDisplay.Text = "00:00:00" AndAlso Date.Now < deadline
                Application.DoEvents()
            Loop
            clock.Timer1.Dispose()

            Dim shownAt = Date.Now
            ' Rounds down to the last ten-second mark: shown at 10:00:03 gives 10:00:00, and
            ' Expected of 10:00:14 gives 10:00:10.
            Dim mark = shownAt.AddSeconds(-(shownAt.Second Mod 10))
            Assert.Equal(Expected(mark.AddSeconds(14)), {clock.ClockDisplay.Text, clock.AmPm.Text})
        End Using
    End Sub

    <Fact>
    Public Sub HoursAreShownFrom1To12WithAmOrPmAndNothingBetweenMarks()
        Using clock As New Global.SpeakingClock.SpeakingClock()
            ' A second ending in 5 lies between marks, so a tick then must leave the face
            ' unchanged.
            WaitForSecond(5)
            clock.Timer1_Tick(Nothing, Nothing)
            Assert.Equal("00:00:00", clock.ClockDisplay.Text)

            WaitForSecond(0)
            Try
                ' Hour 0 checks midnight as 12 am, 12 checks noon as 12 pm, and 13 checks 1 pm.
                For Each localHour In {0, 12, 13}
                    Dim ahead = AheadAtLocalHour(localHour)
                    clock.Timer1_Tick(Nothing, Nothing)
                    Assert.Equal(Expected(ahead), {clock.ClockDisplay.Text, clock.AmPm.Text})
                Next
            Finally
                ' Restores the machine's own zone even when an assertion fails, so later tests are
                ' unaffected.
                Environment.SetEnvironmentVariable("TZ", Nothing)
                TimeZoneInfo.ClearCachedData()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EveryPhraseTheClockNamesIsARecording()
        Dim names As New List(Of String) From {"At_the_third_stroke", "Oclock", "Precisely", "Two_pips", "One_pip"}
        For spokenHour = 1 To 12
            names.Add("It_will_be_" & spokenHour)
        Next
        For spokenMinute = 1 To 59
            names.Add("_" & spokenMinute.ToString("00"))
        Next
        For seconds = 10 To 50 Step 10
            names.Add("and_" & seconds & "_seconds")
        Next
        For Each name In names
            Assert.NotNull(Global.SpeakingClock.My.Resources.ResourceManager.GetStream(name))
        Next
        Assert.NotNull(Global.SpeakingClock.My.Resources.pat_simmons)
    End Sub

    ' The face and am/pm for a time: its seconds rounded down to ten, 12-hour, midnight as 12.
    Private Shared Function Expected(time As Date) As String()
        Dim shown = time.AddSeconds(-(time.Second Mod 10))
        Return {shown.ToString("h:mm:ss", CultureInfo.InvariantCulture), If(shown.Hour < 12, "am", "pm")}
    End Function

    Private Shared Sub WaitForSecond(lastDigit As Integer)
        ' Polls every 5 ms, so it returns early in the matching second.
        Do Until Date.Now.Second Mod 10 = lastDigit
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' Moves the local time zone so that 14 seconds from now the local hour is the given one.
    Private Shared Function AheadAtLocalHour(localHour As Integer) As Date
        ' Adding 36 keeps Mod non-negative, giving an offset from -12 to 11; for hour 13 with UTC
        ' hour 10 fourteen seconds on, (13 - 10 + 36) Mod 24 - 12 = 3.
        Dim offset = (localHour - Date.UtcNow.AddSeconds(14).Hour + 36) Mod 24 - 12
        ' Etc/GMT zone names invert the sign, so an offset of 3 hours ahead of UTC is written
        ' Etc/GMT-3.
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & If(offset > 0, "-", "+") & Math.Abs(offset))
        ' Clears the cached local zone so Date.Now picks up the new TZ.
        TimeZoneInfo.ClearCachedData()
        Return Date.Now.AddSeconds(14)
    End Function
End Class
