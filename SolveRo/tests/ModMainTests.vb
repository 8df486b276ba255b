Public Class ModMainTests
    <Fact>
    Public Sub AddDataFormData_GivesTypedTextAndNothingForTheUntouchedBox()
        AnswerEntryDialog("www.example.test")
        Assert.Equal("www.example.test", AddDataFormData("Add", "Header", "Note"))
        AnswerEntryDialog(Nothing)
        Assert.Equal("", AddDataFormData("Add", "Header", "Note"))
    End Sub

    <Fact>
    Public Sub AddErrorLog_AppendsTimeNumberDescriptionAndPlace()
        APP_PATH = IO.Path.Combine(IO.Path.GetTempPath(), "solvero-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(APP_PATH)
        On Error Resume Next
        Err.Raise(5, , "Invalid argument")
        AddErrorLog(Err, "Here:modTest")
        On Error GoTo 0
        Dim line = IO.File.ReadAllLines(IO.Path.Combine(APP_PATH, "ErrorLog.txt")).Single()
        Assert.EndsWith(vbTab & "5" & vbTab & "Invalid argument" & vbTab & "Here:modTest", line)
    End Sub
End Class
