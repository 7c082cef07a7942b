Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

'-- Test helpers: the program's forms live on one thread, as My.Forms keeps a default instance a thread
Friend Module Ui
    Private ReadOnly fvWork As New BlockingCollection(Of Action)
    Private fvThread As Thread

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
                       Catch ex As Exception
                           ctErr = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                       Finally
                           For Each xFrm As Form In Application.OpenForms.Cast(Of Form).ToList()
                               xFrm.Dispose()
                           Next
                           ctDone.Set()
                       End Try
                   End Sub)
        ctDone.Wait()
        If ctErr IsNot Nothing Then ctErr.Throw()
    End Sub

    '-- A fresh database made the program's way, then MainWin shown as Main shows it
    Friend Function NewMainWin() As RentaRen.MainWin
        For Each xFile As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*RentaRen.nfo")
            IO.File.Delete(xFile)
        Next
        RentaRen.MainMod.dbExeDDLxIni()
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

    '-- A click as a user makes it, raised by the control itself
    Friend Sub Click(ByVal vCtl As Control)
        vCtl.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vCtl, {EventArgs.Empty})
        Application.DoEvents()
    End Sub
End Module
