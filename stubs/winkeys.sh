#!/bin/sh
# Stand-in step for the Windows registry keys that every Windows has. Mono keeps Microsoft.Win32.Registry
# in files, where these keys don't exist until created; this creates them empty, in the same store the
# program uses (MONO_REGISTRY_PATH if set). Keys a Windows only has after an install (the program's
# uninstall key, SQL Server's setup key) are not made.
exec csharp -e '
foreach (var k in new[] {
    @"Software\Microsoft\Windows\CurrentVersion\Run",
    @"SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon",
    @"SYSTEM\ControlSet001\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List",
    @"SYSTEM\ControlSet002\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List",
    @"SYSTEM\ControlSet003\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile\AuthorizedApplications\List" })
    Microsoft.Win32.Registry.LocalMachine.CreateSubKey(k).Close();'
