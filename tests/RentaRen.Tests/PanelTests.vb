''' <summary>
''' Checks MainWin's panels besides alerts: the calendar, opening and closing the panel box, the
''' help form, and the start-with-Windows setting. Tests run on the UI thread through RunUi and
''' click controls as a user would. The registry test reads and clears the Run value itself around
''' its RunUi call, so each run starts and ends without that value.
''' </summary>
Public Class PanelTests
    <Fact>
    Public Sub CalendarMarksEventDaysSundaysOtherMonthsAndTodayAndMoves()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Dim ctYear As Integer = Now.Year + 1
                  ' Next year's weekly Swim from January 6, with ndate far ahead so no scan moves
                  ' it.
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('" & ctYear & "-01-06 18:00', '2099-01-01 00:00', 'Swim', '18', 1)")
                  ' Rule 10 from five years back; the calendar must still mark March 15 in the
                  ' year shown, and the tooltip names it Birthday.
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('" & (Now.Year - 5) & "-03-15 08:00', '2099-01-01 00:00', 'Ann', '10', 1)")
                  Click(ctWin.lblCale)
                  Assert.True(ctWin.PnlCaleFrm.Visible)
                  Assert.Equal(Format(Now, "MMMM yyyy"), ctWin.lblHead.Text)
                  ' Days from neighbouring months are greyed with red 224 and may share today's
                  ' number, so this filter leaves the single label for today.
                  Dim ctToday = ctWin.PnlCaleMth.Controls.OfType(Of Label).Single(Function(l) l.Text = Now.Day.ToString AndAlso l.ForeColor.R <> 224)
                  Assert.True(ctToday.Font.Underline)
                  ' YrNxt moves a year on while keeping the month.
                  Click(ctWin.YrNxt)
                  Assert.Equal(Format(DateSerial(ctYear, Now.Month, 1), "MMMM yyyy"), ctWin.lblHead.Text)
                  Click(ctWin.Mth03)
                  Assert.Equal(Format(DateSerial(ctYear, 3, 1), "MMMM yyyy"), ctWin.lblHead.Text)
                  '-- The grid starts on the Sunday before the 1st
                  Dim ctFirst As Date = DateSerial(ctYear, 3, 1).AddDays(-1)
                  Do While ctFirst.DayOfWeek <> DayOfWeek.Sunday
                      ctFirst = ctFirst.AddDays(-1)
                  Loop
                  Dim ctDay = Function(vDate As Date) As Label
                                  ' Labels are named Day plus a 1-based row and column; day index
                                  ' 9 falls in row 2, column 3, giving Day23.
                                  Dim ctNdx As Integer = (vDate - ctFirst).Days
                                  Return ctWin.PnlCaleMth.Controls("Day" & (ctNdx \ 7 + 1) & (ctNdx Mod 7 + 1))
                              End Function
                  Dim ctSwim As Date = DateSerial(ctYear, 1, 6)
                  ' Walks Swim forward in weeks to its last date in March.
                  Do While ctSwim.AddDays(7) <= DateSerial(ctYear, 3, 31)
                      ctSwim = ctSwim.AddDays(7)
                  Loop
                  Assert.True(ctDay(ctSwim).Font.Bold)
                  ' The tooltip gives the event name and its rule name.
                  Assert.Equal("Swim (Weekly)", ctWin.TtRemark.GetToolTip(ctDay(ctSwim)))
                  Assert.True(ctDay(DateSerial(ctYear, 3, 15)).Font.Bold)
                  Assert.Equal("Ann (Birthday)", ctWin.TtRemark.GetToolTip(ctDay(DateSerial(ctYear, 3, 15))))
                  ' A plain day next to the birthday stays unbolded.
                  Assert.False(ctDay(DateSerial(ctYear, 3, 16)).Font.Bold)
                  ' Day11 is from February, so it is greyed.
                  Assert.Equal(Color.FromArgb(224, 224, 224), ctWin.Day11.ForeColor)
                  ' A week after the grid's first Sunday always falls between March 1 and 7, shown
                  ' in red; the Monday after has the plain dark grey.
                  Dim ctSunday As Date = ctFirst.AddDays(7)
                  Assert.Equal(Color.FromArgb(255, 64, 64), ctDay(ctSunday).ForeColor)
                  Assert.Equal(Color.FromArgb(100, 100, 100), ctDay(ctSunday.AddDays(1)).ForeColor)
                  ' YrPrv goes back a year, still on March.
                  Click(ctWin.YrPrv)
                  Assert.Equal(Format(DateSerial(ctYear - 1, 3, 1), "MMMM yyyy"), ctWin.lblHead.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub SameLabelAgainOrDockClosesThePanel()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Click(ctWin.lblEvnt)
                  ' Opening a panel shows the box and grows the window to 400 by 300.
                  Assert.True(ctWin.PnlBox.Visible)
                  Assert.Equal(New Size(400, 300), ctWin.Size)
                  ' The same label again closes it and shrinks the window back to the 281 by 26
                  ' bar.
                  Click(ctWin.lblEvnt)
                  Assert.False(ctWin.PnlBox.Visible)
                  Assert.Equal(New Size(281, 26), ctWin.Size)
                  Click(ctWin.lblCale)
                  ' The dock label closes whichever panel is open.
                  Click(ctWin.lblDock)
                  Assert.False(ctWin.PnlBox.Visible)
                  Assert.Equal(281, ctWin.Width)
              End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsNameAndVersionAndItsCornerCloses()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  OnDialog(Sub(f)
                               Dim ctHelp = DirectCast(f, RentaRen.HelpAbout)
                               Assert.StartsWith("RentaRen", ctHelp.lblProdName.Text)
                               ' The label ends with the assembly version.
                               Assert.EndsWith(GetType(RentaRen.MainWin).Assembly.GetName().Version.ToString(), ctHelp.lblProdName.Text)
                               ' The corner label closes HelpAbout, which lets the click that
                               ' opened it return.
                               Click(ctHelp.lblEvntBack)
                           End Sub)
                  Click(ctWin.lblHelp)
                  Assert.Empty(Application.OpenForms.OfType(Of RentaRen.HelpAbout))
              End Sub)
    End Sub

    <Fact>
    Public Sub RegwAddsTheRunValueThenRemovesItAfterYes()
        '-- Windows always has the Run key; a fresh Mono registry gets it here. The value is named after the
        '-- product, as the program's own Application.ProductName gives it. Each look opens the key anew, as
        '-- under Mono a handle kept open goes stale once the program closes its own.
        Dim ctRun As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
        ' Returns Nothing when the value is absent.
        Dim ctValue = Function()
                          Using ctKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(ctRun)
                              Return ctKey.GetValue("RentaRen")
                          End Using
                      End Function
        Dim ctDrop = Sub()
                         Using ctKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(ctRun)
                             ' False means no error is raised when the value is already gone.
                             ctKey.DeleteValue("RentaRen", False)
                         End Using
                     End Sub
        Try
            ' Starts with no value, so the first click must add rather than remove.
            ctDrop()
            RunUi(Sub()
                      Dim ctWin = NewMainWin()
                      ' Adding ends with a message that offers only OK.
                      OnDialog(Sub(f) Press(f, "OK"))
                      Click(ctWin.lblRegw)
                      ' The stored value is the running executable's path.
                      Assert.Equal(Application.ExecutablePath, ctValue())
                      OnDialog(Sub(f)
                                   Press(f, "Yes")
                                   ' Queued after Yes, so its timer catches the OK message that
                                   ' the removal opens next.
                                   OnDialog(Sub(g) Press(g, "OK"))
                               End Sub)
                      Click(ctWin.lblRegw)
                      Assert.Null(ctValue())
                  End Sub)
        Finally
            ' Runs even when an assert fails, so no value is left behind.
            ctDrop()
        End Try
    End Sub
End Class
