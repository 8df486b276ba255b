' The tests share the program's globals and its forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Points the program at a fresh folder and a fresh database, as a first start does.</summary>
Module TestEnv
    Function UseFreshDatabase() As String
        APP_PATH = IO.Path.Combine(IO.Path.GetTempPath(), "solvero-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(APP_PATH)
        RSSqlConn.Close()
        RSSqlConn.Open("Data Source=" & IO.Path.Combine(APP_PATH, "test.db"))
        CREATE_DATABASE()
        Return APP_PATH
    End Function

    ''' <summary>Answers the next showings of the entry dialog with Texts in turn, as an operator would (Nothing: untouched).</summary>
    Sub AnswerEntryDialog(ByVal ParamArray Texts() As String)
        Dim dlg = SolveRo.My.MyProject.Forms.frmMasterEntery
        Dim answers As New Queue(Of String)(If(Texts, {Nothing}))
        Dim h As EventHandler = Nothing
        h = Sub()
                If Not dlg.Visible Then Return
                Dim Text As String = answers.Dequeue()
                If answers.Count = 0 Then RemoveHandler dlg.VisibleChanged, h
                dlg.BeginInvoke(Sub()
                                    If Text IsNot Nothing Then dlg.TextBox1.Text = Text
                                    dlg.cmdOK.PerformClick()
                                End Sub)
            End Sub
        AddHandler dlg.VisibleChanged, h
    End Sub

    ''' <summary>The names of the form's controls that stand in no container or have no size, and its tool strip items with no owner.</summary>
    Function UnplacedControls(ByVal frm As Form) As List(Of String)
        Dim names As New List(Of String)
        For Each p In frm.GetType().GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly)
            Dim v = p.GetValue(frm)
            If TypeOf v Is ToolStripDropDown Then Continue For
            If TypeOf v Is Control AndAlso (v.Parent Is Nothing OrElse v.Width = 0 OrElse v.Height = 0) Then names.Add(p.Name)
            If TypeOf v Is ToolStripItem AndAlso v.Owner Is Nothing Then names.Add(p.Name)
        Next
        Return names
    End Function
End Module
