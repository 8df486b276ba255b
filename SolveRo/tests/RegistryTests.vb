Imports Microsoft.Win32

Public Class RegistryTests
    Private Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"
    Private Const WinlogonKey As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon"
    Private ReadOnly FirewallKeys() As String = {1, 2, 3}.Select(Function(n) "SYSTEM\ControlSet00" & n & "\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List").ToArray()

    Private Function ReadValue(ByVal Key As String, ByVal Name As String) As Object
        Using k = Registry.LocalMachine.OpenSubKey(Key)
            Return If(k Is Nothing, Nothing, k.GetValue(Name))
        End Using
    End Function

    Private Sub StandardKeys(ByVal Present As Boolean)
        For Each k In FirewallKeys.Concat({RunKey, WinlogonKey})
            If Present Then Registry.LocalMachine.CreateSubKey(k).Close() Else Registry.LocalMachine.DeleteSubKeyTree(k, False)
        Next
    End Sub

    <Fact>
    Public Sub GetSetting_StoresTheDefaultThenReturnsWhatWasSaved()
        Dim section = Guid.NewGuid().ToString("N")
        Assert.Equal("first", My_GetSetting(APP_KEY, section, "Key", "first"))
        Assert.Equal("first", ReadValue("SOFTWARE\" & APP_KEY & "\" & section, "Key"))
        My_SaveSetting(APP_KEY, section, "Key", "saved")
        Assert.Equal("saved", My_GetSetting(APP_KEY, section, "Key", "first"))
    End Sub

    <Fact>
    Public Sub Settings_SpacedKeysAndTimesOfDay_ReadBackAsSaved()
        Dim objSettings As New clsSettings
        objSettings.LOAD_SETTING(901)
        objSettings.m_bBGamblingFlage = False
        objSettings.m_bBlockP2PAppFlage = False
        objSettings.m_bDoNotBlockPopupfrmFlage = True
        objSettings.m_strAUPMessage = "Be kind online."
        objSettings.m_dShutDownTimeFrom = #7:30:00 PM#
        objSettings.m_dBlockWebTimwTo = #6:15:00 AM#
        objSettings.SAVE_SETTING(901)
        Dim reread As New clsSettings
        reread.LOAD_SETTING(901)
        Assert.False(reread.m_bBGamblingFlage)
        Assert.False(reread.m_bBlockP2PAppFlage)
        Assert.True(reread.m_bDoNotBlockPopupfrmFlage)
        Assert.Equal("Be kind online.", reread.m_strAUPMessage)
        Assert.Equal(#7:30:00 PM#.TimeOfDay, reread.m_dShutDownTimeFrom.TimeOfDay)
        Assert.Equal(#6:15:00 AM#.TimeOfDay, reread.m_dBlockWebTimwTo.TimeOfDay)
        reread.LOAD_SETTING(902)
        Assert.True(reread.m_bBGamblingFlage)
    End Sub

    <Fact>
    Public Sub Registrations_WriteTheirValuesOnceTheStandardKeysExist_AndSkipWithout()
        APP_PATH = IO.Path.GetTempPath()
        StandardKeys(False)
        SetStartp()
        Add_Server_IN_WindowsFirewall()
        SetUnsinstall()
        Assert.Null(Registry.LocalMachine.OpenSubKey(RunKey))
        StandardKeys(True)
        SetStartp()
        Add_Server_IN_WindowsFirewall()
        Assert.EndsWith("SolveRo.exe WinRun" & vbNullChar, ReadValue(RunKey, "SolveRo"))
        For Each k In FirewallKeys
            Assert.Equal(APP_PATH & "\crhost.exe:*:Enabled:SolveRo.exe", ReadValue(k, APP_PATH & "\crhost.exe"))
        Next
    End Sub

    <Fact>
    Public Sub UserSwitch_TurnsFastUserSwitchingOffAndOn()
        StandardKeys(True)
        DisableUserSwitch()
        Assert.Equal(0, ReadValue(WinlogonKey, "AllowMultipleTSSessions"))
        EnableUserSwitch()
        Assert.Equal(1, ReadValue(WinlogonKey, "AllowMultipleTSSessions"))
    End Sub

    <Fact>
    Public Sub ParentURL_DependsOnTheLanguageFile()
        LANG_NAME = "english.ini"
        Assert.Equal("http://www.product-home.example/", ParentURL)
        LANG_NAME = "german.ini"
        Assert.Equal("http://www.regional-home.example/", ParentURL)
        LANG_NAME = "english.ini"
    End Sub

    <Fact>
    Public Sub KillAppByName_EndsTheProcessesOfThatName()
        Dim exe = IO.Path.Combine(IO.Path.GetTempPath(), "srtestsleeper")
        IO.File.Copy("/bin/sleep", exe, True)
        Dim p = Process.Start(exe, "60")
        KILL_APP_BY_NAME("srtestsleeper")
        Assert.True(p.WaitForExit(5000))
    End Sub

    <Fact>
    Public Sub CompName_GivesThisComputerAndUser()
        Dim dns As New CompName._dns
        Assert.Equal(Net.Dns.GetHostName(), dns.ComputerName())
        Assert.Equal(Environment.UserName, dns.UserName())
    End Sub
End Class
