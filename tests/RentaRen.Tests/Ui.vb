Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

'-- The tests share the database file beside them, so they run one at a time
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'-- Test helpers: the program's forms live on one thread, as My.Forms keeps a default instance a thread
Friend Module Ui
    Private ReadOnly fvWork As New BlockingCollection(Of Action)
    Private fvThread As Thread
    Private fvDlgTmr As Windows.Forms.Timer
    Private fvDlgErr As Runtime.ExceptionServices.ExceptionDispatchInfo

    '-- Runs vAct on the one UI thread and rethrows what it throws
    Friend Sub RunUi(ByVal vAct As Action)
        If fvThread Is Nothing Then
            fvThread = New Thread(Sub()
                                      For Each xAct As Action In fvWork.GetConsumingEnumerable()
                                          xAct()
                                      Next
                                  End Sub)
            fvThread.IsBackground = True
            fvThread.SetApartmentState(ApartmentState.STA)
            fvThread.Start()
        End If
        Dim ctErr As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim ctDone As New ManualResetEventSlim
        fvWork.Add(Sub()
                       Try
                           vAct()
                           If fvDlgErr IsNot Nothing Then fvDlgErr.Throw()
                       Catch ex As Exception
                           ctErr = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                       Finally
                           fvDlgErr = Nothing
                           If fvDlgTmr IsNot Nothing Then fvDlgTmr.Dispose()
                           For Each xFrm As Form In Application.OpenForms.Cast(Of Form).ToList()
                               xFrm.Dispose()
                           Next
                           ctDone.Set()
                       End Try
                   End Sub)
        ctDone.Wait()
        If ctErr IsNot Nothing Then ctErr.Throw()
    End Sub

    '-- A fresh database, made the program's way
    Friend Sub NewDatabase()
        For Each xFile As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*RentaRen.nfo")
            IO.File.Delete(xFile)
        Next
        RentaRen.MainMod.dbExeDDLxIni()
    End Sub

    '-- MainWin shown on a fresh database as Main shows it
    Friend Function NewMainWin() As RentaRen.MainWin
        NewDatabase()
        Dim ctWin As RentaRen.MainWin = RentaRen.My.MyProject.Forms.MainWin
        ctWin.Show()
        Application.DoEvents()
        Return ctWin
    End Function

    '-- Pumps messages, so timers tick, until vCond holds; fails after vSecs seconds
    Friend Sub WaitFor(ByVal vCond As Func(Of Boolean), ByVal vSecs As Integer)
        Dim ctEnd As Date = Now.AddSeconds(vSecs)
        Do Until vCond()
            Assert.True(Now < ctEnd, "timed out")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    '-- Acts on the next dialog the program opens, as a person would, while the program waits in it
    Friend Sub OnDialog(ByVal vAct As Action(Of Form))
        Dim ctTmr As New Windows.Forms.Timer With {.Interval = 50}
        fvDlgTmr = ctTmr
        AddHandler ctTmr.Tick, Sub()
                                   Dim ctDlg As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None)
                                   If ctDlg Is Nothing Then Exit Sub
                                   ctTmr.Dispose()
                                   Try
                                       vAct(ctDlg)
                                   Catch ex As Exception
                                       fvDlgErr = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                       ctDlg.Dispose()
                                   End Try
                               End Sub
        ctTmr.Start()
    End Sub

    '-- Presses the dialog's button that reads vText
    Friend Sub Press(ByVal vDlg As Form, ByVal vText As String)
        Dim ctBtn As Button = Nothing
        For Each xCtl As Control In vDlg.Controls
            If TypeOf xCtl Is Button AndAlso xCtl.Text.Replace("&", "") = vText Then ctBtn = xCtl
        Next
        Assert.True(ctBtn IsNot Nothing, "no button " & vText)
        ctBtn.PerformClick()
    End Sub

    '-- A click on a grid cell, raised by the grid itself
    Friend Sub CellClick(ByVal vDgv As DataGridView, ByVal vCol As Integer, ByVal vRow As Integer)
        vDgv.GetType().GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vDgv, {New DataGridViewCellEventArgs(vCol, vRow)})
    End Sub

    '-- The program's own helpers read and write the database
    Friend Function Rows(ByVal vSql As String) As DataRowCollection
        Dim ctDtt As DataTable = Nothing
        Assert.Equal(1L, RentaRen.MainMod.dbExeDQLxDtt(ctDtt, vSql))
        Return ctDtt.Rows
    End Function

    Friend Sub Exec(ByVal vSql As String)
        Assert.True(RentaRen.MainMod.dbExeDMLxAny(vSql) > 0, vSql)
    End Sub

    '-- A click as a user makes it, raised by the control itself. No DoEvents here: inside a dialog it
    '-- would take the message that ends Mono's modal loop.
    Friend Sub Click(ByVal vCtl As Control)
        vCtl.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vCtl, {EventArgs.Empty})
    End Sub
End Module
