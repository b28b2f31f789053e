''' <summary>
''' Exercises the form's refresh, export, multi-row delete and print commands, checking the
''' database, the exported file or the printed text. SelectCompanies switches to the Rubrica tab and
''' selects grid rows by index, which the delete and print tests depend on.
''' </summary>
Public Class ComandiTest
    Inherits FormTest

    <Test>
    Public Sub AggiornaShowsRowsSavedElsewhere()
        ' ShowForm runs before the rows are added here, so they can reach the dataset only through
        ' btnAggiorna.
        ShowForm()
        Dim alfa = AddCompany("Alfa Srl", "info@alfa.it")
        AddContact(alfa, "Mario Rossi", "mario@alfa.it")
        form.btnAggiorna.PerformClick()
        Assert.That(form.RubricaLannobexDataSet.Anagrafica.Rows.Count, [Is].EqualTo(1))
        Assert.That(form.RubricaLannobexDataSet.AziendeContatti.Rows(0)("Nominativo"), [Is].EqualTo("Mario Rossi"))
    End Sub

    <Test>
    Public Sub EsportaWritesTheCurrentViewsGridUnlessCancelled()
        AddCompany("Alfa Srl", "info@alfa.it")
        AddCompany("Beta Spa", "info@beta.it")
        ShowForm()
        ' A GUID file name under the temp folder keeps separate runs from reading each other's
        ' export.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xls")
        form.SaveFileDialog1.FileName = file
        ' When the dialog is answered Cancel, no file may appear; the second click answers Save
        ' after the Rubrica tab is selected.
        AnswerDialog("Cancel")
        form.btnEsporta.PerformClick()
        Assert.That(IO.File.Exists(file), [Is].False)

        form.TabRubrica.SelectedTab = form.uiTabPageRubrica
        AnswerDialog("Save")
        form.btnEsporta.PerformClick()
        Dim sheet = Xml.Linq.XDocument.Load(file)
        IO.File.Delete(file)
        ' Each SpreadsheetML Row becomes its cells' text joined by "|". The first item is the
        ' header line, and each later item is one company with Nominativo first.
        Dim rows = From r In sheet.Descendants() Where r.Name.LocalName = "Row" Select String.Join("|", From c In r.Elements() Select c.Value)
        Assert.That(rows.First(), Does.StartWith("Nominativo|Indirizzo|CAP"))
        Assert.That(rows.Skip(1).Select(Function(r) r.Split("|"c)(0)), [Is].EqualTo({"Alfa Srl", "Beta Spa"}))
    End Sub

    ''' <summary>
    ''' Indexes are grid positions after ClearSelection: for example, 1 and 2 select the second and
    ''' third seeded companies.
    ''' </summary>
    Private Sub SelectCompanies(ParamArray rows As Integer())
        form.TabRubrica.SelectedTab = form.uiTabPageRubrica
        form.grdRubrica.ClearSelection()
        For Each row In rows
            form.grdRubrica.Rows(row).Selected = True
        Next
    End Sub

    <Test>
    Public Sub CancellaSelezionatiDeletesTheSelectedCompanies()
        AddCompany("Alfa Srl", "info@alfa.it")
        Dim beta = AddCompany("Beta Spa", "info@beta.it")
        AddContact(beta, "Anna Bianchi", "anna@beta.it")
        AddCompany("Gamma Snc", "info@gamma.it")
        ShowForm()
        ' Rows 1 and 2 hold Beta Spa and Gamma Snc, so only Alfa Srl may remain, and Beta's
        ' contact must be removed with it.
        SelectCompanies(1, 2)
        form.btnCancellaMultipla.PerformClick()
        Assert.That(Execute("SELECT string_agg(""Nominativo"", ',') FROM ""Anagrafica"""), [Is].EqualTo("Alfa Srl"))
        Assert.That(Count("Contatto"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub StampaSelezionatiPrintsTheSelectedCompanies()
        AddCompany("Alfa Srl", "info@alfa.it")
        AddCompany("Beta Spa", "info@beta.it")
        AddCompany("Gamma Snc", "info@gamma.it")
        ShowForm()
        SelectCompanies(0, 2)
        ' Printed gives the text the click wrote; each line is one row's fields split by tabs, and
        ' the second field must be the company name.
        Dim lines = Printed(Sub() form.btnStampaSelez.PerformClick()).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.That(lines.Select(Function(l) l.Split(vbTab(0))(1)), [Is].EquivalentTo({"Alfa Srl", "Gamma Snc"}))
    End Sub
End Class
