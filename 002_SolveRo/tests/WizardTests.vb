''' <summary>The group settings wizard, driven through its own buttons on a fresh database.</summary>
Public Class WizardTests
    Implements IDisposable

    Private ReadOnly f As frmWizard

    Public Sub New()
        UseFreshDatabase()
        f = SolveRo.My.MyProject.Forms.frmWizard
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not f.IsDisposed Then f.Close()
    End Sub

    <Fact>
    Public Sub EveryControlIsPlacedInAContainer()
        For Each p In GetType(frmWizard).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly)
            If GetType(Control).IsAssignableFrom(p.PropertyType) Then
                Dim c As Control = p.GetValue(f)
                Assert.True(c.Parent IsNot Nothing, p.Name & " has no container")
                Assert.True(c.Width > 0 AndAlso c.Height > 0, p.Name & " has no size")
            End If
        Next
    End Sub
End Class
