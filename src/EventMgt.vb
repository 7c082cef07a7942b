''' <summary>
''' A form that creates or edits one scheduled event row. On load it fills the rule dropdown from
''' erule rows with rfor = 1 plus an added "99" Every entry, and when AvRecID is set it loads that
''' event into the controls. Choosing "99" shows a count box and a unit dropdown filled from rfor =
''' 0 rules. Saving runs IsValid, which gathers messages in the shared fvErr field. It then rolls
''' the start date forward by the rule's step until it is not before now, and writes both dates, the
''' name, the rule and the count with an insert, or with an update keyed on AvRecID.
''' </summary>
Public Class EventMgt
    Private fvErr As String
    ''' <summary>
    ''' Every check runs even after one fails, so all messages pile up in fvErr, one per line. The
    ''' result is True only when no check fired.
    ''' </summary>
    Private Function IsValid() As Boolean
        IsValid = True
        fvErr = ""
        If Len(Trim(TxtName.Text)) < 3 Then
            IsValid = False
            If fvErr <> "" Then fvErr += vbCrLf
            fvErr += "Event name should be 3 char or more"
        End If
        If DdlType1st.SelectedValue = "-select-" Then
            IsValid = False
            If fvErr <> "" Then fvErr += vbCrLf
            fvErr += "Event type is required"
        ElseIf DdlType1st.SelectedValue = "99" Then
            ' Val yields 0 for blank or non-numeric text, so an empty count fails here too.
            If Val(Trim(TxtTypeVal.Text)) = 0 Then
                IsValid = False
                If fvErr <> "" Then fvErr += vbCrLf
                fvErr += "Event reccurance in number is required"
            End If
            If DdlTypeArg.SelectedValue = "-select-" Then
                IsValid = False
                If fvErr <> "" Then fvErr += vbCrLf
                fvErr += "Event reccurance type is required"
            ElseIf Val(TxtTypeVal.Text) < 10 And DdlTypeArg.SelectedValue = "21" Then
                IsValid = False
                If fvErr <> "" Then fvErr += vbCrLf
                fvErr += "Event reccurance should be 10 minute or more"
            End If
        End If
    End Function
    Private Sub EventMgt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fvSQL As String
        Me.Left = MainWin.Left + 0
        Me.Top = MainWin.Top + 0
        fvSQL = ""
        fvSQL += "select rid, rname [select] from erule where rfor = 1" & vbCrLf
        fvSQL += "union all select '99', 'Every' from dual"
        dbExeDQLxCmb(DdlType1st, fvSQL)
        ' An empty AvRecID means a new event, and the picker starts at today's midnight.
        If AvRecID = "" Then
            DtpTime.Value = DateSerial(Now.Year, Now.Month, Now.Day)
        Else
            fvSQL = "select" & vbCrLf
            ' A stored rule with rfor = 0 is a unit, so it shows as "99" in the first dropdown,
            ' while rid2 keeps the unit for the second.
            fvSQL += "case when r.rfor = 0 then '99' else r.rid end rid1," & vbCrLf
            fvSQL += "r.rid rid2, e.edate, e.ename, e.edoin" & vbCrLf
            fvSQL += "from event e, erule r" & vbCrLf
            ' Quotes in the id are doubled so the SQL string literal stays intact.
            fvSQL += "where e.erule = r.rid and e.rid = '" & Replace(AvRecID, "'", "''") & "'" & vbCrLf
            Dim fvDttX As DataTable = Nothing
            If dbExeDQLxDtt(fvDttX, fvSQL) > 0 Then
                Dim fvDrwX As DataRow = fvDttX.Rows(0)
                TxtName.Text = fvDrwX.Item("ename")
                DtpTime.Value = fvDrwX.Item("edate")
                DdlType1st.SelectedValue = fvDrwX.Item("rid1")
                ' The count and unit are restored only for Every events, since fixed rules are
                ' saved with a count of 1.
                If fvDrwX.Item("rid1") = "99" Then
                    TxtTypeVal.Text = fvDrwX.Item("edoin")
                    DdlTypeArg.SelectedValue = fvDrwX.Item("rid2")
                End If
                fvDrwX = Nothing
            End If
        End If
    End Sub
    Private Sub lblEvntBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEvntBack.Click
        DoExit()
    End Sub

    Private Sub lblEvntSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEvntSave.Click
        ' Focus moves to the name box and pending messages are processed before the fields are
        ' read.
        TxtName.Focus()
        Application.DoEvents()
        If Not IsValid() Then
            MessageBox.Show(fvErr, "RentaRen")
        Else
            Dim fvDatX As String
            Dim fvNamX As String = Replace(TxtName.Text, "'", "''").Trim
            ' Fixed rules use their own id with a step count of 1, while Every uses the unit id
            ' and the typed count.
            Dim fvRuleX As String = IIf(DdlType1st.SelectedValue <> "99", DdlType1st.SelectedValue, DdlTypeArg.SelectedValue)
            Dim fvValuX As String = IIf(DdlType1st.SelectedValue <> "99", 1, TxtTypeVal.Text)
            Dim fvDatY As Date = DtpTime.Value
            ' Adds whole steps until the date is not earlier than now, which gives ndate. For
            ' example, a start at 09:00 two days back with rule "19" and count 1 stops at the
            ' first daily 09:00 that is not in the past.
            While fvDatY < Now
                Select Case fvRuleX
                    ' Ids 10 to 14 all step by whole years.
                    Case "10", "11", "12", "13", "14"
                        fvDatY = fvDatY.AddYears(fvValuX)
                    Case "15"
                        fvDatY = fvDatY.AddMonths(fvValuX * 3)
                    Case "16"
                        fvDatY = fvDatY.AddMonths(fvValuX)
                    Case "17"
                        fvDatY = fvDatY.AddDays(fvValuX * 14)
                    Case "18"
                        fvDatY = fvDatY.AddDays(fvValuX * 7)
                    Case "19"
                        fvDatY = fvDatY.AddDays(fvValuX)
                    Case "20"
                        fvDatY = fvDatY.AddHours(fvValuX)
                    Case "21"
                        fvDatY = fvDatY.AddMinutes(fvValuX)
                End Select
            End While
            ' Both dates are written as "yyyy-MM-dd HH:mm" text, so seconds are dropped. edate
            ' keeps the picked start and ndate the next occurrence.
            Dim fvDatN As String = Replace(Format(fvDatY, "yyyy-MM-dd HH:mm"), "/", "-")
            fvDatX = Replace(Format(DtpTime.Value, "yyyy-MM-dd HH:mm"), "/", "-")
            Dim fvSQL As String = ""
            If AvRecID = "" Then
                fvSQL += "insert into" & vbCrLf
                fvSQL += "event(edate, ndate, ename, erule, edoin)" & vbCrLf
                fvSQL += "values" & vbCrLf
                fvSQL += "('" & fvDatX & "'" & vbCrLf
                fvSQL += ",'" & fvDatN & "'" & vbCrLf
                fvSQL += ",'" & fvNamX & "'" & vbCrLf
                fvSQL += ",'" & fvRuleX & "'" & vbCrLf
                fvSQL += ",'" & fvValuX & "'" & vbCrLf
                fvSQL += ")" & vbCrLf
            Else
                fvSQL += "update event set edate = '" & fvDatX & "'" & vbCrLf
                fvSQL += ",ndate = '" & fvDatN & "'" & vbCrLf
                fvSQL += ",ename = '" & fvNamX & "'" & vbCrLf
                fvSQL += ",erule = '" & fvRuleX & "'" & vbCrLf
                fvSQL += ",edoin = '" & fvValuX & "'" & vbCrLf
                fvSQL += "where rid = '" & Replace(AvRecID, "'", "''") & "'" & vbCrLf
            End If
            ' A result below 1 counts as a failed save, and the form closes either way.
            If 1 > dbExeDMLxAny(fvSQL) Then
                MessageBox.Show("Could not save!", "RentaRen")
            End If
            DoExit()
        End If
    End Sub

    ''' <summary>
    ''' Shared by Back and Save, this closes the form and then disposes it.
    ''' </summary>
    Private Sub DoExit()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub TxtTypeVal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtTypeVal.KeyPress
        Debug.Print(e.KeyChar)
        ' Only digits and backspace (Chr(8)) get through. Any other key becomes Chr(0) and is
        ' ignored.
        If InStr("0123456789" & Chr(8), e.KeyChar) < 1 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub DdlType1st_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DdlType1st.SelectedIndexChanged
        ' Every reloads the unit list from rfor = 0 rules in descending id order. Other choices
        ' hide the count and unit, and saving then ignores them.
        If DdlType1st.SelectedValue = "99" Then ' Every
            Dim fvSQLx As String = ""
            fvSQLx += "select rid, rtype [select] from erule where rfor = 0 order by rid desc"
            dbExeDQLxCmb(DdlTypeArg, fvSQLx)
            DdlTypeArg.Visible = True
            TxtTypeVal.Visible = True
        Else
            DdlTypeArg.Visible = False
            TxtTypeVal.Visible = False
        End If
    End Sub
End Class
