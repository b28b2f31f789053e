Imports System.Reflection

Public Class PermessiTest
    Inherits FormTest

    Private Function Grid() As Janus.Windows.GridEX.GridEX
        Return form.grdPermessi
    End Function

    ''' <summary>Clicks a cell, then types into it as a user does.</summary>
    Private Sub TypeIn(row As Integer, column As String, text As String)
        ' BeginEdit(True) selects the cell's text, so setting the editing control's text replaces
        ' it; the value reaches the row when the current cell later moves, as Click and Press do.
        Grid().CurrentCell = Grid().Rows(row).Cells(column)
        Grid().BeginEdit(True)
        Grid().EditingControl.Text = text
    End Sub

    Private Sub Click(row As Integer)
        Grid().CurrentCell = Grid().Rows(row).Cells("Utente")
        Application.DoEvents()
    End Sub

    Private Sub Press(key As Keys)
        ' ProcessDataGridViewKey is protected, so reflection hands it the key as the grid's own
        ' keyboard handling would.
        GetType(DataGridView).GetMethod("ProcessDataGridViewKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Grid(), {New KeyEventArgs(key)})
        Application.DoEvents()
    End Sub

    ''' <summary>The permissions saved, and each checks that the grid shows them, then the new-row line.</summary>
    Private Function Saved() As String
        ' With no rows string_agg returns NULL, giving Nothing; one row gives "mario:Aziende", and
        ' rows follow ID order.
        Dim database = CStr(Execute("SELECT string_agg(""Utente"" || ':' || ""Rubrica"", ',' ORDER BY ""ID"") FROM ""Permessi"""))
        Dim shown = From r As DataGridViewRow In Grid().Rows Select r.Cells("Utente").Value & ":" & r.Cells("Rubrica").Value
        ' The grid's last line is the empty new-row line, so one saved row "mario:Aziende" must
        ' show as "mario:Aziende,:".
        Assert.That(String.Join(",", shown), [Is].EqualTo(database & ",:"))
        Return database
    End Function

    <Test>
    Public Sub PermissionsTypedInTheGridReachTheDatabase()
        Execute("INSERT INTO ""Permessi"" (""Utente"", ""Rubrica"") VALUES ('mario', 'Aziende')")
        ShowForm()
        form.TabRubrica.SelectedTab = form.UiTabPage2
        Application.DoEvents()
        Assert.That(Saved(), [Is].EqualTo("mario:Aziende"))

        TypeIn(0, "Rubrica", "Tutte")
        ' Moving to another row commits the edit, which the database must then reflect.
        Click(1)
        Assert.That(Saved(), [Is].EqualTo("mario:Tutte"))

        TypeIn(1, "Utente", "anna")
        TypeIn(1, "Rubrica", "Contatti")
        Click(0)
        Assert.That(Saved(), [Is].EqualTo("mario:Tutte,anna:Contatti"))

        TypeIn(2, "Utente", "luca")
        TypeIn(2, "Rubrica", "Tutte")
        ' Enter commits the row typed into the new-row line; the current row then sits on a fresh
        ' new-row line.
        Press(Keys.Enter)
        Assert.That(Saved(), [Is].EqualTo("mario:Tutte,anna:Contatti,luca:Tutte"))
        Assert.That(Grid().CurrentRow.IsNewRow)

        Click(1)
        ' Deleting anna's row removes it from the database; ordering by ID keeps luca last.
        Press(Keys.Delete)
        Assert.That(Saved(), [Is].EqualTo("mario:Tutte,luca:Tutte"))
    End Sub
End Class
