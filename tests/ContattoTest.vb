''' <summary>
''' Checks the contact tab's commands for new, save, delete and showing the contact's company. The
''' rows are seeded before ShowForm and read back through Execute or the form's text boxes.
''' </summary>
Public Class ContattoTest
    Inherits FormTest

    <Test>
    Public Sub NuovoThenSalvaWritesANewContact()
        Dim alfa = AddCompany("Alfa Srl", "info@alfa.it")
        AddContact(alfa, "Mario Rossi", "mario@alfa.it")
        AddContact(alfa, "Anna Bianchi", "anna@alfa.it")
        ShowForm()
        ' NuovoContatto must clear NominativoTextBox1, and the check in ID order then expects Luca
        ' Verdi, with his own Email_1, after the two seeded contacts.
        form.NuovoContatto.PerformClick()
        Assert.That(form.NominativoTextBox1.Text, [Is].Empty)
        Type(form.NominativoTextBox1, "Luca Verdi")
        Type(form.Email_1TextBox1, "luca@example.org")
        form.SalvaContatto.PerformClick()
        Assert.That(Execute("SELECT string_agg(""Nominativo"" || ' ' || ""Email_1"", ',' ORDER BY ""ID"") FROM ""Contatto"""),
                    [Is].EqualTo("Mario Rossi mario@alfa.it,Anna Bianchi anna@alfa.it,Luca Verdi luca@example.org"))
    End Sub

    <Test>
    Public Sub EliminaDeletesTheCurrentContact()
        Dim alfa = AddCompany("Alfa Srl", "info@alfa.it")
        AddContact(alfa, "Mario Rossi", "mario@alfa.it")
        Dim anna = AddContact(alfa, "Anna Bianchi", "anna@alfa.it")
        ShowForm()
        ' Find places ContattoBindingSource on Anna Bianchi, the second contact, so deleting the
        ' first row instead would leave her in the table and fail the test.
        form.ContattoBindingSource.Position = form.ContattoBindingSource.Find("ID", anna)
        form.CancellaContatto.PerformClick()
        Assert.That(Execute("SELECT string_agg(""Nominativo"", ',') FROM ""Contatto"""), [Is].EqualTo("Mario Rossi"))
    End Sub

    <Test>
    Public Sub VediAziendaShowsTheContactsOwnCompany()
        Dim alfa = AddCompany("Alfa Srl", "info@alfa.it")
        Dim beta = AddCompany("Beta Spa", "info@beta.it")
        AddContact(alfa, "Mario Rossi", "mario@alfa.it")
        Dim anna = AddContact(beta, "Anna Bianchi", "anna@beta.it")
        ShowForm()
        ' Anna belongs to Beta, the second company, so ToolStripButton1 must select uiTabAzienda
        ' and move the company binding to Beta.
        form.ContattoBindingSource.Position = form.ContattoBindingSource.Find("ID", anna)
        form.ToolStripButton1.PerformClick()
        Assert.That(form.TabRubrica.SelectedTab, [Is].SameAs(form.uiTabAzienda))
        Assert.That(form.NominativoTextBox.Text, [Is].EqualTo("Beta Spa"))
    End Sub
End Class
