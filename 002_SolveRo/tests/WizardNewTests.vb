Public Class WizardNewTests
    <Fact>
    Public Sub EveryControlIsPlacedInAContainer()
        UseFreshDatabase()
        Dim f = SolveRo.My.MyProject.Forms.frmWizardNew
        f.Show()
        Dim unplaced = From p In GetType(frmWizardNew).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                       Where p.DeclaringType Is GetType(frmWizardNew) AndAlso GetType(Control).IsAssignableFrom(p.PropertyType)
                       Where CType(p.GetValue(f), Control).Parent Is Nothing
                       Select p.Name
        Dim names = unplaced.ToList()
        f.Close()
        Assert.Empty(names)
    End Sub
End Class
