''' <summary>
''' Exercises the program's database helpers in MainMod directly on a fresh database file, with no
''' window shown. One test checks the rules the setup seeds and that running the setup again keeps
''' existing rows; the other checks that a failing statement batch returns -1 and leaves no partial
''' write.
''' </summary>
Public Class DataTests
    <Fact>
    Public Sub FreshDatabaseGetsItsTablesAndRulesOnce()
        RunUi(Sub()
                  NewDatabase()
                  Dim ctRule = Rows("select rid, rname, rtype from erule where rfor = 1 order by rid")
                  ' Nine fixed rules, rids 10 to 18, come back in order; rids compare as text.
                  Assert.Equal({"10", "11", "12", "13", "14", "15", "16", "17", "18"}, ctRule.Cast(Of DataRow).Select(Function(r) r("rid")))
                  ' Skipping the first five leaves the last four, so rid 18 is Weekly.
                  Assert.Equal({"Quarterly", "Monthly", "Fortnightly", "Weekly"}, ctRule.Cast(Of DataRow).Skip(5).Select(Function(r) r("rname")))
                  Dim ctUnit = Rows("select rid, rname, rtype from erule where rfor = 0 order by rid")
                  ' The three unit rules join as rid, rname and rtype, so 21 reads as Every
                  ' minute.
                  Assert.Equal({"19 Every day", "20 Every hour", "21 Every minute"}, ctUnit.Cast(Of DataRow).Select(Function(r) r("rid") & " " & r("rname") & " " & r("rtype")))
                  ' dual must hold exactly one row.
                  Assert.Equal(1, Rows("select * from dual").Count)
                  ' No rsts is given, so the check below sees the column's default.
                  Exec("insert into alert(aname, adate) values ('Kept', '2026-01-01 08:00')")
                  ' Running the setup a second time must neither fail nor wipe the alert added
                  ' above.
                  RentaRen.MainMod.dbExeDDLxIni()
                  Assert.Equal(1L, Rows("select rsts from alert where aname = 'Kept'")(0)(0))
              End Sub)
    End Sub

    <Fact>
    Public Sub FailedStatementReturnsMinusOneAndKeepsNothing()
        RunUi(Sub()
                  NewDatabase()
                  ' Two statements run as one batch; the second reuses rid 10, which the fresh
                  ' database already holds, and the whole call returns -1.
                  Assert.Equal(-1L, RentaRen.MainMod.dbExeDMLxAny("insert into alert(aname, adate) values ('Lost', '2026-01-01 08:00');" & vbCrLf & "insert into erule(rid) values ('10')"))
                  ' The first insert is gone too, undone along with the failed one.
                  Assert.Equal(0, Rows("select * from alert").Count)
                  '-- A file that is no database: the transaction never begins
                  For Each xFile As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*RentaRen.nfo")
                      IO.File.WriteAllText(xFile, New String("x"c, 4096))
                  Next
                  ' Even a plain delete then returns -1.
                  Assert.Equal(-1L, RentaRen.MainMod.dbExeDMLxAny("delete from alert"))
              End Sub)
    End Sub
End Class
