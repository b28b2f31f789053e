Imports System.Reflection

Public Class EmailTest
    Inherits FormTest

    ''' <summary>
    ''' Throws InvalidCastException unless the grid is bound to a DataTable; the tests read and add
    ''' recipients through that table.
    ''' </summary>
    Private Shared Function Recipients(grid As Janus.Windows.GridEX.GridEX) As DataTable
        Return CType(grid.DataSource, DataTable)
    End Function

    <Test>
    Public Sub DroppingACompanyAddsItsNameAndEmail()
        AddCompany("Alfa Srl", "info@alfa.it")
        ShowForm()
        Dim dragged As New DataObject(form.grdRubrica.Rows(0).DataBoundItem)
        Dim drop As New DragEventArgs(dragged, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        ' DragDrop cannot be raised from outside the control, so the protected OnDragDrop is
        ' invoked by reflection; the virtual call reaches the grid's own override.
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.grdCC, {drop})
        Application.DoEvents()
        Assert.That(Recipients(form.grdCC).Rows(0).ItemArray, [Is].EqualTo({"Alfa Srl", "info@alfa.it"}))
        ' Exactly two grid rows are expected: the dropped company and a second row with no name.
        Assert.That((From r As DataGridViewRow In form.grdCC.Rows Select r.Cells("Nominativo").Value), [Is].EqualTo({"Alfa Srl", Nothing}))
    End Sub

    <Test>
    Public Sub SendOpensAMailToTheRecipients()
        ShowForm()
        Recipients(form.grdA).Rows.Add("Alfa Srl", "info@alfa.it")
        Recipients(form.grdA).Rows.Add("Mario Rossi", "mario@alfa.it")
        Recipients(form.grdCCN).Rows.Add("Beta Spa", "info@beta.it")
        Dim mail = Printed(Sub() form.btnSend.PerformClick())
        Assert.That(mail.Replace(vbCr, ""), [Is].EqualTo("To: info@alfa.it;mario@alfa.it" & vbLf & "CC: " & vbLf & "BCC: info@beta.it" & vbLf))
    End Sub
End Class
