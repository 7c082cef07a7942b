' Wraps SQLite access for the app, with each helper opening a fresh connection to the database
' file in the executable's directory, running one statement, disposing everything and returning -1
' instead of throwing. Query results come into a DataTable through dbExeDQLxDtt, and dbExeDQLxCmb
' turns them into combo box items. Main makes sure the schema exists and then starts the main
' window.
Imports System.Data.SQLite

Module MainMod

  ' ---------------------------------
  Public Function dbExeDMLxAny(ByVal vdbSmt As String) As Long
    Dim cn As SQLiteConnection = Nothing
    Dim cmd As SQLiteCommand = Nothing
    Dim tn As SQLiteTransaction = Nothing
    Dim RowCnt As Long = 0
    Try
      cn = New SQLiteConnection(dbGetConStr)
      cn.Open()
      tn = cn.BeginTransaction()
      cmd = cn.CreateCommand
      cmd.Transaction = tn

      cmd.CommandType = CommandType.Text
      cmd.CommandText = vdbSmt
      RowCnt = cmd.ExecuteNonQuery
      tn.Commit()
    Catch ex As Exception
      RowCnt = -1
      If Not tn Is Nothing Then
        tn.Rollback()
      End If
    Finally
      If Not tn Is Nothing Then
        tn.Dispose()
      End If
      If Not cmd Is Nothing Then
        cmd.Dispose()
      End If
      If Not cn Is Nothing Then
        cn.Dispose()
      End If
    End Try

    Return RowCnt
  End Function

  ' ---------------------------------
  Public Function dbExeDMLxCmt(ByVal vdbSmt As String) As Long
    Dim cn As SQLiteConnection = Nothing
    Dim cmd As SQLiteCommand = Nothing
    Dim RowCnt As Long = 0
    Try
      cn = New SQLiteConnection(dbGetConStr)
      cn.Open()
      cmd = cn.CreateCommand
      cmd.CommandType = CommandType.Text
      cmd.CommandText = vdbSmt
      RowCnt = cmd.ExecuteNonQuery
    Catch ex As Exception
      RowCnt = -1
    Finally
      If Not cmd Is Nothing Then
        cmd.Dispose()
      End If
      If Not cn Is Nothing Then
        cn.Dispose()
      End If
    End Try

    Return RowCnt
  End Function


  ''' <summary>
  ''' Returns 1 on success however many rows came back, and returns -1 with the table set to Nothing
  ''' on failure, so callers can use it as a probe.
  ''' </summary>
  Public Function dbExeDQLxDtt(ByRef vdtTab As DataTable, _
                               ByVal vdbQry As String) As Long

    Dim RowCnt As Long = 0
    Dim cn As SQLiteConnection = Nothing
    Dim da As SQLiteDataAdapter = Nothing
    Dim cmd As SQLiteCommand = Nothing

    Try
      cn = New SQLiteConnection(dbGetConStr)
      cmd = cn.CreateCommand
      cmd.CommandText = vdbQry
      cmd.CommandType = CommandType.Text

      cn.Open()

      da = New SQLiteDataAdapter(cmd)
      vdtTab = New DataTable()
      da.Fill(vdtTab)

      RowCnt = 1
    Catch ex As Exception
      vdtTab = Nothing
      RowCnt = -1
    Finally
      If Not da Is Nothing Then
        da.Dispose()
      End If
      If Not cmd Is Nothing Then
        cmd.Dispose()
      End If
      If Not cn Is Nothing Then
        cn.Dispose()
      End If
    End Try

    Return RowCnt
  End Function

  ''' <summary>
  ''' The query's first column supplies the value and its second the display text; with a single
  ''' column, both come from column 0.
  ''' </summary>
  Public Function dbExeDQLxCmb(ByRef vdbObj As ComboBox, ByVal vdbQry As String) As Long
    Dim RowCnt As Long = 0
    Dim dt As DataTable = Nothing
    Try

      dbExeDQLxDtt(dt, vdbQry)
      ' If the query failed, dt is Nothing and this With block throws, which lands in the Catch
      ' and returns -1.
      With dt

        Dim ColCod As Integer = 0
        Dim ColDsp As Integer = 0
        If .Columns.Count > 1 Then ColDsp = 1
        Dim vrowcnt As Long = .Rows.Count - 1

        Dim vlscmbobj As List(Of CmbItem) = New List(Of CmbItem)
        Dim vind As Long = 0

        vdbObj.Items.Clear()

        Dim v_vl As String = .Columns(ColDsp).ColumnName
        Dim v_dv As String = .Columns(ColDsp).ColumnName

        ' A header item such as "-Name-", built from the display column's name, goes ahead of the
        ' data rows.
        vlscmbobj.Add(New CmbItem("-" + v_vl + "-", "-" + v_dv + "-"))
        For vind = 0 To vrowcnt
          v_vl = .Rows(vind)(ColCod)
          v_dv = .Rows(vind)(ColDsp)
          vlscmbobj.Add(New CmbItem(v_vl, v_dv))
        Next
        vdbObj.DisplayMember = CmbItem.DisplayMember
        vdbObj.ValueMember = CmbItem.ValueMember
        vdbObj.DataSource = vlscmbobj
      End With

      RowCnt = 1
    Catch ex As Exception
      RowCnt = -1
    Finally
      If Not dt Is Nothing Then
        dt.Dispose()
      End If
    End Try
    Return RowCnt
  End Function
    Private Function dbGetConStr() As String
        Dim vrstrBDir As String = AppDomain.CurrentDomain.BaseDirectory.ToString
        Dim vrtCnStr As String = "data source = " + vrstrBDir + "\RentaRen.nfo"
        Return vrtCnStr
    End Function

    ''' <summary>
    ''' Runs RentaRen.sql, the schema beside the exe, when the database lacks its tables.
    ''' </summary>
    Public Sub dbExeDDLxIni()
        Dim ctDtt As DataTable = Nothing
        ' Any failure of this probe, not only a missing erule table, makes the script run.
        If dbExeDQLxDtt(ctDtt, "select rid from erule") < 0 Then
            dbExeDMLxAny(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RentaRen.sql")))
        End If
    End Sub

    Public Sub Main()
        '-- Make the Tables on First Start
        dbExeDDLxIni()
        Application.Run(MainWin)
    End Sub

End Module
