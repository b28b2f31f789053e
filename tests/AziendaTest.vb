''' <summary>
''' Drives the main form through its company tab. Most tests seed rows with AddCompany and
''' AddContact before ShowForm, so the form loads them when it opens. They then click toolbar
''' buttons with PerformClick and check the Anagrafica and Contatto tables through Execute queries
''' or through the form's own bindings and grids.
''' </summary>
Public Class AziendaTest
    Inherits FormTest

    <Test>
    Public Sub NuovaThenSalvaWritesANewCompany()
        AddCompany("Alfa Srl", "info@alfa.it")
        AddCompany("Beta Spa", "info@beta.it")
        ShowForm()
        ' After NuovaAzienda the company tab must be selected with an empty Nominativo box, so the
        ' typed name fills a new record rather than overwriting Alfa Srl or Beta Spa.
        form.NuovaAzienda.PerformClick()
        Assert.That(form.TabRubrica.SelectedTab, [Is].SameAs(form.uiTabAzienda))
        Assert.That(form.NominativoTextBox.Text, [Is].Empty)
        Type(form.NominativoTextBox, "Gamma Snc")
        form.SalvaAzienda.PerformClick()
        ' string_agg joins the names in ID order into one text, so this fails if the new row is
        ' missing, gets a lower ID than the seeded ones, or replaced one of them.
        Assert.That(Execute("SELECT string_agg(""Nominativo"", ',' ORDER BY ""ID"") FROM ""Anagrafica"""), [Is].EqualTo("Alfa Srl,Beta Spa,Gamma Snc"))
    End Sub

    <Test>
    Public Sub SalvaWritesAnEditAndCellulare2KeepsItsOwnColumn()
        AddCompany("Alfa Srl", "info@alfa.it")
        ShowForm()
        ' The only company is the current one after ShowForm, and the joined query fails if either
        ' box writes into the other's column.
        Type(form.Cellulare_1TextBox, "111")
        Type(form.Cellulare_2TextBox, "222")
        form.SalvaAzienda.PerformClick()
        Assert.That(Execute("SELECT ""Cellulare_1"" || '/' || ""Cellulare_2"" FROM ""Anagrafica"""), [Is].EqualTo("111/222"))
    End Sub

    <Test>
    Public Sub CancellaDeletesTheCompanyWithItsContacts()
        Dim alfa = AddCompany("Alfa Srl", "info@alfa.it")
        AddContact(alfa, "Mario Rossi", "mario@alfa.it")
        Dim beta = AddCompany("Beta Spa", "info@beta.it")
        AddContact(beta, "Anna Bianchi", "anna@beta.it")
        ShowForm()
        ' Alfa Srl is current when the form opens, so it is the one removed; the Contatto check
        ' proves that Mario Rossi goes with it and that Beta's contact stays.
        form.CancellaAzienda.PerformClick()
        Assert.That(Execute("SELECT string_agg(""Nominativo"", ',') FROM ""Anagrafica"""), [Is].EqualTo("Beta Spa"))
        Assert.That(Execute("SELECT string_agg(""Nominativo"", ',') FROM ""Contatto"""), [Is].EqualTo("Anna Bianchi"))
        ' What stays in the form can still be saved
        form.SalvaContatto.PerformClick()
    End Sub

    <Test>
    Public Sub AggiungiContattoAddsAContactToANewlySavedCompany()
        ShowForm()
        ' With nothing seeded, Gamma Snc is the only company, and the join on IDCliente checks
        ' that AddContattoDaZienda ties the new contact to it.
        form.btnNuovaAzienda.PerformClick()
        Type(form.NominativoTextBox, "Gamma Snc")
        form.SalvaAzienda.PerformClick()
        form.AddContattoDaZienda.PerformClick()
        Assert.That(form.TabRubrica.SelectedTab, [Is].SameAs(form.uiTabPageContatto))
        Type(form.NominativoTextBox1, "Luca Verdi")
        form.SalvaContatto.PerformClick()
        Assert.That(Execute("SELECT a.""Nominativo"" FROM ""Contatto"" c JOIN ""Anagrafica"" a ON a.""ID"" = c.""IDCliente"" WHERE c.""Nominativo"" = 'Luca Verdi'"),
                    [Is].EqualTo("Gamma Snc"))
    End Sub

    <Test>
    Public Sub ContattiGridListsTheCurrentCompanysContacts()
        AddCompany("Alfa Srl", "info@alfa.it")
        Dim beta = AddCompany("Beta Spa", "info@beta.it")
        AddContact(beta, "Anna Bianchi", "anna@beta.it")
        AddContact(beta, "Paolo Neri", "paolo@beta.it")
        ShowForm()
        ' Find gives Beta's position in AnagraficaBindingSource. Moving there must refill
        ' grdContattiAzienda with Beta's two contacts, in any order, since EquivalentTo ignores
        ' order.
        form.AnagraficaBindingSource.Position = form.AnagraficaBindingSource.Find("ID", beta)
        Assert.That((From r As DataGridViewRow In form.grdContattiAzienda.Rows Select CStr(r.Cells("Nominativo").Value)),
                    [Is].EquivalentTo({"Anna Bianchi", "Paolo Neri"}))
    End Sub
End Class
