''' <summary>
''' Checks that a saved grid layout survives rebuilding the form, that resetting undoes it at once
''' and for later starts, and that the field chooser is tied to the grid of the shown view. Each
''' test starts with no saved layouts, and disposing and rebuilding frmMain stands in for restarting
''' the program.
''' </summary>
Public Class LayoutTest
    Inherits FormTest

    <SetUp>
    Public Sub ForgetSavedLayouts()
        ' Runs after the base SetUp and removes layouts saved by earlier tests.
        If Directory.Exists(Settings) Then Directory.Delete(Settings, True)
    End Sub

    Private Function TelefonoShown() As Boolean
        Return form.grdRubrica.Columns("Telefono_1").Visible
    End Function

    <Test>
    Public Sub SalvaLayoutKeepsAHiddenColumnHiddenUntilResetLayout()
        AddCompany("Alfa Srl", "info@alfa.it")
        ShowForm()
        form.TabRubrica.SelectedTab = form.uiTabPageRubrica
        form.grdRubrica.Columns("Telefono_1").Visible = False
        form.btnLayout.PerformClick()
        ' A new form must take its column state only from the saved layout.
        form.Dispose()
        ShowForm()
        Assert.That(TelefonoShown(), [Is].False)

        form.TabRubrica.SelectedTab = form.uiTabPageRubrica
        form.btnResetLayout.PerformClick()
        Assert.That(TelefonoShown(), [Is].True)
        form.Dispose()
        ShowForm()
        Assert.That(TelefonoShown(), [Is].True)
    End Sub

    <Test>
    Public Sub CampiOpensTheChooserOfTheCurrentViewsGrid()
        ShowForm()
        form.btnCampi.PerformClick()
        Dim chooser = Application.OpenForms.Cast(Of Form).Single(Function(f) f IsNot form)
        chooser.Close()
        ' With no tab chosen, the shown grid is grdAziendaContatto; the chooser is closed before
        ' the check so a failing assertion leaves no window open.
        Assert.That(chooser.Tag, [Is].SameAs(form.grdAziendaContatto))
    End Sub
End Class
