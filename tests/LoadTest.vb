''' <summary>
''' Fills the database directly, then checks that building frmMain loads both tables into its data
''' set and that grdAziendaContatto shows five visible columns in a fixed display order.
''' </summary>
Public Class LoadTest
    Inherits FormTest

    <Test>
    Public Sub LoadShowsWhatTheDatabaseHolds()
        Dim alfa = AddCompany("Alfa Srl", "info@alfa.it")
        AddCompany("Beta Spa", "info@beta.it")
        AddContact(alfa, "Mario Rossi", "mario@alfa.it")
        ShowForm()
        ' EquivalentTo ignores row order.
        Assert.That(form.RubricaLannobexDataSet.Anagrafica.Select().Select(Function(r) r("Nominativo")), [Is].EquivalentTo({"Alfa Srl", "Beta Spa"}))
        Assert.That(form.RubricaLannobexDataSet.Contatto.Rows(0)("Nominativo"), [Is].EqualTo("Mario Rossi"))
        Assert.That(form.grdAziendaContatto.RowCount, [Is].EqualTo(2))
        ' Sorted by DisplayIndex, so the check follows the on-screen order rather than the order
        ' of the column collection.
        Dim shown = From c As DataGridViewColumn In form.grdAziendaContatto.Columns Where c.Visible Order By c.DisplayIndex Select c.Name
        Assert.That(shown, [Is].EqualTo({"Azienda", "Nominativo", "Telefono_1", "Cellulare_1", "Email_1"}))
    End Sub
End Class
