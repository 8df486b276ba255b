' Helpers that read and write application settings under HKEY_LOCAL_MACHINE\SOFTWARE, register the
' program to run at logon, set its uninstall command, toggle the Winlogon multiple-session flag,
' add Windows Firewall exceptions and end processes by name. Every routine opens its own registry
' key, writes and closes it, so no state is shared between calls beyond the globals APP_PATH,
' APP_KEY and LANG_NAME. Most routines use On Error Resume Next and check Err once at the end,
' passing the last error to AddErrorLog with the routine's name. Add_SQlServer_IN_WindowsFirewall
' stores a path through My_SaveSetting.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32.Registry


Module modAPI_FUNCTION
#Region "Registry settings"
    ''' <summary>
    ''' Returns the stored string, or writes DefaultValue as the new value and returns it when
    ''' nothing is stored, so a first read also seeds the setting.
    ''' </summary>
    Function My_GetSetting(ByVal Appname As String, ByVal Section As String, ByVal Key As String, Optional ByVal DefaultValue As Object = Nothing) As String
        Dim reg2 As Microsoft.Win32.RegistryKey = Nothing
        Try
            ' OpenSubKey opens read-only and returns Nothing for a missing key. Either a
            ' missing key or the SetValue below throws, so the Catch closes the read-only
            ' handle and does the actual write through CreateSubKey.
            reg2 = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\" & Appname & "\" & Section)
            Dim n As Object = reg2.GetValue(Key)
            If n IsNot Nothing Then
                My_GetSetting = n.ToString
            Else
                ' CStr(Nothing) gives an empty string, so omitting DefaultValue stores and returns
                ' "".
                reg2.SetValue(Key, CStr(DefaultValue), Microsoft.Win32.RegistryValueKind.String)
                My_GetSetting = CStr(DefaultValue)
            End If
            reg2.Close()
        Catch exp As Exception
            If reg2 IsNot Nothing Then reg2.Close()
            Dim reg1 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\" & Appname & "\" & Section)
            reg1.SetValue(Key, CStr(DefaultValue), Microsoft.Win32.RegistryValueKind.String)
            My_GetSetting = CStr(DefaultValue)
            reg1.Close()
        End Try
    End Function

    ''' <summary>
    ''' Writes Setting as a REG_SZ value under HKLM\SOFTWARE\Appname\Section, creating missing keys,
    ''' and always returns "" because no return type is declared.
    ''' </summary>
    Function My_SaveSetting(ByVal Appname As String, ByVal Section As String, ByVal Key As String, ByVal Setting As String)
        On Error Resume Next
        Dim reg As Microsoft.Win32.RegistryKey
        My_SaveSetting = ""
        reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\" & Appname & "\" & Section)
        reg.SetValue(Key, Setting, Microsoft.Win32.RegistryValueKind.String)
        reg.Close()
        ' Err still holds the most recent error raised by any of the three steps above, so a
        ' single check covers them all.
        If Err.Number <> 0 Then AddErrorLog(Err, "My_SaveSetting:modAPI_FUNCTION")
    End Function
#End Region

#Region "StartMonitorOnStartUp"
    Public Sub SetStartp()
        On Error Resume Next
        Const strNullTerminator As String = vbNullChar
        ' The Run value is the executable's full path followed by the WinRun argument, so the
        ' started program can tell it was launched at logon.
        Dim strStartupValue As String = My.Application.Info.DirectoryPath & "\" & My.Application.Info.AssemblyName & ".exe WinRun" & strNullTerminator
        Dim strKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"
        Dim regK As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(strKey, True)
        ' The value is named after the application title, so calling this again overwrites the
        ' same entry rather than adding a second one.
        regK.SetValue(My.Application.Info.Title, strStartupValue)
        regK.Close()
        If Err.Number <> 0 Then AddErrorLog(Err, "SetStartp:modAPI_FUNCTION")
    End Sub
    Public Sub SetUnsinstall()
        On Error Resume Next
        ' Leaves the uninstall entry alone unless the uninstaller file is present.
        If Not IO.File.Exists(APP_PATH & "\rsuninstall.exe") Then Exit Sub
        Dim strKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Responsible Surfing Server_is1"
        Dim RegK As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(strKey, True)
        ' Only an existing uninstall key is updated; the key is never created here.
        If RegK Is Nothing Then Exit Sub
        RegK.SetValue("UninstallString", APP_PATH & "\rsuninstall.exe")
        RegK.Close()
        If Err.Number <> 0 Then AddErrorLog(Err, "SetUnsinstall:modAPI_FUNCTION")
    End Sub
#End Region

#Region "DisableUserSwitch"
    Public Sub DisableUserSwitch()
        On Error Resume Next
        Dim RegK As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon\", True)
        ' An Integer argument makes SetValue store a REG_DWORD; 0 here clears the flag that
        ' EnableUserSwitch sets to 1.
        RegK.SetValue("AllowMultipleTSSessions", 0)
        RegK.Close()
        If Err.Number <> 0 Then AddErrorLog(Err, "DisableUserSwitch:modAPI_FUNCTION")
    End Sub
#End Region

#Region "EnableUserSwitch"
    Public Sub EnableUserSwitch()
        On Error Resume Next
        Dim RegK As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon\", True)
        ' Mirror of DisableUserSwitch, writing 1 to the same value.
        RegK.SetValue("AllowMultipleTSSessions", 1)
        RegK.Close()
        If Err.Number <> 0 Then AddErrorLog(Err, "EnableUserSwitch:modAPI_FUNCTION")
    End Sub
#End Region

#Region "ParentURL"
    Public Property ParentURL() As String
        Get
            ' InStr returns the 1-based position of the match, and any non-zero position converts
            ' to True.
            If InStr(1, LANG_NAME, "english.ini") Then
                Return "http://www.product-home.example/"
            Else
                Return "http://www.regional-home.example/"
            End If
        End Get
        Set(ByVal value As String)

        End Set
    End Property
#End Region

#Region "Add_SQlServer_IN_WindowsFirewall"
    Public Sub Add_SQlServer_IN_WindowsFirewall()
        On Error Resume Next
        Dim SqlDir As String = ""
        Dim rk As Microsoft.Win32.RegistryKey
        rk = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server\MSSQL.1\Setup", True)
        ' A missing key or value leaves SqlDir as "" or Nothing, and VB compares Nothing equal to
        ' "", so both blocks below are skipped.
        SqlDir = rk.GetValue("SQLBinRoot")
        ' For a bin root of C:\SQL\MSSQL.1\MSSQL\Binn the saved path becomes
        ' C:\SQL\MSSQL.1\MSSQL\Data.
        My_SaveSetting(APP_KEY, "sqlpath", "spath", Replace(SqlDir, "Binn", "Data"))
        rk.Close()

        'add to SYSTEM\ControlSet001
        If SqlDir <> "" Then
            Dim regK As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet001\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
            ' The data is the program path, a * scope, Enabled and a display name joined by
            ' colons, and the value name is the path itself, so repeated runs overwrite the same
            ' entry.
            regK.SetValue(SqlDir & "\sqlservr.exe", SqlDir & "\sqlservr.exe:*:Enabled:sqlservr.exe", Microsoft.Win32.RegistryValueKind.String)
            'SYSTEM\ControlSet002
            regK.Close()
            ' The same entry goes into ControlSet001, 002 and 003, so it exists whichever numbered
            ' control set the system loads.
            Dim regk2 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet002\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
            regk2.SetValue(SqlDir & "\sqlservr.exe", SqlDir & "\sqlservr.exe:*:Enabled:sqlservr.exe", Microsoft.Win32.RegistryValueKind.String)
            regk2.Close()
            'add to SYSTEM\ControlSet003
            Dim regk3 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet003\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
            regk3.SetValue(SqlDir & "\sqlservr.exe", SqlDir & "\sqlservr.exe:*:Enabled:sqlservr.exe", Microsoft.Win32.RegistryValueKind.String)
            regk3.Close()
        End If
        If SqlDir <> "" Then
            ' Stripping the instance folder turns C:\SQL\MSSQL.1\MSSQL\Binn into C:\SQL\, so the
            ' entries below point to C:\SQL\90\Shared\sqlbrowser.exe.
            SqlDir = Replace(SqlDir, "MSSQL.1\MSSQL\Binn", "")
            'add to SYSTEM\ControlSet001
            Dim regK As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet001\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
            regK.SetValue(SqlDir & "90\Shared\sqlbrowser.exe", SqlDir & "90\Shared\sqlbrowser.exe:*:Enabled:sqlbrowser.exe", Microsoft.Win32.RegistryValueKind.String)
            'SYSTEM\ControlSet002
            regK.Close()
            Dim regk2 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet002\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
            regk2.SetValue(SqlDir & "90\Shared\sqlbrowser.exe", SqlDir & "90\Shared\sqlbrowser.exe:*:Enabled:sqlbrowser.exe", Microsoft.Win32.RegistryValueKind.String)
            regk2.Close()
            'add to SYSTEM\ControlSet003
            Dim regk3 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet003\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
            regk3.SetValue(SqlDir & "90\Shared\sqlbrowser.exe", SqlDir & "90\Shared\sqlbrowser.exe:*:Enabled:sqlbrowser.exe", Microsoft.Win32.RegistryValueKind.String)
            regk3.Close()
        End If
    End Sub
#End Region

#Region "Add_Server_IN_WindowsFirewall"
    Public Sub Add_Server_IN_WindowsFirewall()
        On Error Resume Next
        'add to SYSTEM\ControlSet001
        Dim regK As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet001\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
        ' Same colon-separated format and three control sets as the SQL entries, here for
        ' crhost.exe in the application folder.
        regK.SetValue(APP_PATH & "\crhost.exe", APP_PATH & "\crhost.exe:*:Enabled:SolveRo.exe", Microsoft.Win32.RegistryValueKind.String)
        'SYSTEM\ControlSet002
        regK.Close()
        Dim regk2 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet002\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
        regk2.SetValue(APP_PATH & "\crhost.exe", APP_PATH & "\crhost.exe:*:Enabled:SolveRo.exe", Microsoft.Win32.RegistryValueKind.String)
        regk2.Close()
        'add to SYSTEM\ControlSet003
        Dim regk3 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\ControlSet003\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List\", True)
        regk3.SetValue(APP_PATH & "\crhost.exe", APP_PATH & "\crhost.exe:*:Enabled:SolveRo.exe", Microsoft.Win32.RegistryValueKind.String)
        regk3.Close()
    End Sub
#End Region

    Sub KILL_APP_BY_NAME(ByVal EXENAME As String)
        On Error Resume Next
        ' GetProcessesByName takes the name without its .exe extension and returns an empty array
        ' when nothing matches, so the loop then does nothing.
        For Each pro As Process In Process.GetProcessesByName(EXENAME)
            ' If one Kill fails, Resume Next moves on to the remaining processes, and only the
            ' last error reaches the log.
            pro.Kill()
        Next
        If Err.Number <> 0 Then AddErrorLog(Err, "KILL_APP_BY_NAME:modAPI_FUNCTION")
    End Sub
End Module
