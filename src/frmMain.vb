Imports Janus.Windows.GridEX
Imports Microsoft.Office.Interop.Outlook
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the address-book form for companies and their contacts, all kept in one typed dataset
    ''' that Carica fills from the table adapters. Edits go through binding sources and are written
    ''' back by the save handlers, each delete being saved at once. Grid layouts are saved per user
    ''' under the application-data folder and restored at load. Rows dragged from the directory
    ''' grids fill three recipient grids (To, CC, BCC), which btnSend turns into an Outlook mail.
    ''' Selected companies can also be exported or printed.
    ''' </summary>
    Private visibilita As Integer = 0
    '--------------------------------------------------------------------------------------
    Public RemotePath As String = "http://updates.example/UpdatesFolder/Rubrica"
    '--------------------------------------------------------------------------------------
    Public RemoteIPPing As String = "http://ping.example"

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose sits in Finally so it still runs if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FilterEditor1 As Janus.Windows.FilterEditor.FilterEditor
    Friend WithEvents FilterEditor2 As Janus.Windows.FilterEditor.FilterEditor
    Friend WithEvents btnStampaSelez As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancellaMultipla As Janus.Windows.EditControls.UIButton
    Friend WithEvents Cellulare_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContattoAziendeContattiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each recipient grid gets its own two-column table, which the drop handler adds rows to and
    ''' Indirizzi reads. Saved layouts are applied only where a file from btnLayout exists.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Carica()
        For Each grid As GridEX In New GridEX() {Me.grdA, Me.grdCC, Me.grdCCN}
            Dim destinatari As New DataTable("Destinatari")
            destinatari.Columns.Add("Nominativo")
            destinatari.Columns.Add("Email")
            grid.DataSource = destinatari
        Next
        For Each grid As GridEX In New GridEX() {Me.grdRubrica, Me.grdAziendaContatto}
            If File.Exists(Me.FileLayout(grid)) Then
                Using layout As New FileStream(Me.FileLayout(grid), FileMode.Open)
                    grid.LoadLayoutFile(layout)
                End Using
            End If
        Next
    End Sub

    ''' <summary>
    ''' The whole dataset is cleared before refilling, so any unsaved edits in any table are thrown
    ''' away. This runs both at load and from btnAggiorna.
    ''' </summary>
    Private Sub Carica()
        Me.RubricaLannobexDataSet.Clear()
        Me.AnagraficaTableAdapter.Fill(Me.RubricaLannobexDataSet.Anagrafica)
        Me.ContattoTableAdapter.Fill(Me.RubricaLannobexDataSet.Contatto)
        Me.AziendeContattiTableAdapter.Fill(Me.RubricaLannobexDataSet.AziendeContatti)
        Me.PermessiTableAdapter.Fill(Me.RubricaLannobexDataSet.Permessi)
        Me.CategoriaTableAdapter.Fill(Me.RubricaLannobexDataSet.Categoria)
        Me.SottocategoriaTableAdapter.Fill(Me.RubricaLannobexDataSet.SottoCategoria)
        Me.TipoPreferenzialeTableAdapter.Fill(Me.RubricaLannobexDataSet.TipoPreferenziale)
    End Sub

    Private Sub btnAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiorna.Click
        Me.Carica()
    End Sub

    Private Sub NuovaAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuovaAzienda.Click, btnNuovaAzienda.Click
        ' Mono's AddNew leaves Position on the row that was current.
        Me.AnagraficaBindingSource.Position = Me.AnagraficaBindingSource.IndexOf(Me.AnagraficaBindingSource.AddNew())
        ' Switches to the company tab so the new blank row is edited there.
        Me.TabRubrica.SelectedTab = Me.uiTabAzienda
    End Sub

    Private Sub SalvaAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvaAzienda.Click
        ' Mono's Validate leaves the active box's text unwritten; ValidateChildren writes it.
        Me.ValidateChildren()
        ' EndEdit commits the row being edited. Without it, UpdateAll would not see that change,
        ' and it writes every table of the dataset.
        Me.AnagraficaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RubricaLannobexDataSet)
        ' The database deleted the contacts of the deleted companies along with them.
        For Each contatto As DataRow In Me.RubricaLannobexDataSet.Contatto.Select(Nothing, Nothing, DataViewRowState.Deleted)
            ' AcceptChanges on a deleted row detaches it. A later contact update therefore issues
            ' no DELETE for rows the database already removed.
            contatto.AcceptChanges()
        Next
    End Sub

    Private Sub CancellaAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancellaAzienda.Click
        ' The removal is saved at once through SalvaAzienda_Click, so it can't be undone by
        ' reloading.
        Me.AnagraficaBindingSource.RemoveCurrent()
        Me.SalvaAzienda_Click(sender, e)
    End Sub

    Private Sub AnagraficaBindingSource_CurrentItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnagraficaBindingSource.CurrentItemChanged
        ' Mono finds the contacts of the current company only when the relation is named anew.
        Me.ContattoDellAziendaBindingSource.DataMember = "FK_Cliente_Contatto"
    End Sub

    Private Sub AddContattoDaZienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddContattoDaZienda.Click
        ' The company row is committed first so that the child view is built from its finished
        ' row.
        Me.AnagraficaBindingSource.EndEdit()
        ' AddNew on the relation's child view creates a contact already linked to the current
        ' company through FK_Cliente_Contatto. EndEdit then adds it to the Contatto table.
        Dim contatto As DataRowView = CType(Me.AnagraficaBindingSource.Current, DataRowView).CreateChildView("FK_Cliente_Contatto").AddNew()
        contatto.EndEdit()
        ' Find locates the new contact by its ID so the contact tab opens on it.
        Me.ContattoBindingSource.Position = Me.ContattoBindingSource.Find("ID", contatto("ID"))
        Me.TabRubrica.SelectedTab = Me.uiTabPageContatto
    End Sub

    Private Sub NuovoContatto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuovoContatto.Click
        Me.ContattoBindingSource.Position = Me.ContattoBindingSource.IndexOf(Me.ContattoBindingSource.AddNew())
    End Sub

    Private Sub SalvaContatto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvaContatto.Click
        Me.ValidateChildren()
        Me.ContattoBindingSource.EndEdit()
        ' Only the Contatto table is written here, unlike the company save, which updates every
        ' table.
        Me.ContattoTableAdapter.Update(Me.RubricaLannobexDataSet.Contatto)
    End Sub

    Private Sub CancellaContatto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancellaContatto.Click
        Me.ContattoBindingSource.RemoveCurrent()
        Me.SalvaContatto_Click(sender, e)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Moves to the company whose ID matches the current contact's IDCliente. Find gives -1
        ' when nothing matches.
        Me.AnagraficaBindingSource.Position = Me.AnagraficaBindingSource.Find("ID", CType(Me.ContattoBindingSource.Current, DataRowView)("IDCliente"))
        Me.TabRubrica.SelectedTab = Me.uiTabAzienda
    End Sub

    Private Sub grdPermessi_RecordUpdated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdPermessi.RecordAdded, grdPermessi.RecordUpdated, grdPermessi.RecordsDeleted
        ' Each add, edit or delete in the permissions grid is written to the database straight
        ' away.
        Me.PermessiBindingSource.EndEdit()
        Me.PermessiTableAdapter.Update(Me.RubricaLannobexDataSet.Permessi)
    End Sub

    Private Function GrigliaCorrente() As GridEX
        ' The general tab uses the company-contact grid; every other tab counts as grdRubrica. The
        ' export, layout and field-chooser buttons all act on this choice.
        Return If(Me.TabRubrica.SelectedTab Is Me.uiTabPageGenerale, Me.grdAziendaContatto, Me.grdRubrica)
    End Function

    Private Sub btnEsporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsporta.Click
        If Me.SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' The exporter is picked to match the grid chosen by GrigliaCorrente.
        Dim esportatore = If(Me.GrigliaCorrente() Is Me.grdAziendaContatto, Me.GridEXExporter2, Me.GridEXExporter1)
        ' FileMode.Create overwrites an existing file of the same name.
        Using file As New FileStream(Me.SaveFileDialog1.FileName, FileMode.Create)
            esportatore.Export(file)
        End Using
    End Sub

    Private Sub btnCancellaMultipla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancellaMultipla.Click
        ' Rows are only marked deleted here; SalvaAzienda_Click then writes the deletions.
        For Each azienda As GridEXSelectedItem In Me.grdRubrica.SelectedItems
            CType(azienda.GetRow().DataRow, DataRowView).Delete()
        Next
        Me.SalvaAzienda_Click(sender, e)
    End Sub

    Private Sub btnStampaSelez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStampaSelez.Click
        ' Clone copies only the schema. ImportRow then adds the selected rows, so the report gets
        ' just the selection.
        Dim aziende As DataTable = Me.RubricaLannobexDataSet.Anagrafica.Clone()
        For Each azienda As GridEXSelectedItem In Me.grdRubrica.SelectedItems
            aziende.ImportRow(CType(azienda.GetRow().DataRow, DataRowView).Row)
        Next
        Dim report As New ReportDocument()
        report.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Aziende.rpt"))
        report.SetDataSource(aziende)
        ' One copy is printed, without collating.
        report.PrintToPrinter(1, False, 0, 0)
    End Sub

    Private Function FileLayout(ByVal grid As GridEX) As String
        ' A grid named grdRubrica maps to <AppData>\Rubrica\grdRubrica.layout. Load, save and
        ' reset all use this same path.
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Rubrica", grid.Name & ".layout")
    End Function

    Private Sub btnLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLayout.Click
        Dim grid = Me.GrigliaCorrente()
        ' CreateDirectory does nothing if the folder already exists, and it is needed before the
        ' first save.
        Directory.CreateDirectory(Path.GetDirectoryName(Me.FileLayout(grid)))
        Using layout As New FileStream(Me.FileLayout(grid), FileMode.Create)
            grid.SaveLayoutFile(layout)
        End Using
    End Sub

    Private Sub btnResetLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetLayout.Click
        Dim grid = Me.GrigliaCorrente()
        ' Falls back to the grid's first layout when there is no design-time layout. Deleting the
        ' file keeps the next load from restoring the saved layout.
        grid.CurrentLayout = If(grid.DesignTimeLayout, grid.Layouts(0))
        File.Delete(Me.FileLayout(grid))
    End Sub

    Private Sub btnCampi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCampi.Click
        Me.GrigliaCorrente().ShowFieldChooser()
    End Sub

    Private Sub grdRubrica_RowDrag(ByVal sender As System.Object, ByVal e As RowDragEventArgs) Handles grdRubrica.RowDrag, grdAziendaContatto.RowDrag
        ' Only the first dragged row is passed, wrapped as its DataRowView, which is the type the
        ' recipient grids check for.
        CType(sender, GridEX).DoDragDrop(New DataObject(e.Items(0).GetRow().DataRow), DragDropEffects.Copy)
    End Sub

    Private Sub grdA_DragEnter(ByVal sender As System.Object, ByVal e As DragEventArgs) Handles grdA.DragEnter, grdCC.DragEnter, grdCCN.DragEnter
        ' Any other data leaves the effect as None, so the grid refuses the drop.
        If e.Data.GetDataPresent(GetType(DataRowView)) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub grdA_DragDrop(ByVal sender As System.Object, ByVal e As DragEventArgs) Handles grdA.DragDrop, grdCC.DragDrop, grdCCN.DragDrop
        Dim riga As DataRowView = CType(e.Data.GetData(GetType(DataRowView)), DataRowView)
        ' Copies Nominativo and Email_1 into the recipient table's Nominativo and Email columns.
        ' Dropping the same row twice adds it twice.
        CType(CType(sender, GridEX).DataSource, DataTable).Rows.Add(riga("Nominativo"), riga("Email_1"))
    End Sub

    Private Function Indirizzi(ByVal grid As GridEX) As String
        ' Rows holding a@x and b@y give "a@x;b@y"; an empty grid gives an empty string.
        Return String.Join(";", From destinatario As DataRow In CType(grid.DataSource, DataTable).Rows Select destinatario("Email"))
    End Function

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim mail As MailItem = CType(New Microsoft.Office.Interop.Outlook.Application().CreateItem(OlItemType.olMailItem), MailItem)
        mail.To = Me.Indirizzi(Me.grdA)
        mail.CC = Me.Indirizzi(Me.grdCC)
        mail.BCC = Me.Indirizzi(Me.grdCCN)
        ' Display opens the mail for the user to review; nothing is sent here.
        mail.Display()
    End Sub
End Class
