''' <summary>
''' Checks which day's rates the main window loads: the archive for a past date, the nearest earlier
''' served day for weekends and missing days, and the current-day feed on manual and timed refresh.
''' ServeRate changes one EUR rate in the served feed for the length of a Using block.
''' </summary>
Public Class RatesTests
    Inherits FormTest

    <Fact>
    Public Sub PastDate_LoadsThatDaysArchive()
        Dim main = Start()
        main.DateTimePicker1.Value = New Date(2026, 12, 14)

        Assert.Equal("5.0813", main.lbl_eur.Text)
    End Sub

    <Fact>
    Public Sub WeekendMovesToFriday_AndAMissingDayStepsBack()
        Dim main = Start()
        ' The Saturday moves to the Friday before it, with a message box that CloseMessageBox
        ' dismisses.
        CloseMessageBox(Sub() main.DateTimePicker1.Value = New Date(2026, 12, 12))
        Assert.Equal(New Date(2026, 12, 11), main.DateTimePicker1.Value)
        Assert.Equal("5.0711", main.lbl_eur.Text)

        ' A Wednesday with no served archive steps back to Tuesday, without a box.
        main.DateTimePicker1.Value = New Date(2026, 12, 9)
        Assert.Equal(New Date(2026, 12, 8), main.DateTimePicker1.Value)
        Assert.Equal("5.0508", main.lbl_eur.Text)

        CloseMessageBox(Sub() main.DateTimePicker1.Value = New Date(2026, 12, 13))
        Assert.Equal(New Date(2026, 12, 11), main.DateTimePicker1.Value)
    End Sub

    <Fact>
    Public Sub RefreshNow_ReloadsTodaysRatesFromTheCurrentDayFeed()
        Dim main = Start()
        Using ServeRate("EUR", "6.1234")
            main.actualizare_curs_tsmi.PerformClick()
        End Using

        Assert.Equal("6.1234", main.lbl_eur.Text)
    End Sub

    <Fact>
    Public Sub AutomaticRefresh_ReloadsOnTheFifteenthTick()
        Settings.actualizare_automata = "1"
        Settings.perioada_actualizare = "15"
        Dim main = Start()
        Using ServeRate("EUR", "6.1234")
            ' With period "15", ticks 1 to 14 keep the old rate; tick 15 reloads it, and the timer
            ' stays on.
            For tick = 1 To 14
                Raise(main.tmr_actualizare, "OnTick", EventArgs.Empty)
            Next
            Assert.Equal("5.0915", main.lbl_eur.Text)
            Raise(main.tmr_actualizare, "OnTick", EventArgs.Empty)
        End Using

        Assert.Equal("6.1234", main.lbl_eur.Text)
        Assert.True(main.tmr_actualizare.Enabled)

        ' A shorter period chosen after more ticks than it counts refreshes on the next tick.
        Settings.perioada_actualizare = "30"
        Using ServeRate("EUR", "7.1234")
            For tick = 1 To 20
                Raise(main.tmr_actualizare, "OnTick", EventArgs.Empty)
            Next
            Settings.perioada_actualizare = "15"
            Raise(main.tmr_actualizare, "OnTick", EventArgs.Empty)
        End Using
        Assert.Equal("7.1234", main.lbl_eur.Text)
    End Sub

    <Fact>
    Public Sub AutomaticRefreshOffOrWithoutPeriod_StopsTheTimer()
        ' With automatic refresh off, one tick stops the timer; once refresh is turned back on
        ' with the period left as the constructor reset it, a tick stops the timer again.
        Settings.actualizare_automata = "0"
        Dim main = Start()
        Raise(main.tmr_actualizare, "OnTick", EventArgs.Empty)
        Assert.False(main.tmr_actualizare.Enabled)

        Settings.actualizare_automata = "1"
        main.tmr_actualizare.Enabled = True
        Raise(main.tmr_actualizare, "OnTick", EventArgs.Empty)
        Assert.False(main.tmr_actualizare.Enabled)
    End Sub

End Class
