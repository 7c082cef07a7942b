''' <summary>
''' Checks MainWin as first shown: its date, time and alert count labels, its place at the top right
''' of the primary screen, and its one-second clock timer.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWinShowsTimeDateAndCountAtTheTopRight()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Assert.Equal(Format(Now, "dd-MM-yyyy"), ctWin.lblDate.Text)
                  ' The time label may lag now by up to 5 seconds.
                  Assert.InRange(Now.TimeOfDay - CDate(ctWin.lblTime.Text).TimeOfDay, TimeSpan.Zero, TimeSpan.FromSeconds(5))
                  Assert.Equal("0", ctWin.lblArlt.Text)
                  Assert.Equal(0, ctWin.Top)
                  ' The right edge sits 105 pixels in from the screen's right.
                  Assert.Equal(Screen.PrimaryScreen.Bounds.Width - 105, ctWin.Right)
              End Sub)
    End Sub

    <Fact>
    Public Sub ClockTicksEverySecond()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Dim ctFirst As String = ctWin.lblTime.Text
                  ' A changed text within 3 seconds shows the timer ticks while messages are
                  ' pumped.
                  WaitFor(Function() ctWin.lblTime.Text <> ctFirst, 3)
                  Assert.True(ctWin.TmrClock.Enabled)
                  Assert.Equal(1000, ctWin.TmrClock.Interval)
              End Sub)
    End Sub
End Class
