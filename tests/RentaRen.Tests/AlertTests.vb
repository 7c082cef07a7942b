''' <summary>
''' Drives the alert side of MainWin through its own controls and checks both the screen and the
''' alert and event tables. Each test runs inside RunUi on a fresh database made by NewMainWin,
''' seeds rows with raw SQL, then clicks labels and grid cells as a user would. Any dialog is
''' answered by an OnDialog handler queued before the click that opens it, since a click that opens
''' a modal dialog does not return while the dialog is up.
''' </summary>
Public Class AlertTests
    ''' <summary>
    ''' Inserts one alert straight into the table; vDate must already be a "yyyy-MM-dd HH:mm"
    ''' string, and vSts defaults to 1, the unread state that the count label counts.
    ''' </summary>
    Private Shared Sub Seed(ByVal vName As String, ByVal vDate As String, Optional ByVal vSts As Integer = 1)
        Exec("insert into alert(aname, adate, rsts) values ('" & vName & "', '" & vDate & "', " & vSts & ")")
    End Sub

    <Fact>
    Public Sub MinuteTickTurnsDueEventsIntoAlertsAndMovesThemOn()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  ' Truncating to the minute keeps seconds out, so dates built from it match the
                  ' minute strings the program stores; Stretch thus fell due 25 minutes back.
                  Dim ctMin As Date = CDate(Format(Now.AddMinutes(-25), "yyyy-MM-dd HH:mm"))
                  Dim ctWeek As Date = CDate(Format(Now.AddDays(-60), "yyyy-MM-dd HH:mm"))
                  ' Rule 21 with edoin 10 makes an every-10-minutes event and rule 18 a weekly
                  ' one, both with ndate in the past, so the scan must catch up.
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('" & Format(ctMin, "yyyy-MM-dd HH:mm") & "', '" & Format(ctMin, "yyyy-MM-dd HH:mm") & "', 'Stretch', '21', 10)")
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('" & Format(ctWeek, "yyyy-MM-dd HH:mm") & "', '" & Format(ctWeek, "yyyy-MM-dd HH:mm") & "', 'Gym', '18', 1)")
                  '-- The scan runs on the tick whose seconds read 00
                  WaitFor(Function() ctWin.PicAlarmWave.Visible, 65)
                  ' Stretch is due at 25, 15 and 5 minutes ago, giving three alerts; the next one,
                  ' 5 minutes ahead, is not yet due.
                  Dim ctWant As New List(Of String)
                  For xNdx = 0 To 2
                      ctWant.Add(Format(ctMin.AddMinutes(10 * xNdx), "yyyy-MM-dd HH:mm") & " Stretch (Every 10 minute) 1")
                  Next
                  '-- Only the last month of a long-missed weekly event
                  For xNdx = 5 To 8
                      ' Gym fell due 0, 7, up to 56 days after a start 60 days back; only days 35
                      ' to 56, at 25 to 4 days ago, lie in the last month, so the older five give
                      ' no alert.
                      ctWant.Add(Format(ctWeek.AddDays(7 * xNdx), "yyyy-MM-dd HH:mm") & " Gym (Weekly) 1")
                  Next
                  ' Sorting matches the SQL order by 1, as the leading minute strings sort the
                  ' same way the dates do.
                  ctWant.Sort()
                  Assert.Equal(ctWant, Rows("select adate || ' ' || aname || ' ' || rsts from alert order by 1").Cast(Of DataRow).Select(Function(r) r(0)))
                  ' Each ndate moves to its first occurrence not yet past: ctMin plus 30 minutes,
                  ' about 5 minutes from now, and ctWeek plus 63 days, 3 days ahead.
                  Assert.Equal({Format(ctMin.AddMinutes(30), "yyyy-MM-dd HH:mm"), Format(ctWeek.AddDays(63), "yyyy-MM-dd HH:mm")}, Rows("select ndate from event order by rid").Cast(Of DataRow).Select(Function(r) r(0)))
                  ' Seven new unread alerts, three plus four, make the count.
                  Assert.Equal("7", ctWin.lblArlt.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub AlertsLabelListsNewestFirstWithUnreadDarkAndCounted()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Seed("Old", "2026-01-01 08:00", 0)
                  Seed("New", "2026-12-01 08:00")
                  Seed("Mid", "2026-06-01 08:00")
                  ' Set by hand so the test can see that opening the alert list hides it.
                  ctWin.PicAlarmWave.Visible = True
                  Click(ctWin.lblArlt)
                  Assert.True(ctWin.PnlAlrtFrm.Visible)
                  Assert.False(ctWin.PicAlarmWave.Visible)
                  Assert.Equal("Alerts", ctWin.lblHead.Text)
                  Dim ctGrid = ctWin.DgvAlrtList.Rows.Cast(Of DataGridViewRow)
                  ' Column 5 holds the name, and rows come newest first whatever the insert order.
                  Assert.Equal({"New", "Mid", "Old"}, ctGrid.Select(Function(r) r.Cells(5).Value))
                  ' Column 4 shows the date with slashes rather than the stored dashes.
                  Assert.Equal("2026/12/01 08:00", ctGrid(0).Cells(4).Value)
                  ' Red channel of each date cell: 32 for the two unread rows, 160 for the read
                  ' one.
                  Assert.Equal({32, 32, 160}, ctGrid.Select(Function(r) CInt(r.Cells(4).Style.ForeColor.R)))
                  ' Only the two rows with rsts 1 are counted.
                  Assert.Equal("2", ctWin.lblArlt.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub RowMarksReadMarkIconUnreadDeleteIconRemoves()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Seed("Older", "2026-01-01 08:00")
                  Seed("Newer", "2026-02-01 08:00")
                  Click(ctWin.lblArlt)
                  ' Row 0 is Newer, as the list runs newest first; a click on its name cell marks
                  ' it read and drops the count to 1.
                  CellClick(ctWin.DgvAlrtList, 5, 0)
                  Assert.Equal(0L, Rows("select rsts from alert where aname = 'Newer'")(0)(0))
                  Assert.Equal("1", ctWin.lblArlt.Text)
                  ' A click on column 1 sets the same row back to unread.
                  CellClick(ctWin.DgvAlrtList, 1, 0)
                  Assert.Equal(1L, Rows("select rsts from alert where aname = 'Newer'")(0)(0))
                  Assert.Equal("2", ctWin.lblArlt.Text)
                  ' Column 0 removes the row from both table and grid.
                  CellClick(ctWin.DgvAlrtList, 0, 0)
                  Assert.Equal({"Older"}, Rows("select aname from alert").Cast(Of DataRow).Select(Function(r) r(0)))
                  Assert.Equal(1, ctWin.DgvAlrtList.Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAllButTodayThenAllAfterYes()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  ' The seeds sit on each side of midnight to test the day edges: today's first
                  ' minute, yesterday's last and tomorrow's first.
                  Seed("Today", Format(Now, "yyyy-MM-dd 00:01"))
                  Seed("Yesterday", Format(Now.AddDays(-1), "yyyy-MM-dd 23:59"))
                  Seed("Tomorrow", Format(Now.AddDays(1), "yyyy-MM-dd 00:00"))
                  Click(ctWin.lblArlt)
                  ' Queued before the click, as the confirmation blocks that click until it is
                  ' answered.
                  OnDialog(Sub(f) Press(f, "Yes"))
                  ' Both yesterday's and tomorrow's alerts go, leaving only today's.
                  Click(ctWin.lblAlrtDelOld)
                  Assert.Equal({"Today"}, Rows("select aname from alert").Cast(Of DataRow).Select(Function(r) r(0)))
                  Assert.Equal(1, ctWin.DgvAlrtList.Rows.Count)
                  OnDialog(Sub(f) Press(f, "Yes"))
                  Click(ctWin.lblAlrtDelAll)
                  Assert.Equal(0, Rows("select * from alert").Count)
                  ' Deleting all also resets the count to 0.
                  Assert.Equal("0", ctWin.lblArlt.Text)
              End Sub)
    End Sub
End Class
