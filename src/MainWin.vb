''' <summary>
''' Shows a narrow strip window near the top right of the primary screen with a clock, an alert
''' counter and a row of menu labels, and grows it into a panel for alerts, events or a month
''' calendar. TmrClockEvent runs on each timer tick. On the tick that falls on second 00 it turns
''' due events into alert rows, moves each event's next date forward by its rule's interval, and
''' refreshes the counter and alert grid. Menu clicks go through lblMenuClick, which uses fvWchBtn
''' to decide whether the panel toggles or opens, hides every sub-panel, calls one Do* routine to
''' show its own panel, and then resizes the window with SetAppRct. Database reads and writes go
''' through MainMod helpers. Handlers that change data disable TmrClock while they work and enable
''' it again afterwards, so the per-minute pass never runs in the middle of their changes.
''' </summary>
Public Class MainWin
    '
    '-- App Win Rectangle
    Private fvMinWid, fvMinHgt As Integer
    Private fvMaxWid, fvMaxHgt As Integer
    '
    '-- Command Button Instance
    Private fvWchBtn As String
    '
    '-- Day Month of Calendar instance
    Private fvCurrMM, fvCurrYY As Integer
    '
    '-- Date Time Change Flag
    Private fvDoAlrt As Boolean
    '
    Private Sub SetAppRct()
        '
        '-- No Update of UI Changes
        Me.SuspendLayout()
        '
        '-- Set MainApp Win Size
        Me.Width = IIf(PnlBox.Visible, 400, 281)
        ' The size depends only on PnlBox: 400x300 when expanded, 281x26 as a strip. Left is
        ' recomputed so the right edge stays 105 px from the right edge of the primary screen. On
        ' a 1920 px wide screen, expanded gives Left = 1920 - 400 - 105 = 1415, and collapsed
        ' gives 1534.
        Me.Height = IIf(PnlBox.Visible, 300, 26)
        '
        '-- Set MainApp Win Location
        Me.Left = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width - 105
        '
        '-- Update UI Changes
        Me.ResumeLayout()
        '
        '-- End of SetAppRct
    End Sub
    ''' <summary>
    ''' Runs once from MainWin_Load, before any grid is bound. The icon columns added here become
    ''' columns 0 and 1, and the columns generated later from each DataSource follow them from index
    ''' 2. The fill, colouring and click handlers all index cells on that layout. Any exception here
    ''' is swallowed, so a failure leaves the grids without their icon columns.
    ''' </summary>
    Private Sub SetAppEnv()
        '
        '-- Temp Vars
        Dim ctBlInd As Boolean = False
        '
        Try
            '
            '-- Set MainApp Win Size
            SetAppRct()
            '
            '-- Set MainApp Win Location
            Me.Top = 0
            ' Top = 0 pins the window to the top edge of the screen. Left uses the same formula as
            ' SetAppRct.
            Me.Left = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width - 105
            '
            '-- Set Sub-Panel Location
            PnlCaleFrm.Top = 65
            ' All three sub-panels share the origin (1, 65), just under the header row. Only one
            ' of them is made visible at a time.
            PnlCaleFrm.Left = 1
            '
            PnlEvntFrm.Top = 65
            PnlEvntFrm.Left = 1
            '
            PnlAlrtFrm.Top = 65
            PnlAlrtFrm.Left = 1
            '
            '-- Dgv Init For EventList
            ctBlInd = True
            ' ctBlInd has just been set True, so this block always runs. The same holds for the
            ' alert block below.
            If ctBlInd Then
                Dim AvImgDel As Image = PicBtnDel.BackgroundImage
                Dim AvImgDelDgv As New DataGridViewImageColumn
                AvImgDelDgv.Image = AvImgDel
                AvImgDelDgv.HeaderText = "RD"
                AvImgDelDgv.Name = "DgvImgDel"
                ' Becomes column 0 of the event grid. A click in this column asks for confirmation
                ' and then deletes the event.
                DgvEvntList.Columns.Add(AvImgDelDgv)
                '
                Dim AvImgEdt As Image = PicBtnEdt.BackgroundImage
                Dim AvImgEdtDgv As New DataGridViewImageColumn
                AvImgEdtDgv.Image = AvImgEdt
                AvImgEdtDgv.HeaderText = "RE"
                AvImgEdtDgv.Name = "DgvImgEdt"
                ' Becomes column 1 of the event grid. A click here opens EventMgt for the row's
                ' id.
                DgvEvntList.Columns.Add(AvImgEdtDgv)
            End If
            '
            '-- Dgv Init For AlertList
            ctBlInd = True
            If ctBlInd Then
                Dim AvImgDel As Image = PicBtnDel.BackgroundImage
                Dim AvImgDelDgv As New DataGridViewImageColumn
                AvImgDelDgv.Image = AvImgDel
                AvImgDelDgv.HeaderText = "RD"
                AvImgDelDgv.Name = "DgvImgDel"
                ' Column 0 of the alert grid. A click deletes the alert from the table and from
                ' the grid.
                DgvAlrtList.Columns.Add(AvImgDelDgv)
                '
                Dim AvImgMrk As Image = PicBtnMrk.BackgroundImage
                Dim AvImgMrkDgv As New DataGridViewImageColumn
                AvImgMrkDgv.Image = AvImgMrk
                AvImgMrkDgv.HeaderText = "RM"
                AvImgMrkDgv.Name = "DgvImgMrk"
                ' Column 1 of the alert grid. A click sets the alert's rsts to 1.
                DgvAlrtList.Columns.Add(AvImgMrkDgv)
            End If
            '
        Catch ex As Exception
            '
        End Try
        '
        '-- End of SetAppEnv
    End Sub
    ''' <summary>
    ''' Labels are refreshed on every call. The database pass runs only when the call's seconds read
    ''' "00", so a minute whose 00 second gets no call produces no pass.
    ''' </summary>
    Private Sub TmrClockEvent()
        '
        '-- Set on Page Clock
        lblTime.Text = Format(Now, "HH:mm:ss")
        lblDate.Text = Format(Now, "dd-MM-yyyy").ToUpper
        '
        '-- Exec every 1 minutes
        Dim ctBlInd = Mid(Format(Now, "HH:mm:ss"), 7, 2) = "00"
        '
        If ctBlInd Then
            ' Becomes True when at least one due event row is returned. The Finally block uses it
            ' to show the alarm icon and play the sound.
            Dim ctBlNew As Boolean = False
            Try
                ' Stopping the timer keeps TmrClock_Tick, which calls DoEvents, from starting
                ' another pass while this one is still writing. Finally turns the timer back on.
                TmrClock.Enabled = False
                '
                Dim ctDtt As DataTable = Nothing
                Dim xTxSql As String = ""
                '
                xTxSql = ""
                ' Selects events whose next date ndate is at or before the database's local now,
                ' and returns that now as adate. aname builds the alert label. For ename "X",
                ' rname "Every", rfor 0, edoin 2 and rtype "days", the label is "X (Every 2
                ' days)". When rfor is not 0, it is just "X (Every)".
                xTxSql += "select e.rid, e.ndate, e.edoin, r.rmulti, r4db, r.r4vb,"
                xTxSql += vbCrLf
                xTxSql += "datetime('now','localtime') adate,"
                xTxSql += vbCrLf
                xTxSql += "e.ename || ' (' || r.rname || (case when r.rfor = 0 then ' ' || e.edoin || ' ' || r.rtype else '' end) || ')' aname"
                xTxSql += vbCrLf
                xTxSql += "from event e, erule r"
                xTxSql += vbCrLf
                xTxSql += "where e.erule = r.rid"
                xTxSql += vbCrLf
                xTxSql += "and e.ndate <= datetime('now','localtime')"
                xTxSql += vbCrLf
                xTxSql += "order by e.ndate"
                xTxSql += vbCrLf
                ' Rows are processed only when the helper returns a positive value. Otherwise no
                ' alert is written, and Finally still refreshes the counter.
                If MainMod.dbExeDQLxDtt(ctDtt, xTxSql) > 0 Then
                    '
                    Dim xRow As DataRow
                    Dim ctNdate As Date
                    Dim ctEname As String
                    Dim ctAdate As Date
                    Dim ctTxSql As String = ""
                    Dim ctMaxInd As Integer = ctDtt.Rows.Count - 1
                    ' A table with no rows gives ctMaxInd = -1. The For loop then runs zero times
                    ' and no alarm is raised.
                    ctBlNew = IIf(ctMaxInd > -1, True, False)
                    For xNdx = 0 To ctMaxInd Step 1
                        xRow = ctDtt.Rows(xNdx)
                        ctAdate = xRow("adate")
                        ctNdate = xRow("ndate")
                        ctEname = xRow("aname")
                        '
                        '-- Skip Occurrences Older Than a Month
                        Do While ctNdate <= ctAdate.AddMonths(-1)
                            ' Steps past occurrences that lie one month or more before now without
                            ' alerting them. r4vb is the DateAdd interval, and edoin times rmulti
                            ' is the step size. Example: monthly, step 1, ndate Jan 5, now Apr 10,
                            ' cut-off Mar 10. The date moves Jan 5, Feb 5, Mar 5, Apr 5 and stops
                            ' at Apr 5.
                            ctNdate = DateAdd(xRow("r4vb"), xRow("edoin") * xRow("rmulti"), ctNdate)
                        Loop
                        '
                        Do While ctNdate <= ctAdate
                            '
                            '-- Insert Alert From Event
                            ctTxSql = "insert into" & vbCrLf
                            ' One alert row is inserted for each due occurrence. Quotes in the
                            ' label are doubled to keep the SQL literal intact. The time is
                            ' written as "yyyy-MM-dd HH:mm" text, which sorts and compares the
                            ' same way as SQLite datetime strings.
                            ctTxSql += "alert(aname,adate)" & vbCrLf
                            ctTxSql += "values" & vbCrLf
                            ctTxSql += "('" & Replace(ctEname, "'", "''") & "'" & vbCrLf
                            ctTxSql += ",'" & Format(ctNdate, "yyyy-MM-dd HH:mm") & "'" & vbCrLf
                            ctTxSql += ")" & vbCrLf
                            ' The helper's result is not checked. A failed insert still leads to
                            ' the event's date being moved forward below.
                            If MainMod.dbExeDMLxAny(ctTxSql) > 0 Then
                                '
                            End If
                            '
                            '-- Update Event Date
                            ctNdate = DateAdd(xRow("r4vb"), xRow("edoin") * xRow("rmulti"), ctNdate)
                            ' The event's ndate is saved after each occurrence, so the next pass
                            ' does not alert it again. In the Jan 5 example, Apr 5 gets one alert
                            ' and ndate becomes May 5.
                            ctTxSql = "update event" & vbCrLf
                            ctTxSql += "set ndate = '" & Format(ctNdate, "yyyy-MM-dd HH:mm") & "'" & vbCrLf
                            ctTxSql += "where rid = '" & xRow("rid") & "'" & vbCrLf
                            If MainMod.dbExeDMLxAny(ctTxSql) > 0 Then
                                '
                            End If
                            '
                        Loop
                        '
                    Next xNdx
                    '
                End If
                '
            Catch ex As Exception
                '
            Finally
                ' This block runs even when the pass throws. The counter is always recomputed, and
                ' the alert grid is reloaded only while it is on screen.
                DoUpdateAlert()
                If DgvAlrtList.Visible Then DoAlrtDgvFill()
                If ctBlNew Then
                    PicAlarmWave.Visible = True
                    Try
                        System.Media.SystemSounds.Exclamation.Play()
                    Catch ex2 As Exception
                        '
                    End Try
                End If
                ' Restarts the clock that was stopped at the start of the pass.
                TmrClock.Enabled = True
            End Try
        End If
        '
        '-- End of TmrClockEvent
    End Sub
    ''' <summary>
    ''' Counts alerts with rsts = 1 and shows the total on lblArlt, capped at "999+". For example, a
    ''' count of 1200 displays as "999+". Errors leave the label unchanged.
    ''' </summary>
    Private Sub DoUpdateAlert()
        '
        Try
            Dim ctAlrt As Long
            Dim ctDtt As DataTable = Nothing
            Dim xTxSql As String = ""
            '
            xTxSql = ""
            xTxSql += "select count(*) acnt from alert" & vbCrLf
            xTxSql += "where rsts = 1" & vbCrLf
            If MainMod.dbExeDQLxDtt(ctDtt, xTxSql) > 0 Then
                ' Reads the count(*) value from the single result row.
                ctAlrt = ctDtt.Rows(0)(0)
                lblArlt.Text = IIf(ctAlrt > 999, "999+", ctAlrt)
            End If
        Catch ex As Exception
            '
        End Try
        'End of DoUpdateAlert
    End Sub
    ''' <summary>
    ''' SetAppEnv runs first so the icon columns exist before any grid is filled. The first
    ''' TmrClockEvent fills the clock at once. DoUpdateAlert sets the counter even when startup does
    ''' not land on second 00. Only then is the timer started.
    ''' </summary>
    Private Sub MainWin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '
        Me.Text = "RentaRen"
        '
        '-- Init App Winform Env
        SetAppEnv()
        '
        '-- Start Clock
        TmrClockEvent()
        DoUpdateAlert()
        TmrClock.Enabled = True
        '
        'End of MainWin_Load
    End Sub
    Private Sub TmrClock_Tick(sender As Object, e As EventArgs) Handles TmrClock.Tick
        '
        If fvDoAlrt Then
            ' While fvDoAlrt is True, ticks do nothing, including the clock update.
            Exit Sub
        End If
        '
        System.Windows.Forms.Application.DoEvents()
        '
        '-- Update Clock
        TmrClockEvent()
        '
        'End of TmrClock_Tick
    End Sub
    ''' <summary>
    ''' A second click on the same label toggles the panel. Any other label opens it. Example:
    ''' Events then Events again closes the panel, while Events then Alerts opens it on Alerts. The
    ''' Do* routines show their sub-panel only while PnlBox is visible. SetAppRct then resizes the
    ''' window to the final PnlBox state, including when Dock, Help or Regw hid it.
    ''' </summary>
    Private Sub lblMenuClick(sender As Object, e As EventArgs)
        '
        Dim xLabel As Label = CType(sender, Label)
        '
        PnlBox.Visible = IIf(xLabel.Name = fvWchBtn, Not PnlBox.Visible, True)
        '
        PnlCaleFrm.Visible = False
        PnlEvntFrm.Visible = False
        PnlAlrtFrm.Visible = False
        '
        Select Case xLabel.Name
            Case "lblArlt"
                fvWchBtn = "lblArlt"
                DoAlrt()
            '
            Case "lblEvnt"
                fvWchBtn = "lblEvnt"
                DoEvnt()
            '
            Case "lblCale"
                fvWchBtn = "lblCale"
                ' Opening the calendar from the menu always starts at the current month.
                fvCurrYY = Now.Year
                fvCurrMM = Now.Month
                DoCale()
                '
            Case "lblDock"
                fvWchBtn = "lblDock"
                DoDock()
            '
            Case "lblHelp"
                fvWchBtn = "lblHelp"
                DoHelp()
            '
            Case "lblRegw"
                fvWchBtn = "lblRegw"
                DoRegw()
            '
            Case "lblExit"
                fvWchBtn = "lblExit"
                ' DoExit ends the process, so the SetAppRct call below is never reached.
                DoExit()
        End Select
        '
        SetAppRct()
        '
    End Sub
    Private Sub lblMenu_Click(sender As Object, e As EventArgs) Handles lblArlt.Click, lblCale.Click, lblEvnt.Click, lblDock.Click, lblHelp.Click, lblExit.Click, lblRegw.Click
        lblMenuClick(sender, e)
    End Sub
    Private Sub PicAlarmWave_Click(sender As Object, e As EventArgs) Handles PicAlarmWave.Click
        ' Clicking the alarm icon is handled like a click on the Alerts label. The toggle rule
        ' therefore applies, and DoAlrt hides the icon.
        lblMenuClick(lblArlt, e)
    End Sub
    ''' <summary>
    ''' Expects the alert grid layout 0 delete icon, 1 mark icon, 2 rid, 3 rsts, 4 time, 5 detail.
    ''' Rows with rsts "1" get dark text and are counted. All other rows get light gray text. The
    ''' count recomputed from the grid replaces the counter label, with the same 999+ cap as
    ''' DoUpdateAlert.
    ''' </summary>
    Private Sub DoAlrtDgvBold()
        '
        Dim xRowClr As Drawing.Color = Color.White
        Dim xCellStr As String = ""
        Dim xUnRdCnt As Long = 0
        '
        '-- Dgv Row Loop
        For Each xRow As DataGridViewRow In DgvAlrtList.Rows
            xCellStr = xRow.Cells(3).Value.ToString
            If xCellStr = "1" Then xUnRdCnt += 1
            xRowClr = IIf(xCellStr = "1", Color.FromArgb(32, 32, 32), Color.FromArgb(160, 160, 160))
            xRow.Cells(4).Style.ForeColor = xRowClr
            xRow.Cells(4).Style.SelectionForeColor = xRowClr
            xRow.Cells(5).Style.ForeColor = xRowClr
            xRow.Cells(5).Style.SelectionForeColor = xRowClr
        Next
        '
        lblArlt.Text = IIf(xUnRdCnt > 999, "999+", xUnRdCnt)
        '
    End Sub
    ''' <summary>
    ''' Loads all alerts, newest adate first, and hides the rid and rsts columns. If the query does
    ''' not return a positive value, the previous DataSource stays bound. The row colouring and
    ''' counter are refreshed either way.
    ''' </summary>
    Private Sub DoAlrtDgvFill()
        '
        '-- Load Alert Data
        Dim ctDtt As DataTable = Nothing
        Dim xTxSql As String = ""
        xTxSql = ""
        xTxSql += "select rid, rsts, strftime('%Y/%m/%d %H:%M',adate) [ALERT TIME], aname [ALERT DETAIL]" & vbCrLf
        xTxSql += "from alert" & vbCrLf
        xTxSql += "order by adate desc" & vbCrLf
        If MainMod.dbExeDQLxDtt(ctDtt, xTxSql) > 0 Then
            DgvAlrtList.DataSource = ctDtt
            DgvAlrtList.Columns(0).Width = 28
            DgvAlrtList.Columns(1).Width = 28
            DgvAlrtList.Columns(2).Visible = False
            DgvAlrtList.Columns(3).Visible = False
            DgvAlrtList.Columns(4).Width = 102
            DgvAlrtList.Columns(5).Width = 262
        End If
        DoAlrtDgvBold()
        '
    End Sub
    ''' <summary>
    ''' Lists events by descending rid and shows each event's edate, not its next date ndate. The
    ''' layout after loading is 0 delete, 1 edit, 2 RID (hidden), 3 time, 4 type, 5 name. The delete
    ''' confirmation reads cells 3 to 5.
    ''' </summary>
    Private Sub DoEvntDgvFill()
        '
        '-- Load Event Data
        Dim ctDtt As DataTable = Nothing
        Dim xTxSql As String = ""
        xTxSql = ""
        xTxSql += "select e.RID," & vbCrLf
        xTxSql += "strftime('%Y/%m/%d %H:%M',e.edate) [EVENT TIME]," & vbCrLf
        xTxSql += "r.rname || (case when r.rfor = 0 then ' ' || e.edoin || ' ' || r.rtype else '' end) [EVENT TYPE]," & vbCrLf
        xTxSql += "e.ENAME [EVENT NAME]" & vbCrLf
        xTxSql += "from event e, erule r" & vbCrLf
        xTxSql += "where e.erule = r.rid" & vbCrLf
        xTxSql += "order by e.rid desc" & vbCrLf
        If MainMod.dbExeDQLxDtt(ctDtt, xTxSql) > 0 Then
            DgvEvntList.DataSource = ctDtt
            DgvEvntList.Columns(0).Width = 28
            DgvEvntList.Columns(1).Width = 28
            DgvEvntList.Columns(2).Visible = False
            DgvEvntList.Columns(3).Width = 102
            DgvEvntList.Columns(4).Width = 97
            DgvEvntList.Columns(5).Width = 162
        End If
    End Sub
    ''' <summary>
    ''' The alarm icon is cleared even when the click closed the panel. The list is loaded only when
    ''' the panel is open.
    ''' </summary>
    Private Sub DoAlrt()
        '
        Dim ctBlInd As Boolean = False
        '
        PicAlarmWave.Visible = False
        '
        ctBlInd = PnlBox.Visible
        If ctBlInd Then
            '
            lblHead.Text = "Alerts"
            DoAlrtDgvFill()
            PnlAlrtFrm.Visible = True
            '
        End If
        '
    End Sub
    Private Sub DoEvnt()
        '
        Dim ctBlInd As Boolean = False
        '
        ctBlInd = PnlBox.Visible
        If ctBlInd Then
            '
            lblHead.Text = "Events"
            DoEvntDgvFill()
            PnlEvntFrm.Visible = True
            '
        End If
        '
        'End of DoEvnt
    End Sub
    ''' <summary>
    ''' Draws fvCurrMM/fvCurrYY into a 6x7 grid of labels whose first cell is the Sunday strictly
    ''' before the 1st. If the 1st is a Sunday, row 1 therefore shows the whole previous week. Days
    ''' with events are bolded and get a tooltip, and today is underlined. Layout is suspended and
    ''' the timer stopped until Finally.
    ''' </summary>
    Private Sub DoCale()
        '
        Dim ctBlInd As Boolean = False
        '
        ctBlInd = PnlBox.Visible
        If ctBlInd Then
            '
            Dim xRow, xLmt As Integer
            Dim xCol As Integer
            Dim xYYMM As Integer
            Dim xDate As Date
            Dim xEvnt As DataRow
            '
            Dim xLbls As System.Windows.Forms.Label
            Dim xClrsL As Color
            '
            Try
                '
                '-- Turn Off UI Changed Updates
                Me.SuspendLayout()
                '
                '-- Stop Clock Timer
                TmrClock.Enabled = False
                '
                '-- YY-MM int
                xYYMM = (fvCurrYY * 100) + fvCurrMM
                '
                '-- Init DayMth & YrMth Display
                xDate = DateSerial(fvCurrYY, fvCurrMM, 1)
                lblHead.Text = Format(xDate, "MMMM yyyy")
                '
                '-- Start FirmDate Sunday of the week
                xDate = xDate.AddDays(-1)
                ' The year labels hold the adjacent years. YrXXX_Click reads the clicked label's
                ' text back into fvCurrYY.
                YrPrv.Text = fvCurrYY - 1
                YrNxt.Text = fvCurrYY + 1
                Do While xDate.DayOfWeek.ToString.ToLower <> "sunday"
                    xDate = xDate.AddDays(-1)
                Loop
                '
                '-- EventList
                Dim ctDtt As DataTable = Nothing
                Dim xTxSql As String = ""
                xTxSql = ""
                ' Picks events with rule rid <= 18 that start in a month before the one after the
                ' shown month. For shown March 2024 the bound is '202404', so events from 202403
                ' or earlier qualify. The ndate column is a blank placeholder that the loop below
                ' fills with the occurrence date.
                xTxSql += "select r.rid, e.edate, ' ' ndate, strftime('%d',e.edate) EDAY, e.edoin, r.rmulti, r.r4vb,"
                xTxSql += vbCrLf
                xTxSql += "e.ename || ' (' || r.rname || (case when r.rfor = 0 then ' ' || e.edoin || ' ' || r.rtype else '' end) || ')' ENAME"
                xTxSql += vbCrLf
                xTxSql += "from event e, erule r"
                xTxSql += vbCrLf
                xTxSql += "where e.erule = r.rid and r.rid <= 18"
                xTxSql += vbCrLf
                xTxSql += "and strftime('%Y%m',e.edate) < strftime('%Y%m','" & Replace(Format(DateSerial(fvCurrYY, fvCurrMM, 1).AddMonths(1), "yyyy-MM-dd"), "/", "-") & "')"
                xTxSql += vbCrLf
                xTxSql += "order by e.edate"
                xTxSql += vbCrLf
                If MainMod.dbExeDQLxDtt(ctDtt, xTxSql) > 0 Then
                    Dim ctRepDte As Date
                    Dim ctLstDte As Date
                    Dim ctEndDte As Date
                    xLmt = ctDtt.Rows.Count - 1
                    For xNdx = 0 To xLmt
                        xEvnt = ctDtt.Rows(xNdx)
                        ctRepDte = xEvnt("edate")
                        ctLstDte = xEvnt("edate")
                        ctEndDte = DateSerial(fvCurrYY, fvCurrMM, 1).AddMonths(1).AddDays(-1)
                        ' Steps from edate by the rule interval and keeps the last occurrence on
                        ' or before month end. The yyyyMMdd strings compare in date order.
                        ' Example: edate Jan 15, monthly, shown March: Jan 15, Feb 15, Mar 15,
                        ' then Apr 15 stops, so Mar 15 is kept. Only that one date per event is
                        ' marked.
                        Do While Format(ctRepDte, "yyyyMMdd") <= Format(ctEndDte, "yyyyMMdd")
                            ctLstDte = ctRepDte
                            ctRepDte = DateAdd(xEvnt("r4vb"), xEvnt("edoin") * xEvnt("rmulti"), ctRepDte)
                        Loop
                        ' Stored as yyyyMMdd text, so ctDtt.Select below can match it against each
                        ' cell's date string.
                        xEvnt("ndate") = Format(ctLstDte, "yyyyMMdd")
                    Next
                End If
                '
                '-- ShowEvent
                For xRow = 1 To 6 Step 1
                    For xCol = 1 To 7 Step 1
                        '
                        '-- DayStt
                        xLbls = Me.PnlCaleMth.Controls("Day" & xRow.ToString.Trim & xCol.ToString.Trim)
                        ' Days in the shown month are dark gray, except column 1 (Sunday), which
                        ' is red. Days outside the month are very light gray.
                        xLbls.ForeColor = IIf(Format(xDate, "yyyyMM") = xYYMM.ToString, IIf(xCol = 1, Color.FromArgb(255, 64, 64), Color.FromArgb(100, 100, 100)), Color.FromArgb(224, 224, 224))
                        xLbls.Text = xDate.Day
                        If Format(xDate, "yyyyMM") = xYYMM.ToString Then
                            '
                            '-- Aval Events for Date
                            Dim xActvt As String = ""
                            ' All events whose chosen occurrence falls on this day are joined, one
                            ' per line, into the tooltip text.
                            Dim xEvtDy As DataRow() = ctDtt.Select("ndate = '" & Format(xDate, "yyyyMMdd") & "'")
                            xLmt = xEvtDy.Length - 1
                            For xNdx = 0 To xLmt Step 1
                                xEvnt = xEvtDy(xNdx)
                                If xActvt <> "" Then
                                    xActvt += vbCrLf
                                End If
                                xActvt = xActvt & xEvnt("ename")
                            Next xNdx
                            ' Keeps the old font so it can be disposed after a new one is
                            ' assigned.
                            Dim ctFnt As Font = xLbls.Font
                            If xActvt <> "" Then
                                xLbls.Font = New Font(xLbls.Font, FontStyle.Bold)
                                TtRemark.SetToolTip(xLbls, xActvt)
                                xLbls.Cursor = Cursors.Help
                            Else
                                xLbls.Font = New Font(xLbls.Font, FontStyle.Regular)
                                TtRemark.SetToolTip(xLbls, "")
                                xLbls.Cursor = Cursors.Default
                            End If
                            If Not xLbls.Font Is ctFnt Then ctFnt.Dispose()
                            '
                            '-- Aval Today Line
                            If Format(Now, "yyyyMMdd") = Format(xDate, "yyyyMMdd") Then
                                ' Underline is added on top of whichever bold or regular style was
                                ' just set.
                                ctFnt = xLbls.Font
                                xLbls.Font = New Font(xLbls.Font, xLbls.Font.Style Or FontStyle.Underline)
                                If Not xLbls.Font Is ctFnt Then ctFnt.Dispose()
                            End If
                            '
                        End If
                        ' The date advances once per cell, including cells outside the shown
                        ' month.
                        xDate = xDate.AddDays(1)
                        '
                    Next xCol
                Next xRow
                '
                '-- End of Show
                PnlCaleFrm.Visible = True
                '
            Catch ex As Exception
                ' The full exception text is shown, and Finally still restores layout and the
                ' timer.
                MessageBox.Show(ex.ToString, "RentaRen")
            Finally
                Me.ResumeLayout()
                TmrClock.Enabled = True
            End Try
        End If
        '
        'End of DoCale
    End Sub
    ''' <summary>
    ''' Toggles a value named after Application.ProductName under the current user's Run key, set to
    ''' the executable path. If the value is absent it is added. If it is present, it is removed
    ''' only after the user confirms. Any exception, including the key failing to open, shows the
    ''' permissions message.
    ''' </summary>
    Private Sub DoRegw()
        '
        Try
            '
            '-- Stop Clock Time
            TmrClock.Enabled = False
            PnlBox.Visible = False
            '
            '-- Add or Remove Startup Key in Registry
            Dim xKeyRgg As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
            '
            Using xKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(xKeyRgg, True)
                '
                If xKey.GetValue(Application.ProductName) Is Nothing Then
                    xKey.SetValue(Application.ProductName, Application.ExecutablePath)
                    MessageBox.Show("Successfully registered for startup.", "RentaRen")
                Else
                    If MessageBox.Show("Already configured for startup." & vbCrLf & "Are you trying to unregister?", "RentaRen", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        xKey.DeleteValue(Application.ProductName)
                        MessageBox.Show("Successfully unregistered for startup.", "RentaRen")
                    End If
                End If
                '
            End Using
            '
        Catch ex As Exception
            '
            MessageBox.Show("Could not execute the task." & vbCrLf & "Please ensure the reqiured permissions!", "RentaRen")
            '
        Finally
            '
            '-- Start Clock Timer
            TmrClock.Enabled = True
            '
        End Try
        '
        'End of DoRegw
    End Sub

    Private Sub DoHelp()
        '
        PnlBox.Visible = False
        ' Collapses the panel first, then shows the About dialog modally with this window as
        ' owner.
        HelpAbout.ShowDialog(Me)
        '
        'End of DoHelp
    End Sub
    ''' <summary>
    ''' Only collapses the panel. lblMenuClick then shrinks the window to the strip.
    ''' </summary>
    Private Sub DoDock()
        '
        '-- Do Dock Disply
        PnlBox.Visible = False
        '
        'End of DoDock
    End Sub
    ''' <summary>
    ''' End stops the process at once, without the normal form-closing sequence.
    ''' </summary>
    Private Sub DoExit()
        '
        '-- Do Exit App
        End
        '
        'End of DoExit
    End Sub
    Private Sub MthXX_Click(sender As Object, e As EventArgs) Handles Mth01.Click, Mth02.Click, Mth03.Click, Mth04.Click, Mth05.Click, Mth06.Click, Mth07.Click, Mth08.Click, Mth09.Click, Mth10.Click, Mth11.Click, Mth12.Click
        '
        Dim xLabel As Label = CType(sender, Label)
        ' Characters 4 and 5 of "Mth01" to "Mth12" give "01" to "12", which convert implicitly to
        ' the month number. The year is kept as it was.
        fvCurrMM = Mid(xLabel.Name, 4, 2)
        DoCale()
        '
    End Sub
    Private Sub YrXXX_Click(sender As Object, e As EventArgs) Handles YrNxt.Click, YrPrv.Click
        '
        Dim xLabel As Label = CType(sender, Label)
        ' The label's text is a year written by DoCale and converts implicitly to Integer. The
        ' month is kept as it was.
        fvCurrYY = xLabel.Text
        DoCale()
        '
    End Sub
    Private Sub DgvAlrtList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvAlrtList.CellClick
        '
        If e.RowIndex < 0 Then Exit Sub
        '
        Try
            '
            '-- Stop Timer
            TmrClock.Enabled = False
            ' Cell 2 holds the alert rid, which is placed in the shared AvRecID for the SQL below.
            AvRecID = DgvAlrtList.Rows(e.RowIndex).Cells(2).Value
            '
            If e.ColumnIndex = 0 Then
                '-- Del
                MainMod.dbExeDMLxAny("delete from alert where rid = '" & AvRecID & "'")
                ' The row is removed from the grid directly, so no reload is needed.
                DgvAlrtList.Rows.RemoveAt(e.RowIndex)
            Else
                ' Column 1 sets rsts to 1, and a click on any data column sets it to 0. The grid
                ' cell is updated too, so the recolouring below needs no reload.
                If e.ColumnIndex = 1 Then
                    MainMod.dbExeDMLxAny("update alert set rsts = '1' where rid = '" & AvRecID & "'")
                    DgvAlrtList.Rows(e.RowIndex).Cells(3).Value = 1
                Else
                    MainMod.dbExeDMLxAny("update alert set rsts = '0' where rid = '" & AvRecID & "'")
                    DgvAlrtList.Rows(e.RowIndex).Cells(3).Value = 0
                End If
            End If
            '
            DoAlrtDgvBold()
            '
        Catch ex As Exception
            '
        Finally
            TmrClock.Enabled = True
        End Try
        'End of DgvAlrtList_CellClick
    End Sub
    Private Sub DgvAlrtList_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DgvAlrtList.CellMouseEnter
        ' Shows a hand only over the two icon columns of data rows, not over headers.
        DgvAlrtList.Cursor = IIf(e.ColumnIndex <= 1 And e.RowIndex >= 0, Cursors.Hand, Cursors.Default)
    End Sub
    Private Sub DgvEvntList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgvEvntList.CellClick
        '
        If e.RowIndex < 0 Then Exit Sub
        ' Clicks outside the two icon columns are ignored.
        If e.ColumnIndex = 0 Or e.ColumnIndex = 1 Then
            Try
                '
                '-- Stop Timer
                TmrClock.Enabled = False
                ' AvRecID carries the event rid into the delete SQL and into EventMgt.
                AvRecID = DgvEvntList.Rows(e.RowIndex).Cells(2).Value
                '
                If e.ColumnIndex = 0 Then
                    '-- Del
                    Dim xDeleteApm As String
                    xDeleteApm = ""
                    xDeleteApm = xDeleteApm & "Event deleted once can not be recovered back." & vbCrLf
                    xDeleteApm = xDeleteApm & "Are you sure you want to delete the following event?" & vbCrLf & vbCrLf
                    xDeleteApm = xDeleteApm & "Type:" & vbTab & DgvEvntList.Rows(e.RowIndex).Cells(4).Value & vbCrLf
                    xDeleteApm = xDeleteApm & "Name:" & vbTab & DgvEvntList.Rows(e.RowIndex).Cells(5).Value & vbCrLf
                    xDeleteApm = xDeleteApm & "Time:" & vbTab & DgvEvntList.Rows(e.RowIndex).Cells(3).Value & vbCrLf
                    If MessageBox.Show(xDeleteApm, "RentaRen", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        MainMod.dbExeDMLxAny("delete from event where rid = '" & AvRecID & "'")
                        DoEvntDgvFill()
                    End If
                Else
                    If e.ColumnIndex = 1 Then
                        ' The list is reloaded after the modal dialog closes, whether or not
                        ' anything changed.
                        EventMgt.ShowDialog(Me)
                        DoEvntDgvFill()
                    End If
                End If
                '
            Catch ex As Exception
                '
            Finally
                TmrClock.Enabled = True
            End Try
        End If
        'End of DgvEvntList_CellClick
    End Sub
    Private Sub DgvEvntList_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DgvEvntList.CellMouseEnter
        DgvEvntList.Cursor = IIf(e.ColumnIndex <= 1 And e.RowIndex >= 0, Cursors.Hand, Cursors.Default)
    End Sub
    Private Sub lblEvntAdd_Click(sender As Object, e As EventArgs) Handles lblEvntAdd.Click
        '
        '-- Stop Clock Timer
        TmrClock.Enabled = False
        ' Cleared before showing EventMgt. The edit path sets it to a row's rid before showing the
        ' same dialog.
        AvRecID = ""
        '
        EventMgt.ShowDialog(Me)
        '
        '-- Start Clock Timer
        DoEvntDgvFill()
        TmrClock.Enabled = True
        'End Of lblEvntAdd_Click
    End Sub
    Private Sub lblAlrtDelAll_Click(sender As Object, e As EventArgs) Handles lblAlrtDelAll.Click
        '
        '-- delete all alerts
        TmrClock.Enabled = False
        '
        Dim ctAlertApn As String = ""
        ctAlertApn += "Alerts deleted once can not be recovered back." & vbCrLf
        ctAlertApn += "Are you sure you want to delete all the alerts?" & vbCrLf
        If MessageBox.Show(ctAlertApn, "RentaRen", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            MainMod.dbExeDMLxAny("delete from alert")
            ' Vacuum runs through dbExeDMLxCmt after the bulk delete.
            MainMod.dbExeDMLxCmt("vacuum")
            DoAlrtDgvFill()
        End If
        '
        TmrClock.Enabled = True
        '
        '-- End of lblAlrtDelAll_Click
    End Sub

    Private Sub lblAlrtDelOld_Click(sender As Object, e As EventArgs) Handles lblAlrtDelOld.Click
        '
        '-- delete alerts but for the day
        TmrClock.Enabled = False
        '
        Dim ctAlertApn As String = ""
        ctAlertApn += "Alerts deleted once can not be recovered back." & vbCrLf
        ctAlertApn += "Are you sure you want to delete all alerts but today?" & vbCrLf
        If MessageBox.Show(ctAlertApn, "RentaRen", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Keeps only alerts whose adate falls on today's local date, comparing the date part
            ' of each as text.
            MainMod.dbExeDMLxAny("delete from alert where strftime('%Y/%m/%d',adate) <> strftime('%Y/%m/%d','now','localtime')")
            MainMod.dbExeDMLxCmt("vacuum")
            DoAlrtDgvFill()
        End If
        '
        TmrClock.Enabled = True
        '
        '-- End of lblAlrtDelOld_Click
    End Sub

    Private Sub lblTime_Click(sender As Object, e As EventArgs) Handles lblTime.Click

    End Sub
End Class
