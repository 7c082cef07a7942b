Imports System.Reflection

Public Class EventTests
    '-- Fills EventMgt as a user would and saves it
    Private Shared Sub Fill(ByVal vDlg As Form, ByVal vName As String, ByVal vStart As Date, ByVal vType As String, Optional ByVal vCount As String = "", Optional ByVal vUnit As String = "-select-")
        ' The cast throws if the open dialog is not EventMgt, and OnDialog then reports that as
        ' the test's error.
        Dim ctMgt = DirectCast(vDlg, RentaRen.EventMgt)
        ctMgt.TxtName.Text = vName
        ctMgt.DtpTime.Value = vStart
        ' vType is a rule rid, or 99 for the every kind whose count and unit follow.
        ctMgt.DdlType1st.SelectedValue = vType
        ctMgt.TxtTypeVal.Text = vCount
        ' Only type 99 uses the unit list, so fixed types leave it untouched.
        If vType = "99" Then ctMgt.DdlTypeArg.SelectedValue = vUnit
    End Sub

    Private Shared Sub Save(ByVal vDlg As Form)
        ' Saving goes through the dialog's save label, the same path a user takes.
        Click(DirectCast(vDlg, RentaRen.EventMgt).lblEvntSave)
    End Sub

    Private Shared Function Minute(ByVal vDate As Date) As Date
        ' Dropping seconds gives the minute the program stores, so stored and expected strings
        ' compare equal.
        Return CDate(Format(vDate, "yyyy-MM-dd HH:mm"))
    End Function

    <Fact>
    Public Sub EventsLabelListsTimeTypeAndNameNewestFirst()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  ' Rule 18 is weekly; rule 21 with edoin 15 is every 15 minutes.
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('2030-01-01 09:00', '2030-01-01 09:00', 'Swim', '18', 1)")
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('2030-01-02 10:00', '2030-01-02 10:00', 'Stretch', '21', 15)")
                  Click(ctWin.lblEvnt)
                  Assert.True(ctWin.PnlEvntFrm.Visible)
                  Assert.Equal("Events", ctWin.lblHead.Text)
                  ' Columns 3, 4 and 5 hold time, rule text and name; the January 2 row comes
                  ' first as the newest.
                  Assert.Equal({"2030/01/02 10:00|Every 15 minute|Stretch", "2030/01/01 09:00|Weekly|Swim"},
                               ctWin.DgvEvntList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(3).Value & "|" & r.Cells(4).Value & "|" & r.Cells(5).Value))
              End Sub)
    End Sub

    <Fact>
    Public Sub AddLabelSavesAFixedAndAnEveryEventFromTheirNextDate()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Click(ctWin.lblEvnt)
                  ' A start one hour back, so both events must be rolled forward on save.
                  Dim ctStart As Date = Minute(Now.AddHours(-1))
                  ' Each handler is queued before the click that opens EventMgt, since that click
                  ' returns only when the dialog closes.
                  OnDialog(Sub(f)
                               Fill(f, "Team sync", ctStart, "18")
                               Save(f)
                           End Sub)
                  Click(ctWin.lblEvntAdd)
                  ' Taken before the second save as the lower bound for its ndate.
                  Dim ctBefore As Date = Now
                  OnDialog(Sub(f)
                               Fill(f, "Stretch", ctStart, "99", "15", "21")
                               Save(f)
                           End Sub)
                  Click(ctWin.lblEvntAdd)
                  Dim ctRows = Rows("select ename, edate, ndate, erule, edoin from event order by rid")
                  ' Weekly from an hour ago, the first date not past is a week on; edate keeps the
                  ' start and edoin is 1.
                  Assert.Equal("Team sync|" & Format(ctStart, "yyyy-MM-dd HH:mm") & "|" & Format(ctStart.AddDays(7), "yyyy-MM-dd HH:mm") & "|18|1", String.Join("|", ctRows(0).ItemArray))
                  Assert.Equal("Stretch|21|15", ctRows(1)("ename") & "|" & ctRows(1)("erule") & "|" & ctRows(1)("edoin"))
                  '-- The first quarter hour from the start that is not in the past
                  Dim ctNext As Date = CDate(ctRows(1)("ndate"))
                  ' ndate lies a whole number of 15-minute steps from the start; with a start at
                  ' 09:00 and a save at 10:05 it is 10:15.
                  Assert.Equal(0, DateDiff(DateInterval.Minute, ctStart, ctNext) Mod 15)
                  ' It cannot be before the save and is at most one step after now.
                  Assert.InRange(ctNext, ctBefore, Now.AddMinutes(15))
                  Assert.Equal(2, ctWin.DgvEvntList.Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub EditIconFillsEventMgtAndSavesTheChange()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  ' edate and ndate differ here, so the dialog shows which one it loads as the
                  ' start.
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('2026-03-01 07:30', '2030-01-01 07:30', 'Walk', '20', 2)")
                  Click(ctWin.lblEvnt)
                  OnDialog(Sub(f)
                               Dim ctMgt = DirectCast(f, RentaRen.EventMgt)
                               Assert.Equal("Walk", ctMgt.TxtName.Text)
                               Assert.Equal(#3/1/2026 7:30:00 AM#, ctMgt.DtpTime.Value)
                               ' A unit rule such as 20 loads as type 99 with its count and unit
                               ' split out.
                               Assert.Equal("99", ctMgt.DdlType1st.SelectedValue)
                               Assert.Equal("2", ctMgt.TxtTypeVal.Text)
                               Assert.Equal("20", ctMgt.DdlTypeArg.SelectedValue)
                               ' Changes name, count and unit but keeps the start as loaded.
                               Fill(f, "Long walk", ctMgt.DtpTime.Value, "99", "3", "19")
                               Save(f)
                           End Sub)
                  ' Column 1 of the row is the edit icon.
                  CellClick(ctWin.DgvEvntList, 1, 0)
                  Dim ctRow = Rows("select ename, edate, ndate, erule, edoin from event")(0)
                  ' The start stays; the rule and count become 19 and 3.
                  Assert.Equal("Long walk|2026-03-01 07:30|19|3", ctRow("ename") & "|" & ctRow("edate") & "|" & ctRow("erule") & "|" & ctRow("edoin"))
                  ' ndate is rolled again from the start in 3-day steps to the first date not
                  ' past.
                  Assert.InRange(CDate(ctRow("ndate")), Now, Now.AddDays(3))
                  ' The grid reads the new rule back as Every 3 day.
                  Assert.Equal("Every 3 day", ctWin.DgvEvntList.Rows(0).Cells(4).Value)
              End Sub)
    End Sub

    <Fact>
    Public Sub DeleteIconRemovesTheEventOnlyAfterYes()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  Exec("insert into event(edate, ndate, ename, erule, edoin) values ('2030-01-01 09:00', '2030-01-01 09:00', 'Dentist', '16', 1)")
                  Click(ctWin.lblEvnt)
                  ' Column 0 asks first, and No must leave the row in place.
                  OnDialog(Sub(f) Press(f, "No"))
                  CellClick(ctWin.DgvEvntList, 0, 0)
                  Assert.Equal(1, Rows("select * from event").Count)
                  OnDialog(Sub(f) Press(f, "Yes"))
                  CellClick(ctWin.DgvEvntList, 0, 0)
                  Assert.Equal(0, Rows("select * from event").Count)
                  ' After Yes the row is gone from both table and grid.
                  Assert.Equal(0, ctWin.DgvEvntList.Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub IsValidNamesEachFault()
        RunUi(Sub()
                  NewMainWin()
                  RentaRen.VrblMod.AvRecID = ""
                  Dim ctMgt = RentaRen.My.MyProject.Forms.EventMgt
                  ' Shown modeless, so the test can call IsValid itself without sitting in a modal
                  ' loop.
                  ctMgt.Show()
                  Dim ctCheck = Function(vName As String, vType As String, vCount As String, vUnit As String) As String
                                    Fill(ctMgt, vName, Now, vType, vCount, vUnit)
                                    ' IsValid is private, so it is found and invoked by
                                    ' reflection; fvErr is read the same way.
                                    Dim ctOk As Boolean = GetType(RentaRen.EventMgt).GetMethod("IsValid", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctMgt, Nothing)
                                    Dim ctErr As String = GetType(RentaRen.EventMgt).GetField("fvErr", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ctMgt)
                                    ' In each case below, the result is true exactly when fvErr is
                                    ' empty.
                                    Assert.Equal(ctErr = "", ctOk)
                                    Return ctErr
                                End Function
                  ' Faults are gathered one per line with vbCrLf rather than stopping at the
                  ' first: a 2-char name and no type give two lines.
                  Assert.Equal("Event name should be 3 char or more" & vbCrLf & "Event type is required", ctCheck("ab", "-select-", "", ""))
                  Assert.Equal("Event reccurance in number is required" & vbCrLf & "Event reccurance type is required", ctCheck("Yoga", "99", "", "-select-"))
                  ' Every 5 minutes is below the 10-minute floor, while every 5 hours passes, so
                  ' the floor is measured in time, not in the count.
                  Assert.Equal("Event reccurance should be 10 minute or more", ctCheck("Yoga", "99", "5", "21"))
                  Assert.Equal("", ctCheck("Yoga", "99", "5", "20"))
              End Sub)
    End Sub

    <Fact>
    Public Sub SaveRollsTheStartForwardByEachRulesOwnStep()
        RunUi(Sub()
                  Dim ctWin = NewMainWin()
                  ' The start lies 395 days back, over a year, so each rule has to step forward on
                  ' save.
                  Dim ctStart As Date = Minute(Now.AddDays(-395))
                  ' Every rule row, fixed and unit, is saved once.
                  For Each xRule As DataRow In Rows("select rid, rfor, rmulti, r4vb from erule order by rid")
                      Dim ctRid As String = xRule("rid")
                      Dim ctFixed As Boolean = xRule("rfor") = 1
                      Dim ctBefore As Date = Now
                      OnDialog(Sub(f)
                                   ' Fixed rules are chosen by rid; unit rules go in as every 10
                                   ' of that unit.
                                   If ctFixed Then Fill(f, "Rule " & ctRid, ctStart, ctRid) Else Fill(f, "Rule " & ctRid, ctStart, "99", "10", ctRid)
                                   Save(f)
                               End Sub)
                      Click(ctWin.lblEvntAdd)
                      '-- The save steps as the rule does for the scan and the calendar: to the first date not
                      '-- before the save, which lies between ctBefore and now
                      Dim ctStep As Integer = IIf(ctFixed, 1, 10) * xRule("rmulti")
                      ' Repeats the program's roll: add the step until the date is not before
                      ' vNow.
                      Dim ctNext = Function(vNow As Date) As String
                                       Dim ctDate As Date = ctStart
                                       Do While ctDate < vNow
                                           ctDate = DateAdd(xRule("r4vb"), ctStep, ctDate)
                                       Loop
                                       Return Format(ctDate, "yyyy-MM-dd HH:mm")
                                   End Function
                      ' The minute may turn between ctBefore and now, so either rolled date is
                      ' accepted.
                      Assert.Contains(Rows("select ndate from event where ename = 'Rule " & ctRid & "'")(0)(0), {ctNext(ctBefore), ctNext(Now)})
                  Next
                  ' One event per rule, twelve in all.
                  Assert.Equal(12, Rows("select * from event").Count)
              End Sub)
    End Sub
End Class
