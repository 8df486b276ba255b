''' <summary>
''' The report window: the rows of one record table (tblR...) at a time, of the workstation named in
''' strPCName, or of all workstations when it is "".
''' </summary>
Public Class frmReport
    Public strPCName As String = ""

    Private Sub frmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Text = "Report: " & IIf(strPCName = "", "all workstations", strPCName)
        cbTable.SelectedIndex = 0
    End Sub

    Private Sub cbTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTable.SelectedIndexChanged
        On Error Resume Next
        Dim cmd As New ADODB.Command
        Dim rsReport As ADODB.Recordset
        Dim RI, FI As Integer
        lvReport.Clear()
        cmd.ActiveConnection = RSSqlConn
        ' The table name comes from the fixed list; the workstation is a parameter.
        If strPCName = "" Then
            cmd.CommandText = "Select * from " & cbTable.Text
            rsReport = cmd.Execute()
        Else
            cmd.CommandText = "Select * from " & cbTable.Text & " where PC_Name = ?"
            rsReport = cmd.Execute(, New Object() {strPCName})
        End If
        For FI = 0 To rsReport.Fields.Count - 1
            lvReport.Columns.Add(rsReport.Fields(FI).Name, 100)
        Next
        For RI = 0 To rsReport.RecordCount - 1
            With lvReport.Items.Add(rsReport.Fields(0).Value.ToString)
                For FI = 1 To rsReport.Fields.Count - 1
                    .SubItems.Add(rsReport.Fields(FI).Value.ToString)
                Next
            End With
            rsReport.MoveNext()
        Next
        rsReport.Close()
        If Err.Number <> 0 Then AddErrorLog(Err, "cbTable_SelectedIndexChanged:frmReport")
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
