Public Class PermessiTest
    Inherits FormTest

    <Test>
    Public Sub AddedChangedAndDeletedPermissionsReachTheDatabase()
        Execute("INSERT INTO ""Permessi"" (""Utente"", ""Rubrica"") VALUES ('anna', 'LANNOBEX')")
        ShowForm()
        form.TabRubrica.SelectedTab = form.UiTabPage2
        Dim mario = CType(form.PermessiBindingSource.AddNew(), DataRowView)
        mario("Utente") = "mario"
        mario.EndEdit()
        Assert.That(Execute("SELECT string_agg(""Utente"", ',' ORDER BY ""Utente"") FROM ""Permessi"""), [Is].EqualTo("anna,mario"))

        Dim anna = CType(form.PermessiBindingSource(0), DataRowView)
        anna.BeginEdit()
        anna("Rubrica") = "ALTRA"
        anna.EndEdit()
        Assert.That(Execute("SELECT ""Rubrica"" FROM ""Permessi"" WHERE ""Utente"" = 'anna'"), [Is].EqualTo("ALTRA"))

        mario.Delete()
        Assert.That(Execute("SELECT string_agg(""Utente"", ',') FROM ""Permessi"""), [Is].EqualTo("anna"))
    End Sub
End Class
