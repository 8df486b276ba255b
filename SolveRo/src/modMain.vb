''' <summary>
''' The program's globals, its error log and its start. The list strings are filled by the Fill_*
''' routines of modDataCollection; SEND_MESS_STRING holds the command the send window sends.
''' </summary>
Module modMain
    Public APP_KEY As String = "SolveRo"
    Public APP_PATH As String = My.Application.Info.DirectoryPath
    Public LANG_NAME As String = "english.ini"
    Public RSSqlConn As New ADODB.Connection
    Public SEND_MESS_STRING As String = ""
    Public UALLOW_SITE_URL As String = ""
    Public UBLOCK_SITE_URL As String = ""
    Public POPUP_SITE_URL As String = ""
    Public WATCH_WEBSITE As String = ""
    Public SYS_KEYWORD As String = ""
    Public PLAYER_PROGRAM As String = ""
    Public GAME_PROGRAM As String = ""
    Public BLOCK_KEYWORD As String = ""

    ''' <summary>
    ''' Appends one line to ErrorLog.txt in APP_PATH: the time, the error's number and description, and
    ''' where it was raised. A log that can't be written is left alone.
    ''' </summary>
    Public Sub AddErrorLog(ByVal ErrObj As ErrObject, ByVal strWhere As String)
        Try
            IO.File.AppendAllText(IO.Path.Combine(APP_PATH, "ErrorLog.txt"), Now & vbTab & ErrObj.Number & vbTab & ErrObj.Description & vbTab & strWhere & vbCrLf)
        Catch
        End Try
    End Sub

    ''' <summary>Runs new SQL on RSSqlConn with its values as parameters, bound in order to its '?' marks.</summary>
    Public Sub ExecuteSQL(ByVal strSQL As String, ByVal ParamArray Values() As Object)
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = RSSqlConn
        cmd.CommandText = strSQL
        cmd.Execute(, Values)
    End Sub

    ''' <summary>
    ''' Runs once at start, while the splash shows: reads the language file in use, opens the database
    ''' named by the ConnectionString setting (creating it on first start) and registers the program.
    ''' </summary>
    Public Sub StartUp()
        On Error Resume Next
        LANG_NAME = My_GetSetting(APP_KEY, "Settings", "Language", "english.ini")
        RSSqlConn.Open(My_GetSetting(APP_KEY, "Settings", "ConnectionString", "Data Source=" & IO.Path.Combine(APP_PATH, "SolveRo.db")))
        If Err.Number <> 0 Then AddErrorLog(Err, "StartUp:modMain") : Err.Clear()
        Dim rsGroup As New ADODB.Recordset
        rsGroup.Open("Select * from tblPC_Group", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        ' A new database has no tables yet.
        If Err.Number <> 0 Then Err.Clear() : CREATE_DATABASE()
        rsGroup.Close()
        SetStartp()
        SetUnsinstall()
        Add_SQlServer_IN_WindowsFirewall()
        Add_Server_IN_WindowsFirewall()
    End Sub
End Module
