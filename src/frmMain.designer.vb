Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NominativoLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim Indirizzo_1Label As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim LocalitaLabel As System.Windows.Forms.Label
        Dim ProvinciaLabel As System.Windows.Forms.Label
        Dim NazioneLabel As System.Windows.Forms.Label
        Dim Telefono_1Label As System.Windows.Forms.Label
        Dim Telefono_2Label As System.Windows.Forms.Label
        Dim Fax_1Label As System.Windows.Forms.Label
        Dim Fax_2Label As System.Windows.Forms.Label
        Dim Email_1Label As System.Windows.Forms.Label
        Dim Email_2Label As System.Windows.Forms.Label
        Dim AttivitaLabel As System.Windows.Forms.Label
        Dim NoteLabel As System.Windows.Forms.Label
        Dim WEBLabel As System.Windows.Forms.Label
        Dim Partita_IVALabel As System.Windows.Forms.Label
        Dim Codice_FiscaleLabel As System.Windows.Forms.Label
        Dim Cellulare_1Label As System.Windows.Forms.Label
        Dim Codice_CCIAALabel As System.Windows.Forms.Label
        Dim NominativoLabel1 As System.Windows.Forms.Label
        Dim IndirizzoLabel1 As System.Windows.Forms.Label
        Dim Indirizzo_1Label1 As System.Windows.Forms.Label
        Dim CAPLabel1 As System.Windows.Forms.Label
        Dim LocalitaLabel1 As System.Windows.Forms.Label
        Dim ProvinciaLabel1 As System.Windows.Forms.Label
        Dim NazioneLabel1 As System.Windows.Forms.Label
        Dim Telefono_1Label1 As System.Windows.Forms.Label
        Dim Cellulare_1Label1 As System.Windows.Forms.Label
        Dim Cellulare_2Label1 As System.Windows.Forms.Label
        Dim Fax_1Label1 As System.Windows.Forms.Label
        Dim Email_1Label1 As System.Windows.Forms.Label
        Dim Email_2Label1 As System.Windows.Forms.Label
        Dim AttivitaLabel1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Email_4Label As System.Windows.Forms.Label
        Dim WEB_2Label As System.Windows.Forms.Label
        Dim Rubrica_OriginaleLabel As System.Windows.Forms.Label
        Dim Cellulare_2Label2 As System.Windows.Forms.Label
        Dim RegioneLabel1 As System.Windows.Forms.Label
        Dim grdA_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdCCN_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdCC_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdAziendaContatto_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdPermessi_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdContattiAzienda_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdRubrica_Layout_0 As Janus.Windows.GridEX.GridEXLayout
        Dim JanusColorScheme1 As Janus.Windows.Common.JanusColorScheme = New Janus.Windows.Common.JanusColorScheme
        grdA_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        grdCCN_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        grdCC_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        grdAziendaContatto_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        grdRubrica_Layout_0 = New Janus.Windows.GridEX.GridEXLayout
        grdContattiAzienda_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        grdPermessi_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.AnagraficaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RubricaLannobexDataSet = New Rubrica.RubricaLannobexDataSet
        Me.VisualStyleManager1 = New Janus.Windows.Common.VisualStyleManager(Me.components)
        Me.btnSend = New Janus.Windows.EditControls.UIButton
        Me.grdA = New Janus.Windows.GridEX.GridEX
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiComand = New Janus.Windows.UI.Dock.UIPanel
        Me.uiComandContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.btnCancellaMultipla = New Janus.Windows.EditControls.UIButton
        Me.btnStampaSelez = New Janus.Windows.EditControls.UIButton
        Me.btnAggiorna = New Janus.Windows.EditControls.UIButton
        Me.btnResetLayout = New Janus.Windows.EditControls.UIButton
        Me.btnNuovaAzienda = New Janus.Windows.EditControls.UIButton
        Me.btnCampi = New Janus.Windows.EditControls.UIButton
        Me.btnEsporta = New Janus.Windows.EditControls.UIButton
        Me.btnLayout = New Janus.Windows.EditControls.UIButton
        Me.uiEmailPanel = New Janus.Windows.UI.Dock.UIPanel
        Me.uiEmailPanelContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.grdCCN = New Janus.Windows.GridEX.GridEX
        Me.grdCC = New Janus.Windows.GridEX.GridEX
        Me.uiMainPanel = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiRubrica = New Janus.Windows.UI.Dock.UIPanel
        Me.uiRubricaContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.TabRubrica = New Janus.Windows.UI.Tab.UITab
        Me.uiTabPageGenerale = New Janus.Windows.UI.Tab.UITabPage
        Me.grdAziendaContatto = New Janus.Windows.GridEX.GridEX
        Me.AziendeContattiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FilterEditor1 = New Janus.Windows.FilterEditor.FilterEditor
        Me.uiTabPageRubrica = New Janus.Windows.UI.Tab.UITabPage
        Me.grdRubrica = New Janus.Windows.GridEX.GridEX
        Me.FilterEditor2 = New Janus.Windows.FilterEditor.FilterEditor
        Me.uiTabAzienda = New Janus.Windows.UI.Tab.UITabPage
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.NuovaAzienda = New System.Windows.Forms.ToolStripButton
        Me.CancellaAzienda = New System.Windows.Forms.ToolStripButton
        Me.SalvaAzienda = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AddContattoDaZienda = New System.Windows.Forms.ToolStripButton
        Me.panelAzienda = New System.Windows.Forms.Panel
        Me.Cellulare_2TextBox = New System.Windows.Forms.TextBox
        Me.Rubrica_OriginaleTextBox = New System.Windows.Forms.TextBox
        Me.WEB_2TextBox = New System.Windows.Forms.TextBox
        Me.RegioneTextBox = New System.Windows.Forms.TextBox
        Me.NominativoTextBox = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox
        Me.grdContattiAzienda = New Janus.Windows.GridEX.GridEX
        Me.ContattoDellAziendaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Indirizzo_1TextBox = New System.Windows.Forms.TextBox
        Me.Codice_CCIAATextBox = New System.Windows.Forms.TextBox
        Me.CAPTextBox = New System.Windows.Forms.TextBox
        Me.LocalitaTextBox = New System.Windows.Forms.TextBox
        Me.ProvinciaTextBox = New System.Windows.Forms.TextBox
        Me.NazioneTextBox = New System.Windows.Forms.TextBox
        Me.Telefono_1TextBox = New System.Windows.Forms.TextBox
        Me.Telefono_2TextBox = New System.Windows.Forms.TextBox
        Me.Fax_1TextBox = New System.Windows.Forms.TextBox
        Me.Fax_2TextBox = New System.Windows.Forms.TextBox
        Me.Email_1TextBox = New System.Windows.Forms.TextBox
        Me.Cellulare_1TextBox = New System.Windows.Forms.TextBox
        Me.Email_2TextBox = New System.Windows.Forms.TextBox
        Me.AttivitaTextBox = New System.Windows.Forms.TextBox
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.Codice_FiscaleTextBox = New System.Windows.Forms.TextBox
        Me.WEBTextBox = New System.Windows.Forms.TextBox
        Me.Partita_IVATextBox = New System.Windows.Forms.TextBox
        Me.uiTabPageContatto = New Janus.Windows.UI.Tab.UITabPage
        Me.panelContatto = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ContattoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cellulare_2TextBox1 = New System.Windows.Forms.TextBox
        Me.NominativoTextBox1 = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox1 = New System.Windows.Forms.TextBox
        Me.AttivitaTextBox1 = New System.Windows.Forms.TextBox
        Me.Indirizzo_1TextBox1 = New System.Windows.Forms.TextBox
        Me.CAPTextBox1 = New System.Windows.Forms.TextBox
        Me.LocalitaTextBox1 = New System.Windows.Forms.TextBox
        Me.Email_2TextBox1 = New System.Windows.Forms.TextBox
        Me.ProvinciaTextBox1 = New System.Windows.Forms.TextBox
        Me.Email_1TextBox1 = New System.Windows.Forms.TextBox
        Me.NazioneTextBox1 = New System.Windows.Forms.TextBox
        Me.Telefono_1TextBox1 = New System.Windows.Forms.TextBox
        Me.Fax_1TextBox1 = New System.Windows.Forms.TextBox
        Me.Cellulare_1TextBox1 = New System.Windows.Forms.TextBox
        Me.BNavContatti = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.NuovoContatto = New System.Windows.Forms.ToolStripButton
        Me.CancellaContatto = New System.Windows.Forms.ToolStripButton
        Me.SalvaContatto = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.grdPermessi = New Janus.Windows.GridEX.GridEX
        Me.PermessiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridEXExporter1 = New Janus.Windows.GridEX.Export.GridEXExporter(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.GridEXExporter2 = New Janus.Windows.GridEX.Export.GridEXExporter(Me.components)
        Me.UiCommandBar2 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.ContattoAziendeContattiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TipoPreferenzialeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SottoCategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New Rubrica.RubricaLannobexDataSetTableAdapters.TableAdapterManager
        Me.AnagraficaTableAdapter = New Rubrica.RubricaLannobexDataSetTableAdapters.AnagraficaTableAdapter
        Me.CategoriaTableAdapter = New Rubrica.RubricaLannobexDataSetTableAdapters.CategoriaTableAdapter
        Me.SottocategoriaTableAdapter = New Rubrica.RubricaLannobexDataSetTableAdapters.SottocategoriaTableAdapter
        Me.TipoPreferenzialeTableAdapter = New Rubrica.RubricaLannobexDataSetTableAdapters.TipoPreferenzialeTableAdapter
        Me.AziendeContattiTableAdapter = New Rubrica.RubricaLannobexDataSetTableAdapters.AziendeContattiTableAdapter
        Me.PermessiTableAdapter = New Rubrica.RubricaLannobexDataSetTableAdapters.PermessiTableAdapter
        Me.ContattoTableAdapter = New Rubrica.RubricaLannobexDataSetTableAdapters.ContattoTableAdapter
        NominativoLabel = New System.Windows.Forms.Label
        IndirizzoLabel = New System.Windows.Forms.Label
        Indirizzo_1Label = New System.Windows.Forms.Label
        CAPLabel = New System.Windows.Forms.Label
        LocalitaLabel = New System.Windows.Forms.Label
        ProvinciaLabel = New System.Windows.Forms.Label
        NazioneLabel = New System.Windows.Forms.Label
        Telefono_1Label = New System.Windows.Forms.Label
        Telefono_2Label = New System.Windows.Forms.Label
        Fax_1Label = New System.Windows.Forms.Label
        Fax_2Label = New System.Windows.Forms.Label
        Email_1Label = New System.Windows.Forms.Label
        Email_2Label = New System.Windows.Forms.Label
        AttivitaLabel = New System.Windows.Forms.Label
        NoteLabel = New System.Windows.Forms.Label
        WEBLabel = New System.Windows.Forms.Label
        Partita_IVALabel = New System.Windows.Forms.Label
        Codice_FiscaleLabel = New System.Windows.Forms.Label
        Cellulare_1Label = New System.Windows.Forms.Label
        Codice_CCIAALabel = New System.Windows.Forms.Label
        NominativoLabel1 = New System.Windows.Forms.Label
        IndirizzoLabel1 = New System.Windows.Forms.Label
        Indirizzo_1Label1 = New System.Windows.Forms.Label
        CAPLabel1 = New System.Windows.Forms.Label
        LocalitaLabel1 = New System.Windows.Forms.Label
        ProvinciaLabel1 = New System.Windows.Forms.Label
        NazioneLabel1 = New System.Windows.Forms.Label
        Telefono_1Label1 = New System.Windows.Forms.Label
        Cellulare_1Label1 = New System.Windows.Forms.Label
        Cellulare_2Label1 = New System.Windows.Forms.Label
        Fax_1Label1 = New System.Windows.Forms.Label
        Email_1Label1 = New System.Windows.Forms.Label
        Email_2Label1 = New System.Windows.Forms.Label
        AttivitaLabel1 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Email_4Label = New System.Windows.Forms.Label
        WEB_2Label = New System.Windows.Forms.Label
        Rubrica_OriginaleLabel = New System.Windows.Forms.Label
        Cellulare_2Label2 = New System.Windows.Forms.Label
        RegioneLabel1 = New System.Windows.Forms.Label
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RubricaLannobexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiComand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiComand.SuspendLayout()
        Me.uiComandContainer.SuspendLayout()
        CType(Me.uiEmailPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiEmailPanel.SuspendLayout()
        Me.uiEmailPanelContainer.SuspendLayout()
        CType(Me.grdCCN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiMainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiMainPanel.SuspendLayout()
        CType(Me.uiRubrica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiRubrica.SuspendLayout()
        Me.uiRubricaContainer.SuspendLayout()
        CType(Me.TabRubrica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabRubrica.SuspendLayout()
        Me.uiTabPageGenerale.SuspendLayout()
        CType(Me.grdAziendaContatto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AziendeContattiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiTabPageRubrica.SuspendLayout()
        CType(Me.grdRubrica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiTabAzienda.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.panelAzienda.SuspendLayout()
        CType(Me.grdContattiAzienda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattoDellAziendaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiTabPageContatto.SuspendLayout()
        Me.panelContatto.SuspendLayout()
        CType(Me.ContattoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BNavContatti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BNavContatti.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.grdPermessi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PermessiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattoAziendeContattiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoPreferenzialeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SottoCategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NominativoLabel
        '
        NominativoLabel.AutoSize = True
        NominativoLabel.BackColor = System.Drawing.Color.Transparent
        NominativoLabel.Location = New System.Drawing.Point(17, 69)
        NominativoLabel.Name = "NominativoLabel"
        NominativoLabel.Size = New System.Drawing.Size(71, 14)
        NominativoLabel.TabIndex = 4
        NominativoLabel.Text = "Nominativo:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.BackColor = System.Drawing.Color.Transparent
        IndirizzoLabel.Location = New System.Drawing.Point(17, 101)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(54, 14)
        IndirizzoLabel.TabIndex = 6
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'Indirizzo_1Label
        '
        Indirizzo_1Label.AutoSize = True
        Indirizzo_1Label.BackColor = System.Drawing.Color.Transparent
        Indirizzo_1Label.Location = New System.Drawing.Point(17, 133)
        Indirizzo_1Label.Name = "Indirizzo_1Label"
        Indirizzo_1Label.Size = New System.Drawing.Size(65, 14)
        Indirizzo_1Label.TabIndex = 8
        Indirizzo_1Label.Text = "Indirizzo 1:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.BackColor = System.Drawing.Color.Transparent
        CAPLabel.Location = New System.Drawing.Point(17, 165)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(33, 14)
        CAPLabel.TabIndex = 10
        CAPLabel.Text = "CAP:"
        '
        'LocalitaLabel
        '
        LocalitaLabel.AutoSize = True
        LocalitaLabel.BackColor = System.Drawing.Color.Transparent
        LocalitaLabel.Location = New System.Drawing.Point(17, 197)
        LocalitaLabel.Name = "LocalitaLabel"
        LocalitaLabel.Size = New System.Drawing.Size(51, 14)
        LocalitaLabel.TabIndex = 12
        LocalitaLabel.Text = "Localita:"
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AutoSize = True
        ProvinciaLabel.BackColor = System.Drawing.Color.Transparent
        ProvinciaLabel.Location = New System.Drawing.Point(17, 229)
        ProvinciaLabel.Name = "ProvinciaLabel"
        ProvinciaLabel.Size = New System.Drawing.Size(58, 14)
        ProvinciaLabel.TabIndex = 14
        ProvinciaLabel.Text = "Provincia:"
        '
        'NazioneLabel
        '
        NazioneLabel.AutoSize = True
        NazioneLabel.BackColor = System.Drawing.Color.Transparent
        NazioneLabel.Location = New System.Drawing.Point(17, 293)
        NazioneLabel.Name = "NazioneLabel"
        NazioneLabel.Size = New System.Drawing.Size(53, 14)
        NazioneLabel.TabIndex = 16
        NazioneLabel.Text = "Nazione:"
        '
        'Telefono_1Label
        '
        Telefono_1Label.AutoSize = True
        Telefono_1Label.BackColor = System.Drawing.Color.Transparent
        Telefono_1Label.Location = New System.Drawing.Point(17, 325)
        Telefono_1Label.Name = "Telefono_1Label"
        Telefono_1Label.Size = New System.Drawing.Size(71, 14)
        Telefono_1Label.TabIndex = 18
        Telefono_1Label.Text = "Telefono 1:"
        '
        'Telefono_2Label
        '
        Telefono_2Label.AutoSize = True
        Telefono_2Label.BackColor = System.Drawing.Color.Transparent
        Telefono_2Label.Location = New System.Drawing.Point(17, 357)
        Telefono_2Label.Name = "Telefono_2Label"
        Telefono_2Label.Size = New System.Drawing.Size(71, 14)
        Telefono_2Label.TabIndex = 20
        Telefono_2Label.Text = "Telefono 2:"
        '
        'Fax_1Label
        '
        Fax_1Label.AutoSize = True
        Fax_1Label.BackColor = System.Drawing.Color.Transparent
        Fax_1Label.Location = New System.Drawing.Point(382, 69)
        Fax_1Label.Name = "Fax_1Label"
        Fax_1Label.Size = New System.Drawing.Size(40, 14)
        Fax_1Label.TabIndex = 22
        Fax_1Label.Text = "Fax 1:"
        '
        'Fax_2Label
        '
        Fax_2Label.AutoSize = True
        Fax_2Label.BackColor = System.Drawing.Color.Transparent
        Fax_2Label.Location = New System.Drawing.Point(382, 101)
        Fax_2Label.Name = "Fax_2Label"
        Fax_2Label.Size = New System.Drawing.Size(40, 14)
        Fax_2Label.TabIndex = 24
        Fax_2Label.Text = "Fax 2:"
        '
        'Email_1Label
        '
        Email_1Label.AutoSize = True
        Email_1Label.BackColor = System.Drawing.Color.Transparent
        Email_1Label.Location = New System.Drawing.Point(382, 133)
        Email_1Label.Name = "Email_1Label"
        Email_1Label.Size = New System.Drawing.Size(49, 14)
        Email_1Label.TabIndex = 26
        Email_1Label.Text = "Email 1:"
        '
        'Email_2Label
        '
        Email_2Label.AutoSize = True
        Email_2Label.BackColor = System.Drawing.Color.Transparent
        Email_2Label.Location = New System.Drawing.Point(382, 165)
        Email_2Label.Name = "Email_2Label"
        Email_2Label.Size = New System.Drawing.Size(49, 14)
        Email_2Label.TabIndex = 30
        Email_2Label.Text = "Email 2:"
        '
        'AttivitaLabel
        '
        AttivitaLabel.AutoSize = True
        AttivitaLabel.BackColor = System.Drawing.Color.Transparent
        AttivitaLabel.Location = New System.Drawing.Point(17, 39)
        AttivitaLabel.Name = "AttivitaLabel"
        AttivitaLabel.Size = New System.Drawing.Size(50, 14)
        AttivitaLabel.TabIndex = 32
        AttivitaLabel.Text = "Attivita:"
        '
        'NoteLabel
        '
        NoteLabel.AutoSize = True
        NoteLabel.BackColor = System.Drawing.Color.Transparent
        NoteLabel.Location = New System.Drawing.Point(382, 357)
        NoteLabel.Name = "NoteLabel"
        NoteLabel.Size = New System.Drawing.Size(38, 14)
        NoteLabel.TabIndex = 34
        NoteLabel.Text = "Note:"
        '
        'WEBLabel
        '
        WEBLabel.AutoSize = True
        WEBLabel.BackColor = System.Drawing.Color.Transparent
        WEBLabel.Location = New System.Drawing.Point(382, 197)
        WEBLabel.Name = "WEBLabel"
        WEBLabel.Size = New System.Drawing.Size(48, 14)
        WEBLabel.TabIndex = 36
        WEBLabel.Text = "WEB 1:"
        '
        'Partita_IVALabel
        '
        Partita_IVALabel.AutoSize = True
        Partita_IVALabel.BackColor = System.Drawing.Color.Transparent
        Partita_IVALabel.Location = New System.Drawing.Point(382, 261)
        Partita_IVALabel.Name = "Partita_IVALabel"
        Partita_IVALabel.Size = New System.Drawing.Size(70, 14)
        Partita_IVALabel.TabIndex = 44
        Partita_IVALabel.Text = "Partita IVA:"
        '
        'Codice_FiscaleLabel
        '
        Codice_FiscaleLabel.AutoSize = True
        Codice_FiscaleLabel.BackColor = System.Drawing.Color.Transparent
        Codice_FiscaleLabel.Location = New System.Drawing.Point(382, 293)
        Codice_FiscaleLabel.Name = "Codice_FiscaleLabel"
        Codice_FiscaleLabel.Size = New System.Drawing.Size(85, 14)
        Codice_FiscaleLabel.TabIndex = 46
        Codice_FiscaleLabel.Text = "Codice Fiscale:"
        '
        'Cellulare_1Label
        '
        Cellulare_1Label.AutoSize = True
        Cellulare_1Label.BackColor = System.Drawing.Color.Transparent
        Cellulare_1Label.Location = New System.Drawing.Point(17, 389)
        Cellulare_1Label.Name = "Cellulare_1Label"
        Cellulare_1Label.Size = New System.Drawing.Size(66, 14)
        Cellulare_1Label.TabIndex = 54
        Cellulare_1Label.Text = "Cellulare 1:"
        '
        'Codice_CCIAALabel
        '
        Codice_CCIAALabel.AutoSize = True
        Codice_CCIAALabel.BackColor = System.Drawing.Color.Transparent
        Codice_CCIAALabel.Location = New System.Drawing.Point(382, 325)
        Codice_CCIAALabel.Name = "Codice_CCIAALabel"
        Codice_CCIAALabel.Size = New System.Drawing.Size(35, 14)
        Codice_CCIAALabel.TabIndex = 72
        Codice_CCIAALabel.Text = "SOA:"
        '
        'NominativoLabel1
        '
        NominativoLabel1.AutoSize = True
        NominativoLabel1.BackColor = System.Drawing.Color.Transparent
        NominativoLabel1.Location = New System.Drawing.Point(20, 21)
        NominativoLabel1.Name = "NominativoLabel1"
        NominativoLabel1.Size = New System.Drawing.Size(71, 14)
        NominativoLabel1.TabIndex = 0
        NominativoLabel1.Text = "Nominativo:"
        '
        'IndirizzoLabel1
        '
        IndirizzoLabel1.AutoSize = True
        IndirizzoLabel1.BackColor = System.Drawing.Color.Transparent
        IndirizzoLabel1.Location = New System.Drawing.Point(20, 97)
        IndirizzoLabel1.Name = "IndirizzoLabel1"
        IndirizzoLabel1.Size = New System.Drawing.Size(54, 14)
        IndirizzoLabel1.TabIndex = 2
        IndirizzoLabel1.Text = "Indirizzo:"
        '
        'Indirizzo_1Label1
        '
        Indirizzo_1Label1.AutoSize = True
        Indirizzo_1Label1.BackColor = System.Drawing.Color.Transparent
        Indirizzo_1Label1.Location = New System.Drawing.Point(20, 135)
        Indirizzo_1Label1.Name = "Indirizzo_1Label1"
        Indirizzo_1Label1.Size = New System.Drawing.Size(65, 14)
        Indirizzo_1Label1.TabIndex = 4
        Indirizzo_1Label1.Text = "Indirizzo 1:"
        '
        'CAPLabel1
        '
        CAPLabel1.AutoSize = True
        CAPLabel1.BackColor = System.Drawing.Color.Transparent
        CAPLabel1.Location = New System.Drawing.Point(20, 173)
        CAPLabel1.Name = "CAPLabel1"
        CAPLabel1.Size = New System.Drawing.Size(33, 14)
        CAPLabel1.TabIndex = 6
        CAPLabel1.Text = "CAP:"
        '
        'LocalitaLabel1
        '
        LocalitaLabel1.AutoSize = True
        LocalitaLabel1.BackColor = System.Drawing.Color.Transparent
        LocalitaLabel1.Location = New System.Drawing.Point(20, 211)
        LocalitaLabel1.Name = "LocalitaLabel1"
        LocalitaLabel1.Size = New System.Drawing.Size(51, 14)
        LocalitaLabel1.TabIndex = 8
        LocalitaLabel1.Text = "Localita:"
        '
        'ProvinciaLabel1
        '
        ProvinciaLabel1.AutoSize = True
        ProvinciaLabel1.BackColor = System.Drawing.Color.Transparent
        ProvinciaLabel1.Location = New System.Drawing.Point(20, 249)
        ProvinciaLabel1.Name = "ProvinciaLabel1"
        ProvinciaLabel1.Size = New System.Drawing.Size(58, 14)
        ProvinciaLabel1.TabIndex = 10
        ProvinciaLabel1.Text = "Provincia:"
        '
        'NazioneLabel1
        '
        NazioneLabel1.AutoSize = True
        NazioneLabel1.BackColor = System.Drawing.Color.Transparent
        NazioneLabel1.Location = New System.Drawing.Point(20, 325)
        NazioneLabel1.Name = "NazioneLabel1"
        NazioneLabel1.Size = New System.Drawing.Size(53, 14)
        NazioneLabel1.TabIndex = 12
        NazioneLabel1.Text = "Nazione:"
        '
        'Telefono_1Label1
        '
        Telefono_1Label1.AutoSize = True
        Telefono_1Label1.BackColor = System.Drawing.Color.Transparent
        Telefono_1Label1.Location = New System.Drawing.Point(20, 363)
        Telefono_1Label1.Name = "Telefono_1Label1"
        Telefono_1Label1.Size = New System.Drawing.Size(60, 14)
        Telefono_1Label1.TabIndex = 14
        Telefono_1Label1.Text = "Telefono:"
        '
        'Cellulare_1Label1
        '
        Cellulare_1Label1.AutoSize = True
        Cellulare_1Label1.BackColor = System.Drawing.Color.Transparent
        Cellulare_1Label1.Location = New System.Drawing.Point(20, 401)
        Cellulare_1Label1.Name = "Cellulare_1Label1"
        Cellulare_1Label1.Size = New System.Drawing.Size(66, 14)
        Cellulare_1Label1.TabIndex = 18
        Cellulare_1Label1.Text = "Cellulare 1:"
        '
        'Cellulare_2Label1
        '
        Cellulare_2Label1.AutoSize = True
        Cellulare_2Label1.BackColor = System.Drawing.Color.Transparent
        Cellulare_2Label1.Location = New System.Drawing.Point(17, 421)
        Cellulare_2Label1.Name = "Cellulare_2Label1"
        Cellulare_2Label1.Size = New System.Drawing.Size(66, 14)
        Cellulare_2Label1.TabIndex = 20
        Cellulare_2Label1.Text = "Cellulare 2:"
        '
        'Fax_1Label1
        '
        Fax_1Label1.AutoSize = True
        Fax_1Label1.BackColor = System.Drawing.Color.Transparent
        Fax_1Label1.Location = New System.Drawing.Point(20, 477)
        Fax_1Label1.Name = "Fax_1Label1"
        Fax_1Label1.Size = New System.Drawing.Size(29, 14)
        Fax_1Label1.TabIndex = 22
        Fax_1Label1.Text = "Fax:"
        '
        'Email_1Label1
        '
        Email_1Label1.AutoSize = True
        Email_1Label1.BackColor = System.Drawing.Color.Transparent
        Email_1Label1.Location = New System.Drawing.Point(20, 515)
        Email_1Label1.Name = "Email_1Label1"
        Email_1Label1.Size = New System.Drawing.Size(49, 14)
        Email_1Label1.TabIndex = 26
        Email_1Label1.Text = "Email 1:"
        '
        'Email_2Label1
        '
        Email_2Label1.AutoSize = True
        Email_2Label1.BackColor = System.Drawing.Color.Transparent
        Email_2Label1.Location = New System.Drawing.Point(19, 553)
        Email_2Label1.Name = "Email_2Label1"
        Email_2Label1.Size = New System.Drawing.Size(49, 14)
        Email_2Label1.TabIndex = 28
        Email_2Label1.Text = "Email 2:"
        '
        'AttivitaLabel1
        '
        AttivitaLabel1.AutoSize = True
        AttivitaLabel1.BackColor = System.Drawing.Color.Transparent
        AttivitaLabel1.Location = New System.Drawing.Point(20, 59)
        AttivitaLabel1.Name = "AttivitaLabel1"
        AttivitaLabel1.Size = New System.Drawing.Size(50, 14)
        AttivitaLabel1.TabIndex = 34
        AttivitaLabel1.Text = "Attivita:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Location = New System.Drawing.Point(17, 463)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 14)
        Label1.TabIndex = 79
        Label1.Text = "Contatti:"
        '
        'Email_4Label
        '
        Email_4Label.AutoSize = True
        Email_4Label.Location = New System.Drawing.Point(17, 261)
        Email_4Label.Name = "Email_4Label"
        Email_4Label.Size = New System.Drawing.Size(55, 14)
        Email_4Label.TabIndex = 87
        Email_4Label.Text = "Regione:"
        '
        'WEB_2Label
        '
        WEB_2Label.AutoSize = True
        WEB_2Label.Location = New System.Drawing.Point(382, 229)
        WEB_2Label.Name = "WEB_2Label"
        WEB_2Label.Size = New System.Drawing.Size(48, 14)
        WEB_2Label.TabIndex = 89
        WEB_2Label.Text = "WEB 2:"
        '
        'Rubrica_OriginaleLabel
        '
        Rubrica_OriginaleLabel.AutoSize = True
        Rubrica_OriginaleLabel.Location = New System.Drawing.Point(756, 68)
        Rubrica_OriginaleLabel.Name = "Rubrica_OriginaleLabel"
        Rubrica_OriginaleLabel.Size = New System.Drawing.Size(100, 14)
        Rubrica_OriginaleLabel.TabIndex = 91
        Rubrica_OriginaleLabel.Text = "Rubrica Originale:"
        '
        'Cellulare_2Label2
        '
        Cellulare_2Label2.AutoSize = True
        Cellulare_2Label2.BackColor = System.Drawing.Color.Transparent
        Cellulare_2Label2.Location = New System.Drawing.Point(19, 439)
        Cellulare_2Label2.Name = "Cellulare_2Label2"
        Cellulare_2Label2.Size = New System.Drawing.Size(66, 14)
        Cellulare_2Label2.TabIndex = 35
        Cellulare_2Label2.Text = "Cellulare 2:"
        '
        'RegioneLabel1
        '
        RegioneLabel1.AutoSize = True
        RegioneLabel1.BackColor = System.Drawing.Color.Transparent
        RegioneLabel1.Location = New System.Drawing.Point(18, 287)
        RegioneLabel1.Name = "RegioneLabel1"
        RegioneLabel1.Size = New System.Drawing.Size(55, 14)
        RegioneLabel1.TabIndex = 37
        RegioneLabel1.Text = "Regione:"
        '
        'AnagraficaBindingSource
        '
        Me.AnagraficaBindingSource.DataMember = "Anagrafica"
        Me.AnagraficaBindingSource.DataSource = Me.RubricaLannobexDataSet
        '
        'RubricaLannobexDataSet
        '
        Me.RubricaLannobexDataSet.DataSetName = "RubricaLannobexDataSet"
        Me.RubricaLannobexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VisualStyleManager1
        '
        JanusColorScheme1.HighlightTextColor = System.Drawing.SystemColors.HighlightText
        JanusColorScheme1.Name = "PRIRIMEX"
        JanusColorScheme1.Office2007CustomColor = System.Drawing.Color.Empty
        JanusColorScheme1.VisualStyle = Janus.Windows.Common.VisualStyle.Office2007
        Me.VisualStyleManager1.ColorSchemes.Add(JanusColorScheme1)
        Me.VisualStyleManager1.DefaultColorScheme = "PRIRIMEX"
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Location = New System.Drawing.Point(10, 613)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(181, 32)
        Me.btnSend.TabIndex = 7
        Me.btnSend.Text = "Open email with Outlook"
        Me.btnSend.VisualStyleManager = Me.VisualStyleManager1
        '
        'grdA
        '
        Me.grdA.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdA.AllowColumnDrag = False
        Me.grdA.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdA.AllowDrop = True
        Me.grdA.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.grdA.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
        grdA_DesignTimeLayout.LayoutString = resources.GetString("grdA_DesignTimeLayout.LayoutString")
        Me.grdA.DesignTimeLayout = grdA_DesignTimeLayout
        Me.grdA.GroupByBoxVisible = False
        Me.grdA.Location = New System.Drawing.Point(10, 11)
        Me.grdA.Margin = New System.Windows.Forms.Padding(4)
        Me.grdA.Name = "grdA"
        Me.grdA.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdA.Size = New System.Drawing.Size(181, 167)
        Me.grdA.TabIndex = 1
        Me.grdA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdA.VisualStyleManager = Me.VisualStyleManager1
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Nothing
        Me.UiCommandBar1.Key = "CommandBar1"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.Size = New System.Drawing.Size(49, 26)
        Me.UiCommandBar1.Text = "CommandBar1"
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.AllowPanelDrag = False
        Me.UiPanelManager1.AllowPanelDrop = False
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.VisualStyleManager = Me.VisualStyleManager1
        Me.uiComand.Id = New System.Guid("575bfc5a-6271-496d-8b09-bfa9ef73a58c")
        Me.UiPanelManager1.Panels.Add(Me.uiComand)
        Me.uiEmailPanel.Id = New System.Guid("72fb71b3-edb1-4821-a7f0-1d45a4f901c3")
        Me.UiPanelManager1.Panels.Add(Me.uiEmailPanel)
        Me.uiMainPanel.Id = New System.Guid("69ba8861-126f-4c72-b4a1-9dcfa2fae912")
        Me.uiMainPanel.StaticGroup = True
        Me.uiRubrica.Id = New System.Guid("6a547498-1e22-45ea-90a7-a0976b04de8c")
        Me.uiMainPanel.Panels.Add(Me.uiRubrica)
        Me.UiPanelManager1.Panels.Add(Me.uiMainPanel)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("69ba8861-126f-4c72-b4a1-9dcfa2fae912"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(790, 675), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6a547498-1e22-45ea-90a7-a0976b04de8c"), New System.Guid("69ba8861-126f-4c72-b4a1-9dcfa2fae912"), 603, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("575bfc5a-6271-496d-8b09-bfa9ef73a58c"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(1002, 49), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("72fb71b3-edb1-4821-a7f0-1d45a4f901c3"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(212, 675), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("72fb71b3-edb1-4821-a7f0-1d45a4f901c3"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(212, 657), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a60839c4-400d-430f-a1cf-2d55893584c2"), New System.Drawing.Point(249, 408), New System.Drawing.Size(200, 200), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("72fb71b3-edb1-4821-a7f0-1d45a4f901c3"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("575bfc5a-6271-496d-8b09-bfa9ef73a58c"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("69ba8861-126f-4c72-b4a1-9dcfa2fae912"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6a547498-1e22-45ea-90a7-a0976b04de8c"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("56307cac-2a8f-498b-946a-293e83e86b8d"), New System.Drawing.Point(1354, 456), New System.Drawing.Size(200, 200), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiComand
        '
        Me.uiComand.AllowResize = Janus.Windows.UI.InheritableBoolean.False
        Me.uiComand.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiComand.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiComand.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.GradientUnderline
        Me.uiComand.InnerContainer = Me.uiComandContainer
        Me.uiComand.Location = New System.Drawing.Point(3, 678)
        Me.uiComand.Name = "uiComand"
        Me.uiComand.Size = New System.Drawing.Size(1002, 49)
        Me.uiComand.TabIndex = 4
        Me.uiComand.Text = "Comandi"
        '
        'uiComandContainer
        '
        Me.uiComandContainer.Controls.Add(Me.btnCancellaMultipla)
        Me.uiComandContainer.Controls.Add(Me.btnStampaSelez)
        Me.uiComandContainer.Controls.Add(Me.btnAggiorna)
        Me.uiComandContainer.Controls.Add(Me.btnResetLayout)
        Me.uiComandContainer.Controls.Add(Me.btnNuovaAzienda)
        Me.uiComandContainer.Controls.Add(Me.btnCampi)
        Me.uiComandContainer.Controls.Add(Me.btnEsporta)
        Me.uiComandContainer.Controls.Add(Me.btnLayout)
        Me.uiComandContainer.Location = New System.Drawing.Point(1, 5)
        Me.uiComandContainer.Name = "uiComandContainer"
        Me.uiComandContainer.Size = New System.Drawing.Size(1000, 43)
        Me.uiComandContainer.TabIndex = 0
        '
        'btnCancellaMultipla
        '
        Me.btnCancellaMultipla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancellaMultipla.Location = New System.Drawing.Point(354, 6)
        Me.btnCancellaMultipla.Name = "btnCancellaMultipla"
        Me.btnCancellaMultipla.Size = New System.Drawing.Size(86, 32)
        Me.btnCancellaMultipla.TabIndex = 9
        Me.btnCancellaMultipla.Text = "Cancella selezionati"
        Me.btnCancellaMultipla.VisualStyleManager = Me.VisualStyleManager1
        '
        'btnStampaSelez
        '
        Me.btnStampaSelez.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStampaSelez.Location = New System.Drawing.Point(446, 6)
        Me.btnStampaSelez.Name = "btnStampaSelez"
        Me.btnStampaSelez.Size = New System.Drawing.Size(86, 32)
        Me.btnStampaSelez.TabIndex = 8
        Me.btnStampaSelez.Text = "Stampa selezionati"
        Me.btnStampaSelez.VisualStyleManager = Me.VisualStyleManager1
        '
        'btnAggiorna
        '
        Me.btnAggiorna.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAggiorna.Location = New System.Drawing.Point(9, 6)
        Me.btnAggiorna.Name = "btnAggiorna"
        Me.btnAggiorna.Size = New System.Drawing.Size(86, 32)
        Me.btnAggiorna.TabIndex = 7
        Me.btnAggiorna.Text = "Aggiorna"
        Me.btnAggiorna.VisualStyleManager = Me.VisualStyleManager1
        '
        'btnResetLayout
        '
        Me.btnResetLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResetLayout.Location = New System.Drawing.Point(630, 6)
        Me.btnResetLayout.Name = "btnResetLayout"
        Me.btnResetLayout.Size = New System.Drawing.Size(86, 32)
        Me.btnResetLayout.TabIndex = 6
        Me.btnResetLayout.Text = "Reset Layout"
        Me.btnResetLayout.VisualStyleManager = Me.VisualStyleManager1
        '
        'btnNuovaAzienda
        '
        Me.btnNuovaAzienda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNuovaAzienda.Location = New System.Drawing.Point(538, 6)
        Me.btnNuovaAzienda.Name = "btnNuovaAzienda"
        Me.btnNuovaAzienda.Size = New System.Drawing.Size(86, 32)
        Me.btnNuovaAzienda.TabIndex = 5
        Me.btnNuovaAzienda.Text = "Nuova Azienda"
        Me.btnNuovaAzienda.VisualStyleManager = Me.VisualStyleManager1
        '
        'btnCampi
        '
        Me.btnCampi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCampi.Location = New System.Drawing.Point(906, 6)
        Me.btnCampi.Name = "btnCampi"
        Me.btnCampi.Size = New System.Drawing.Size(86, 32)
        Me.btnCampi.TabIndex = 4
        Me.btnCampi.Text = "Campi"
        Me.btnCampi.VisualStyleManager = Me.VisualStyleManager1
        '
        'btnEsporta
        '
        Me.btnEsporta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEsporta.Location = New System.Drawing.Point(814, 6)
        Me.btnEsporta.Name = "btnEsporta"
        Me.btnEsporta.Size = New System.Drawing.Size(86, 32)
        Me.btnEsporta.TabIndex = 3
        Me.btnEsporta.Text = "Esporta xls"
        Me.btnEsporta.VisualStyleManager = Me.VisualStyleManager1
        '
        'btnLayout
        '
        Me.btnLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLayout.Location = New System.Drawing.Point(722, 6)
        Me.btnLayout.Name = "btnLayout"
        Me.btnLayout.Size = New System.Drawing.Size(86, 32)
        Me.btnLayout.TabIndex = 2
        Me.btnLayout.Text = "Salva Layout"
        Me.btnLayout.VisualStyleManager = Me.VisualStyleManager1
        '
        'uiEmailPanel
        '
        Me.uiEmailPanel.AllowResize = Janus.Windows.UI.InheritableBoolean.False
        Me.uiEmailPanel.CaptionHeight = 23
        Me.uiEmailPanel.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiEmailPanel.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.GradientUnderline
        Me.uiEmailPanel.InnerContainer = Me.uiEmailPanelContainer
        Me.uiEmailPanel.Location = New System.Drawing.Point(3, 3)
        Me.uiEmailPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.uiEmailPanel.Name = "uiEmailPanel"
        Me.uiEmailPanel.Size = New System.Drawing.Size(212, 675)
        Me.uiEmailPanel.TabIndex = 4
        Me.uiEmailPanel.Text = "Email"
        '
        'uiEmailPanelContainer
        '
        Me.uiEmailPanelContainer.Controls.Add(Me.grdCCN)
        Me.uiEmailPanelContainer.Controls.Add(Me.grdCC)
        Me.uiEmailPanelContainer.Controls.Add(Me.btnSend)
        Me.uiEmailPanelContainer.Controls.Add(Me.grdA)
        Me.uiEmailPanelContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiEmailPanelContainer.Margin = New System.Windows.Forms.Padding(4)
        Me.uiEmailPanelContainer.Name = "uiEmailPanelContainer"
        Me.uiEmailPanelContainer.Size = New System.Drawing.Size(206, 651)
        Me.uiEmailPanelContainer.TabIndex = 0
        '
        'grdCCN
        '
        Me.grdCCN.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdCCN.AllowColumnDrag = False
        Me.grdCCN.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdCCN.AllowDrop = True
        Me.grdCCN.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.grdCCN.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
        grdCCN_DesignTimeLayout.LayoutString = resources.GetString("grdCCN_DesignTimeLayout.LayoutString")
        Me.grdCCN.DesignTimeLayout = grdCCN_DesignTimeLayout
        Me.grdCCN.GroupByBoxVisible = False
        Me.grdCCN.Location = New System.Drawing.Point(10, 361)
        Me.grdCCN.Margin = New System.Windows.Forms.Padding(4)
        Me.grdCCN.Name = "grdCCN"
        Me.grdCCN.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdCCN.Size = New System.Drawing.Size(181, 167)
        Me.grdCCN.TabIndex = 12
        Me.grdCCN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdCCN.VisualStyleManager = Me.VisualStyleManager1
        '
        'grdCC
        '
        Me.grdCC.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdCC.AllowColumnDrag = False
        Me.grdCC.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdCC.AllowDrop = True
        Me.grdCC.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.grdCC.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
        grdCC_DesignTimeLayout.LayoutString = resources.GetString("grdCC_DesignTimeLayout.LayoutString")
        Me.grdCC.DesignTimeLayout = grdCC_DesignTimeLayout
        Me.grdCC.GroupByBoxVisible = False
        Me.grdCC.Location = New System.Drawing.Point(9, 186)
        Me.grdCC.Margin = New System.Windows.Forms.Padding(4)
        Me.grdCC.Name = "grdCC"
        Me.grdCC.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdCC.Size = New System.Drawing.Size(181, 167)
        Me.grdCC.TabIndex = 11
        Me.grdCC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdCC.VisualStyleManager = Me.VisualStyleManager1
        '
        'uiMainPanel
        '
        Me.uiMainPanel.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiMainPanel.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiMainPanel.Location = New System.Drawing.Point(215, 3)
        Me.uiMainPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.uiMainPanel.Name = "uiMainPanel"
        Me.uiMainPanel.Size = New System.Drawing.Size(790, 675)
        Me.uiMainPanel.TabIndex = 4
        Me.uiMainPanel.Text = "Rubrica - Lannobex"
        '
        'uiRubrica
        '
        Me.uiRubrica.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiRubrica.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.GradientUnderline
        Me.uiRubrica.InnerContainer = Me.uiRubricaContainer
        Me.uiRubrica.Location = New System.Drawing.Point(0, 0)
        Me.uiRubrica.Margin = New System.Windows.Forms.Padding(4)
        Me.uiRubrica.Name = "uiRubrica"
        Me.uiRubrica.Size = New System.Drawing.Size(790, 675)
        Me.uiRubrica.TabIndex = 4
        Me.uiRubrica.Text = "Rubrica"
        '
        'uiRubricaContainer
        '
        Me.uiRubricaContainer.Controls.Add(Me.TabRubrica)
        Me.uiRubricaContainer.Location = New System.Drawing.Point(1, 23)
        Me.uiRubricaContainer.Margin = New System.Windows.Forms.Padding(4)
        Me.uiRubricaContainer.Name = "uiRubricaContainer"
        Me.uiRubricaContainer.Size = New System.Drawing.Size(788, 651)
        Me.uiRubricaContainer.TabIndex = 0
        '
        'TabRubrica
        '
        Me.TabRubrica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabRubrica.Location = New System.Drawing.Point(0, 0)
        Me.TabRubrica.Name = "TabRubrica"
        Me.TabRubrica.Size = New System.Drawing.Size(788, 651)
        Me.TabRubrica.TabIndex = 1
        Me.TabRubrica.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.uiTabPageGenerale, Me.uiTabPageRubrica, Me.uiTabAzienda, Me.uiTabPageContatto, Me.UiTabPage2})
        Me.TabRubrica.VisualStyleManager = Me.VisualStyleManager1
        '
        'uiTabPageGenerale
        '
        Me.uiTabPageGenerale.Controls.Add(Me.grdAziendaContatto)
        Me.uiTabPageGenerale.Controls.Add(Me.FilterEditor1)
        Me.uiTabPageGenerale.Image = CType(resources.GetObject("uiTabPageGenerale.Image"), System.Drawing.Image)
        Me.uiTabPageGenerale.Location = New System.Drawing.Point(1, 23)
        Me.uiTabPageGenerale.Name = "uiTabPageGenerale"
        Me.uiTabPageGenerale.Size = New System.Drawing.Size(786, 627)
        Me.uiTabPageGenerale.TabStop = True
        Me.uiTabPageGenerale.Text = "Vista generale"
        '
        'grdAziendaContatto
        '
        Me.grdAziendaContatto.AllowDrop = True
        Me.grdAziendaContatto.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdAziendaContatto.BuiltInTextsData = "<LocalizableData ID=""LocalizableStrings"" Collection=""true""><GroupByBoxInfo>Trasc" & _
            "ina qui una colonna per raggruppare per questa colonna</GroupByBoxInfo></Localiza" & _
            "bleData>"
        Me.grdAziendaContatto.DataSource = Me.AziendeContattiBindingSource
        grdAziendaContatto_DesignTimeLayout.LayoutString = resources.GetString("grdAziendaContatto_DesignTimeLayout.LayoutString")
        Me.grdAziendaContatto.DesignTimeLayout = grdAziendaContatto_DesignTimeLayout
        Me.grdAziendaContatto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAziendaContatto.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.grdAziendaContatto.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.ConditionOperatorDropDown
        Me.grdAziendaContatto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdAziendaContatto.Hierarchical = True
        Me.grdAziendaContatto.Location = New System.Drawing.Point(0, 45)
        Me.grdAziendaContatto.Name = "grdAziendaContatto"
        Me.grdAziendaContatto.Size = New System.Drawing.Size(786, 582)
        Me.grdAziendaContatto.TabIndex = 0
        Me.grdAziendaContatto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdAziendaContatto.VisualStyleManager = Me.VisualStyleManager1
        '
        'AziendeContattiBindingSource
        '
        Me.AziendeContattiBindingSource.DataMember = "AziendeContatti"
        Me.AziendeContattiBindingSource.DataSource = Me.RubricaLannobexDataSet
        '
        'FilterEditor1
        '
        Me.FilterEditor1.AutomaticHeightResize = True
        Me.FilterEditor1.BackColor = System.Drawing.Color.Transparent
        Me.FilterEditor1.BuiltInTextsData = resources.GetString("FilterEditor1.BuiltInTextsData")
        Me.FilterEditor1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterEditor1.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.None
        Me.FilterEditor1.Location = New System.Drawing.Point(0, 0)
        Me.FilterEditor1.MinSize = New System.Drawing.Size(16, 45)
        Me.FilterEditor1.Name = "FilterEditor1"
        Me.FilterEditor1.ScrollMode = Janus.Windows.UI.Dock.ScrollMode.Automatic
        Me.FilterEditor1.ScrollStep = 15
        Me.FilterEditor1.Size = New System.Drawing.Size(786, 45)
        Me.FilterEditor1.SourceControl = Me.grdAziendaContatto
        '
        'uiTabPageRubrica
        '
        Me.uiTabPageRubrica.Controls.Add(Me.grdRubrica)
        Me.uiTabPageRubrica.Controls.Add(Me.FilterEditor2)
        Me.uiTabPageRubrica.Image = CType(resources.GetObject("uiTabPageRubrica.Image"), System.Drawing.Image)
        Me.uiTabPageRubrica.Location = New System.Drawing.Point(1, 23)
        Me.uiTabPageRubrica.Name = "uiTabPageRubrica"
        Me.uiTabPageRubrica.Size = New System.Drawing.Size(786, 627)
        Me.uiTabPageRubrica.TabStop = True
        Me.uiTabPageRubrica.Text = "Vista Azienda/Contatti"
        '
        'grdRubrica
        '
        Me.grdRubrica.AllowDrop = True
        Me.grdRubrica.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdRubrica.DataSource = Me.AnagraficaBindingSource
        Me.grdRubrica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRubrica.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.grdRubrica.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.ConditionOperatorDropDown
        Me.grdRubrica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.grdRubrica.Hierarchical = True
        grdRubrica_Layout_0.DataSource = Me.AnagraficaBindingSource
        grdRubrica_Layout_0.IsCurrentLayout = True
        grdRubrica_Layout_0.Key = "PRIRIMEX"
        grdRubrica_Layout_0.LayoutString = resources.GetString("grdRubrica_Layout_0.LayoutString")
        Me.grdRubrica.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {grdRubrica_Layout_0})
        Me.grdRubrica.Location = New System.Drawing.Point(0, 45)
        Me.grdRubrica.Margin = New System.Windows.Forms.Padding(4)
        Me.grdRubrica.Name = "grdRubrica"
        Me.grdRubrica.Size = New System.Drawing.Size(786, 582)
        Me.grdRubrica.TabIndex = 0
        Me.grdRubrica.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdRubrica.VisualStyleManager = Me.VisualStyleManager1
        '
        'FilterEditor2
        '
        Me.FilterEditor2.AutomaticHeightResize = True
        Me.FilterEditor2.BackColor = System.Drawing.Color.Transparent
        Me.FilterEditor2.BuiltInTextsData = resources.GetString("FilterEditor2.BuiltInTextsData")
        Me.FilterEditor2.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterEditor2.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.None
        Me.FilterEditor2.Location = New System.Drawing.Point(0, 0)
        Me.FilterEditor2.MinSize = New System.Drawing.Size(16, 45)
        Me.FilterEditor2.Name = "FilterEditor2"
        Me.FilterEditor2.ScrollMode = Janus.Windows.UI.Dock.ScrollMode.Automatic
        Me.FilterEditor2.ScrollStep = 15
        Me.FilterEditor2.Size = New System.Drawing.Size(786, 45)
        Me.FilterEditor2.SourceControl = Me.grdRubrica
        '
        'uiTabAzienda
        '
        Me.uiTabAzienda.Controls.Add(Me.BindingNavigator1)
        Me.uiTabAzienda.Controls.Add(Me.panelAzienda)
        Me.uiTabAzienda.Image = CType(resources.GetObject("uiTabAzienda.Image"), System.Drawing.Image)
        Me.uiTabAzienda.Location = New System.Drawing.Point(1, 23)
        Me.uiTabAzienda.Name = "uiTabAzienda"
        Me.uiTabAzienda.Size = New System.Drawing.Size(786, 627)
        Me.uiTabAzienda.TabStop = True
        Me.uiTabAzienda.Text = "Dati Azienda"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.AnagraficaBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.NuovaAzienda, Me.CancellaAzienda, Me.SalvaAzienda, Me.ToolStripSeparator2, Me.AddContattoDaZienda})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator1.Size = New System.Drawing.Size(786, 25)
        Me.BindingNavigator1.TabIndex = 78
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem1.Text = "di {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'NuovaAzienda
        '
        Me.NuovaAzienda.Image = My.Resources.Resources.azienda
        Me.NuovaAzienda.Name = "NuovaAzienda"
        Me.NuovaAzienda.RightToLeftAutoMirrorImage = True
        Me.NuovaAzienda.Size = New System.Drawing.Size(62, 22)
        Me.NuovaAzienda.Text = "Nuova"
        '
        'CancellaAzienda
        '
        Me.CancellaAzienda.Image = CType(resources.GetObject("CancellaAzienda.Image"), System.Drawing.Image)
        Me.CancellaAzienda.Name = "CancellaAzienda"
        Me.CancellaAzienda.RightToLeftAutoMirrorImage = True
        Me.CancellaAzienda.Size = New System.Drawing.Size(72, 22)
        Me.CancellaAzienda.Text = "Cancella"
        '
        'SalvaAzienda
        '
        Me.SalvaAzienda.Image = CType(resources.GetObject("SalvaAzienda.Image"), System.Drawing.Image)
        Me.SalvaAzienda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalvaAzienda.Name = "SalvaAzienda"
        Me.SalvaAzienda.Size = New System.Drawing.Size(54, 22)
        Me.SalvaAzienda.Text = "Salva"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'AddContattoDaZienda
        '
        Me.AddContattoDaZienda.Image = My.Resources.Resources.Contatto
        Me.AddContattoDaZienda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddContattoDaZienda.Name = "AddContattoDaZienda"
        Me.AddContattoDaZienda.Size = New System.Drawing.Size(126, 22)
        Me.AddContattoDaZienda.Text = "Aggiungi Contatto"
        '
        'panelAzienda
        '
        Me.panelAzienda.AutoScroll = True
        Me.panelAzienda.BackColor = System.Drawing.Color.Transparent
        Me.panelAzienda.Controls.Add(Me.Cellulare_2TextBox)
        Me.panelAzienda.Controls.Add(Rubrica_OriginaleLabel)
        Me.panelAzienda.Controls.Add(Me.Rubrica_OriginaleTextBox)
        Me.panelAzienda.Controls.Add(WEB_2Label)
        Me.panelAzienda.Controls.Add(Me.WEB_2TextBox)
        Me.panelAzienda.Controls.Add(Email_4Label)
        Me.panelAzienda.Controls.Add(Me.RegioneTextBox)
        Me.panelAzienda.Controls.Add(Me.NominativoTextBox)
        Me.panelAzienda.Controls.Add(NominativoLabel)
        Me.panelAzienda.Controls.Add(Label1)
        Me.panelAzienda.Controls.Add(Me.IndirizzoTextBox)
        Me.panelAzienda.Controls.Add(Me.grdContattiAzienda)
        Me.panelAzienda.Controls.Add(IndirizzoLabel)
        Me.panelAzienda.Controls.Add(Me.Indirizzo_1TextBox)
        Me.panelAzienda.Controls.Add(Codice_CCIAALabel)
        Me.panelAzienda.Controls.Add(Indirizzo_1Label)
        Me.panelAzienda.Controls.Add(Me.Codice_CCIAATextBox)
        Me.panelAzienda.Controls.Add(Me.CAPTextBox)
        Me.panelAzienda.Controls.Add(CAPLabel)
        Me.panelAzienda.Controls.Add(Me.LocalitaTextBox)
        Me.panelAzienda.Controls.Add(LocalitaLabel)
        Me.panelAzienda.Controls.Add(Me.ProvinciaTextBox)
        Me.panelAzienda.Controls.Add(ProvinciaLabel)
        Me.panelAzienda.Controls.Add(Me.NazioneTextBox)
        Me.panelAzienda.Controls.Add(NazioneLabel)
        Me.panelAzienda.Controls.Add(Cellulare_2Label1)
        Me.panelAzienda.Controls.Add(Me.Telefono_1TextBox)
        Me.panelAzienda.Controls.Add(Telefono_1Label)
        Me.panelAzienda.Controls.Add(Me.Telefono_2TextBox)
        Me.panelAzienda.Controls.Add(Telefono_2Label)
        Me.panelAzienda.Controls.Add(Me.Fax_1TextBox)
        Me.panelAzienda.Controls.Add(Fax_1Label)
        Me.panelAzienda.Controls.Add(Me.Fax_2TextBox)
        Me.panelAzienda.Controls.Add(Fax_2Label)
        Me.panelAzienda.Controls.Add(Me.Email_1TextBox)
        Me.panelAzienda.Controls.Add(Cellulare_1Label)
        Me.panelAzienda.Controls.Add(Email_1Label)
        Me.panelAzienda.Controls.Add(Me.Cellulare_1TextBox)
        Me.panelAzienda.Controls.Add(Me.Email_2TextBox)
        Me.panelAzienda.Controls.Add(Email_2Label)
        Me.panelAzienda.Controls.Add(Me.AttivitaTextBox)
        Me.panelAzienda.Controls.Add(AttivitaLabel)
        Me.panelAzienda.Controls.Add(Me.NoteTextBox)
        Me.panelAzienda.Controls.Add(Codice_FiscaleLabel)
        Me.panelAzienda.Controls.Add(NoteLabel)
        Me.panelAzienda.Controls.Add(Me.Codice_FiscaleTextBox)
        Me.panelAzienda.Controls.Add(Me.WEBTextBox)
        Me.panelAzienda.Controls.Add(Partita_IVALabel)
        Me.panelAzienda.Controls.Add(WEBLabel)
        Me.panelAzienda.Controls.Add(Me.Partita_IVATextBox)
        Me.panelAzienda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelAzienda.Location = New System.Drawing.Point(0, 0)
        Me.panelAzienda.Name = "panelAzienda"
        Me.panelAzienda.Size = New System.Drawing.Size(786, 627)
        Me.panelAzienda.TabIndex = 82
        '
        'Cellulare_2TextBox
        '
        Me.Cellulare_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Cellulare_2", True))
        Me.Cellulare_2TextBox.Location = New System.Drawing.Point(108, 418)
        Me.Cellulare_2TextBox.Name = "Cellulare_2TextBox"
        Me.Cellulare_2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Cellulare_2TextBox.TabIndex = 93
        '
        'Rubrica_OriginaleTextBox
        '
        Me.Rubrica_OriginaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Rubrica_Originale", True))
        Me.Rubrica_OriginaleTextBox.Enabled = False
        Me.Rubrica_OriginaleTextBox.Location = New System.Drawing.Point(759, 101)
        Me.Rubrica_OriginaleTextBox.Multiline = True
        Me.Rubrica_OriginaleTextBox.Name = "Rubrica_OriginaleTextBox"
        Me.Rubrica_OriginaleTextBox.Size = New System.Drawing.Size(203, 335)
        Me.Rubrica_OriginaleTextBox.TabIndex = 92
        '
        'WEB_2TextBox
        '
        Me.WEB_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "WEB_2", True))
        Me.WEB_2TextBox.Location = New System.Drawing.Point(476, 226)
        Me.WEB_2TextBox.Name = "WEB_2TextBox"
        Me.WEB_2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.WEB_2TextBox.TabIndex = 28
        '
        'RegioneTextBox
        '
        Me.RegioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Regione", True))
        Me.RegioneTextBox.Location = New System.Drawing.Point(108, 258)
        Me.RegioneTextBox.Name = "RegioneTextBox"
        Me.RegioneTextBox.Size = New System.Drawing.Size(250, 22)
        Me.RegioneTextBox.TabIndex = 26
        '
        'NominativoTextBox
        '
        Me.NominativoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Nominativo", True))
        Me.NominativoTextBox.Location = New System.Drawing.Point(108, 66)
        Me.NominativoTextBox.Name = "NominativoTextBox"
        Me.NominativoTextBox.Size = New System.Drawing.Size(250, 22)
        Me.NominativoTextBox.TabIndex = 1
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(108, 98)
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(250, 22)
        Me.IndirizzoTextBox.TabIndex = 5
        '
        'grdContattiAzienda
        '
        Me.grdContattiAzienda.AllowColumnDrag = False
        Me.grdContattiAzienda.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.grdContattiAzienda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdContattiAzienda.DataSource = Me.ContattoDellAziendaBindingSource
        grdContattiAzienda_DesignTimeLayout.LayoutString = resources.GetString("grdContattiAzienda_DesignTimeLayout.LayoutString")
        Me.grdContattiAzienda.DesignTimeLayout = grdContattiAzienda_DesignTimeLayout
        Me.grdContattiAzienda.GroupByBoxVisible = False
        Me.grdContattiAzienda.Location = New System.Drawing.Point(20, 480)
        Me.grdContattiAzienda.Name = "grdContattiAzienda"
        Me.grdContattiAzienda.Size = New System.Drawing.Size(950, 42)
        Me.grdContattiAzienda.TabIndex = 36
        Me.grdContattiAzienda.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdContattiAzienda.VisualStyleManager = Me.VisualStyleManager1
        '
        'ContattoDellAziendaBindingSource
        '
        Me.ContattoDellAziendaBindingSource.DataMember = "FK_Cliente_Contatto"
        Me.ContattoDellAziendaBindingSource.DataSource = Me.AnagraficaBindingSource
        '
        'Indirizzo_1TextBox
        '
        Me.Indirizzo_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Indirizzo_1", True))
        Me.Indirizzo_1TextBox.Location = New System.Drawing.Point(108, 130)
        Me.Indirizzo_1TextBox.Name = "Indirizzo_1TextBox"
        Me.Indirizzo_1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Indirizzo_1TextBox.TabIndex = 6
        '
        'Codice_CCIAATextBox
        '
        Me.Codice_CCIAATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Codice_CCIAA", True))
        Me.Codice_CCIAATextBox.Location = New System.Drawing.Point(476, 322)
        Me.Codice_CCIAATextBox.Name = "Codice_CCIAATextBox"
        Me.Codice_CCIAATextBox.Size = New System.Drawing.Size(250, 22)
        Me.Codice_CCIAATextBox.TabIndex = 42
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(108, 162)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(250, 22)
        Me.CAPTextBox.TabIndex = 7
        '
        'LocalitaTextBox
        '
        Me.LocalitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Localita", True))
        Me.LocalitaTextBox.Location = New System.Drawing.Point(108, 194)
        Me.LocalitaTextBox.Name = "LocalitaTextBox"
        Me.LocalitaTextBox.Size = New System.Drawing.Size(250, 22)
        Me.LocalitaTextBox.TabIndex = 8
        '
        'ProvinciaTextBox
        '
        Me.ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Provincia", True))
        Me.ProvinciaTextBox.Location = New System.Drawing.Point(108, 226)
        Me.ProvinciaTextBox.Name = "ProvinciaTextBox"
        Me.ProvinciaTextBox.Size = New System.Drawing.Size(250, 22)
        Me.ProvinciaTextBox.TabIndex = 9
        '
        'NazioneTextBox
        '
        Me.NazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Nazione", True))
        Me.NazioneTextBox.Location = New System.Drawing.Point(108, 290)
        Me.NazioneTextBox.Name = "NazioneTextBox"
        Me.NazioneTextBox.Size = New System.Drawing.Size(250, 22)
        Me.NazioneTextBox.TabIndex = 10
        '
        'Telefono_1TextBox
        '
        Me.Telefono_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Telefono_1", True))
        Me.Telefono_1TextBox.Location = New System.Drawing.Point(108, 322)
        Me.Telefono_1TextBox.Name = "Telefono_1TextBox"
        Me.Telefono_1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Telefono_1TextBox.TabIndex = 11
        '
        'Telefono_2TextBox
        '
        Me.Telefono_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Telefono_2", True))
        Me.Telefono_2TextBox.Location = New System.Drawing.Point(108, 354)
        Me.Telefono_2TextBox.Name = "Telefono_2TextBox"
        Me.Telefono_2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Telefono_2TextBox.TabIndex = 12
        '
        'Fax_1TextBox
        '
        Me.Fax_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Fax_1", True))
        Me.Fax_1TextBox.Location = New System.Drawing.Point(476, 66)
        Me.Fax_1TextBox.Name = "Fax_1TextBox"
        Me.Fax_1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Fax_1TextBox.TabIndex = 20
        '
        'Fax_2TextBox
        '
        Me.Fax_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Fax_2", True))
        Me.Fax_2TextBox.Location = New System.Drawing.Point(476, 98)
        Me.Fax_2TextBox.Name = "Fax_2TextBox"
        Me.Fax_2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Fax_2TextBox.TabIndex = 21
        '
        'Email_1TextBox
        '
        Me.Email_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Email_1", True))
        Me.Email_1TextBox.Location = New System.Drawing.Point(476, 130)
        Me.Email_1TextBox.Name = "Email_1TextBox"
        Me.Email_1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Email_1TextBox.TabIndex = 23
        '
        'Cellulare_1TextBox
        '
        Me.Cellulare_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Cellulare_1", True))
        Me.Cellulare_1TextBox.Location = New System.Drawing.Point(108, 386)
        Me.Cellulare_1TextBox.Name = "Cellulare_1TextBox"
        Me.Cellulare_1TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Cellulare_1TextBox.TabIndex = 14
        '
        'Email_2TextBox
        '
        Me.Email_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Email_2", True))
        Me.Email_2TextBox.Location = New System.Drawing.Point(476, 162)
        Me.Email_2TextBox.Name = "Email_2TextBox"
        Me.Email_2TextBox.Size = New System.Drawing.Size(250, 22)
        Me.Email_2TextBox.TabIndex = 24
        '
        'AttivitaTextBox
        '
        Me.AttivitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Attivita", True))
        Me.AttivitaTextBox.Location = New System.Drawing.Point(108, 36)
        Me.AttivitaTextBox.Name = "AttivitaTextBox"
        Me.AttivitaTextBox.Size = New System.Drawing.Size(854, 22)
        Me.AttivitaTextBox.TabIndex = 2
        '
        'NoteTextBox
        '
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Note", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(476, 354)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Size = New System.Drawing.Size(250, 82)
        Me.NoteTextBox.TabIndex = 43
        '
        'Codice_FiscaleTextBox
        '
        Me.Codice_FiscaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Codice_Fiscale", True))
        Me.Codice_FiscaleTextBox.Location = New System.Drawing.Point(476, 290)
        Me.Codice_FiscaleTextBox.Name = "Codice_FiscaleTextBox"
        Me.Codice_FiscaleTextBox.Size = New System.Drawing.Size(250, 22)
        Me.Codice_FiscaleTextBox.TabIndex = 31
        '
        'WEBTextBox
        '
        Me.WEBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "WEB", True))
        Me.WEBTextBox.Location = New System.Drawing.Point(476, 194)
        Me.WEBTextBox.Name = "WEBTextBox"
        Me.WEBTextBox.Size = New System.Drawing.Size(250, 22)
        Me.WEBTextBox.TabIndex = 27
        '
        'Partita_IVATextBox
        '
        Me.Partita_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AnagraficaBindingSource, "Partita_IVA", True))
        Me.Partita_IVATextBox.Location = New System.Drawing.Point(476, 258)
        Me.Partita_IVATextBox.Name = "Partita_IVATextBox"
        Me.Partita_IVATextBox.Size = New System.Drawing.Size(250, 22)
        Me.Partita_IVATextBox.TabIndex = 30
        '
        'uiTabPageContatto
        '
        Me.uiTabPageContatto.Controls.Add(Me.panelContatto)
        Me.uiTabPageContatto.Controls.Add(Me.BNavContatti)
        Me.uiTabPageContatto.Image = CType(resources.GetObject("uiTabPageContatto.Image"), System.Drawing.Image)
        Me.uiTabPageContatto.Location = New System.Drawing.Point(1, 23)
        Me.uiTabPageContatto.Name = "uiTabPageContatto"
        Me.uiTabPageContatto.Size = New System.Drawing.Size(786, 627)
        Me.uiTabPageContatto.TabStop = True
        Me.uiTabPageContatto.Text = "Dati Contatto"
        '
        'panelContatto
        '
        Me.panelContatto.BackColor = System.Drawing.Color.Transparent
        Me.panelContatto.Controls.Add(Me.TextBox1)
        Me.panelContatto.Controls.Add(RegioneLabel1)
        Me.panelContatto.Controls.Add(Cellulare_2Label2)
        Me.panelContatto.Controls.Add(Me.Cellulare_2TextBox1)
        Me.panelContatto.Controls.Add(NominativoLabel1)
        Me.panelContatto.Controls.Add(Me.NominativoTextBox1)
        Me.panelContatto.Controls.Add(Me.IndirizzoTextBox1)
        Me.panelContatto.Controls.Add(AttivitaLabel1)
        Me.panelContatto.Controls.Add(IndirizzoLabel1)
        Me.panelContatto.Controls.Add(Me.AttivitaTextBox1)
        Me.panelContatto.Controls.Add(Me.Indirizzo_1TextBox1)
        Me.panelContatto.Controls.Add(Indirizzo_1Label1)
        Me.panelContatto.Controls.Add(Me.CAPTextBox1)
        Me.panelContatto.Controls.Add(CAPLabel1)
        Me.panelContatto.Controls.Add(Email_2Label1)
        Me.panelContatto.Controls.Add(Me.LocalitaTextBox1)
        Me.panelContatto.Controls.Add(Me.Email_2TextBox1)
        Me.panelContatto.Controls.Add(LocalitaLabel1)
        Me.panelContatto.Controls.Add(Email_1Label1)
        Me.panelContatto.Controls.Add(Me.ProvinciaTextBox1)
        Me.panelContatto.Controls.Add(Me.Email_1TextBox1)
        Me.panelContatto.Controls.Add(ProvinciaLabel1)
        Me.panelContatto.Controls.Add(Me.NazioneTextBox1)
        Me.panelContatto.Controls.Add(NazioneLabel1)
        Me.panelContatto.Controls.Add(Fax_1Label1)
        Me.panelContatto.Controls.Add(Me.Telefono_1TextBox1)
        Me.panelContatto.Controls.Add(Me.Fax_1TextBox1)
        Me.panelContatto.Controls.Add(Telefono_1Label1)
        Me.panelContatto.Controls.Add(Cellulare_1Label1)
        Me.panelContatto.Controls.Add(Me.Cellulare_1TextBox1)
        Me.panelContatto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContatto.Location = New System.Drawing.Point(0, 25)
        Me.panelContatto.Name = "panelContatto"
        Me.panelContatto.Size = New System.Drawing.Size(786, 602)
        Me.panelContatto.TabIndex = 39
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Regione", True))
        Me.TextBox1.Location = New System.Drawing.Point(141, 284)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.TextBox1.TabIndex = 36
        '
        'ContattoBindingSource
        '
        Me.ContattoBindingSource.DataMember = "Contatto"
        Me.ContattoBindingSource.DataSource = Me.RubricaLannobexDataSet
        '
        'Cellulare_2TextBox1
        '
        Me.Cellulare_2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Cellulare_2", True))
        Me.Cellulare_2TextBox1.Location = New System.Drawing.Point(143, 436)
        Me.Cellulare_2TextBox1.Name = "Cellulare_2TextBox1"
        Me.Cellulare_2TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.Cellulare_2TextBox1.TabIndex = 12
        '
        'NominativoTextBox1
        '
        Me.NominativoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Nominativo", True))
        Me.NominativoTextBox1.Location = New System.Drawing.Point(143, 18)
        Me.NominativoTextBox1.Name = "NominativoTextBox1"
        Me.NominativoTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.NominativoTextBox1.TabIndex = 1
        '
        'IndirizzoTextBox1
        '
        Me.IndirizzoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox1.Location = New System.Drawing.Point(143, 94)
        Me.IndirizzoTextBox1.Name = "IndirizzoTextBox1"
        Me.IndirizzoTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.IndirizzoTextBox1.TabIndex = 3
        '
        'AttivitaTextBox1
        '
        Me.AttivitaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Attivita", True))
        Me.AttivitaTextBox1.Location = New System.Drawing.Point(143, 56)
        Me.AttivitaTextBox1.Name = "AttivitaTextBox1"
        Me.AttivitaTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.AttivitaTextBox1.TabIndex = 2
        Me.AttivitaTextBox1.Tag = "2"
        '
        'Indirizzo_1TextBox1
        '
        Me.Indirizzo_1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Indirizzo_1", True))
        Me.Indirizzo_1TextBox1.Location = New System.Drawing.Point(143, 132)
        Me.Indirizzo_1TextBox1.Name = "Indirizzo_1TextBox1"
        Me.Indirizzo_1TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.Indirizzo_1TextBox1.TabIndex = 4
        '
        'CAPTextBox1
        '
        Me.CAPTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "CAP", True))
        Me.CAPTextBox1.Location = New System.Drawing.Point(143, 170)
        Me.CAPTextBox1.Name = "CAPTextBox1"
        Me.CAPTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.CAPTextBox1.TabIndex = 5
        '
        'LocalitaTextBox1
        '
        Me.LocalitaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Localita", True))
        Me.LocalitaTextBox1.Location = New System.Drawing.Point(143, 208)
        Me.LocalitaTextBox1.Name = "LocalitaTextBox1"
        Me.LocalitaTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.LocalitaTextBox1.TabIndex = 6
        '
        'Email_2TextBox1
        '
        Me.Email_2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Email_2", True))
        Me.Email_2TextBox1.Location = New System.Drawing.Point(141, 550)
        Me.Email_2TextBox1.Name = "Email_2TextBox1"
        Me.Email_2TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.Email_2TextBox1.TabIndex = 16
        '
        'ProvinciaTextBox1
        '
        Me.ProvinciaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Provincia", True))
        Me.ProvinciaTextBox1.Location = New System.Drawing.Point(143, 246)
        Me.ProvinciaTextBox1.Name = "ProvinciaTextBox1"
        Me.ProvinciaTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.ProvinciaTextBox1.TabIndex = 7
        '
        'Email_1TextBox1
        '
        Me.Email_1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Email_1", True))
        Me.Email_1TextBox1.Location = New System.Drawing.Point(143, 512)
        Me.Email_1TextBox1.Name = "Email_1TextBox1"
        Me.Email_1TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.Email_1TextBox1.TabIndex = 15
        '
        'NazioneTextBox1
        '
        Me.NazioneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Nazione", True))
        Me.NazioneTextBox1.Location = New System.Drawing.Point(143, 322)
        Me.NazioneTextBox1.Name = "NazioneTextBox1"
        Me.NazioneTextBox1.Size = New System.Drawing.Size(250, 22)
        Me.NazioneTextBox1.TabIndex = 8
        '
        'Telefono_1TextBox1
        '
        Me.Telefono_1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Telefono_1", True))
        Me.Telefono_1TextBox1.Location = New System.Drawing.Point(143, 360)
        Me.Telefono_1TextBox1.Name = "Telefono_1TextBox1"
        Me.Telefono_1TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.Telefono_1TextBox1.TabIndex = 9
        '
        'Fax_1TextBox1
        '
        Me.Fax_1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Fax_1", True))
        Me.Fax_1TextBox1.Location = New System.Drawing.Point(143, 474)
        Me.Fax_1TextBox1.Name = "Fax_1TextBox1"
        Me.Fax_1TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.Fax_1TextBox1.TabIndex = 13
        '
        'Cellulare_1TextBox1
        '
        Me.Cellulare_1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContattoBindingSource, "Cellulare_1", True))
        Me.Cellulare_1TextBox1.Location = New System.Drawing.Point(143, 398)
        Me.Cellulare_1TextBox1.Name = "Cellulare_1TextBox1"
        Me.Cellulare_1TextBox1.Size = New System.Drawing.Size(250, 22)
        Me.Cellulare_1TextBox1.TabIndex = 11
        '
        'BNavContatti
        '
        Me.BNavContatti.AddNewItem = Nothing
        Me.BNavContatti.BindingSource = Me.ContattoBindingSource
        Me.BNavContatti.CountItem = Me.BindingNavigatorCountItem
        Me.BNavContatti.DeleteItem = Nothing
        Me.BNavContatti.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BNavContatti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.NuovoContatto, Me.CancellaContatto, Me.SalvaContatto, Me.ToolStripSeparator1, Me.ToolStripButton1})
        Me.BNavContatti.Location = New System.Drawing.Point(0, 0)
        Me.BNavContatti.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BNavContatti.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BNavContatti.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BNavContatti.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BNavContatti.Name = "BNavContatti"
        Me.BNavContatti.PositionItem = Me.BindingNavigatorPositionItem
        Me.BNavContatti.Size = New System.Drawing.Size(786, 25)
        Me.BNavContatti.TabIndex = 35
        Me.BNavContatti.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'NuovoContatto
        '
        Me.NuovoContatto.Image = My.Resources.Resources.Contatto
        Me.NuovoContatto.Name = "NuovoContatto"
        Me.NuovoContatto.RightToLeftAutoMirrorImage = True
        Me.NuovoContatto.Size = New System.Drawing.Size(63, 22)
        Me.NuovoContatto.Text = "Nuovo"
        Me.NuovoContatto.ToolTipText = "Nuovo Contatto"
        '
        'CancellaContatto
        '
        Me.CancellaContatto.Image = CType(resources.GetObject("CancellaContatto.Image"), System.Drawing.Image)
        Me.CancellaContatto.Name = "CancellaContatto"
        Me.CancellaContatto.RightToLeftAutoMirrorImage = True
        Me.CancellaContatto.Size = New System.Drawing.Size(66, 22)
        Me.CancellaContatto.Text = "Elimina"
        Me.CancellaContatto.ToolTipText = "Elimina Contatto"
        '
        'SalvaContatto
        '
        Me.SalvaContatto.Image = CType(resources.GetObject("SalvaContatto.Image"), System.Drawing.Image)
        Me.SalvaContatto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalvaContatto.Name = "SalvaContatto"
        Me.SalvaContatto.Size = New System.Drawing.Size(54, 22)
        Me.SalvaContatto.Text = "&Salva"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.azienda
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButton1.Text = "Vedi Azienda"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.grdPermessi)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(786, 627)
        Me.UiTabPage2.TabStop = True
        Me.UiTabPage2.Text = "Permessi"
        '
        'grdPermessi
        '
        Me.grdPermessi.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdPermessi.AllowColumnDrag = False
        Me.grdPermessi.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdPermessi.DataSource = Me.PermessiBindingSource
        grdPermessi_DesignTimeLayout.LayoutString = resources.GetString("grdPermessi_DesignTimeLayout.LayoutString")
        Me.grdPermessi.DesignTimeLayout = grdPermessi_DesignTimeLayout
        Me.grdPermessi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPermessi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdPermessi.Location = New System.Drawing.Point(0, 0)
        Me.grdPermessi.Name = "grdPermessi"
        Me.grdPermessi.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdPermessi.Size = New System.Drawing.Size(786, 627)
        Me.grdPermessi.TabIndex = 0
        Me.grdPermessi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdPermessi.VisualStyleManager = Me.VisualStyleManager1
        '
        'PermessiBindingSource
        '
        Me.PermessiBindingSource.DataMember = "Permessi"
        Me.PermessiBindingSource.DataSource = Me.RubricaLannobexDataSet
        '
        'GridEXExporter1
        '
        Me.GridEXExporter1.GridEX = Me.grdRubrica
        Me.GridEXExporter1.IncludeChildTables = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "File excell (*.xls)|*.xls"
        Me.SaveFileDialog1.Title = "File di esportazione rubrica"
        '
        'GridEXExporter2
        '
        Me.GridEXExporter2.GridEX = Me.grdAziendaContatto
        Me.GridEXExporter2.IncludeCollapsedRows = False
        '
        'UiCommandBar2
        '
        Me.UiCommandBar2.CommandManager = Nothing
        Me.UiCommandBar2.Key = "CommandBar1"
        Me.UiCommandBar2.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar2.Name = "UiCommandBar2"
        Me.UiCommandBar2.Size = New System.Drawing.Size(49, 26)
        Me.UiCommandBar2.Text = "CommandBar1"
        '
        'ContattoAziendeContattiBindingSource
        '
        Me.ContattoAziendeContattiBindingSource.DataSource = Me.AziendeContattiBindingSource
        '
        'TipoPreferenzialeBindingSource
        '
        Me.TipoPreferenzialeBindingSource.DataMember = "TipoPreferenziale"
        Me.TipoPreferenzialeBindingSource.DataSource = Me.RubricaLannobexDataSet
        '
        'SottoCategoriaBindingSource
        '
        Me.SottoCategoriaBindingSource.DataMember = "SottoCategoria"
        Me.SottoCategoriaBindingSource.DataSource = Me.RubricaLannobexDataSet
        '
        'CategoriaBindingSource
        '
        Me.CategoriaBindingSource.DataMember = "Categoria"
        Me.CategoriaBindingSource.DataSource = Me.RubricaLannobexDataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnagraficaTableAdapter = Me.AnagraficaTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoriaTableAdapter = Me.CategoriaTableAdapter
        Me.TableAdapterManager.ContattoTableAdapter = Nothing
        Me.TableAdapterManager.PermessiTableAdapter = Nothing
        Me.TableAdapterManager.SottocategoriaTableAdapter = Me.SottocategoriaTableAdapter
        Me.TableAdapterManager.TipoPreferenzialeTableAdapter = Me.TipoPreferenzialeTableAdapter
        Me.TableAdapterManager.UpdateOrder = Rubrica.RubricaLannobexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AnagraficaTableAdapter
        '
        Me.AnagraficaTableAdapter.ClearBeforeFill = True
        '
        'CategoriaTableAdapter
        '
        Me.CategoriaTableAdapter.ClearBeforeFill = True
        '
        'SottocategoriaTableAdapter
        '
        Me.SottocategoriaTableAdapter.ClearBeforeFill = True
        '
        'TipoPreferenzialeTableAdapter
        '
        Me.TipoPreferenzialeTableAdapter.ClearBeforeFill = True
        '
        'AziendeContattiTableAdapter
        '
        Me.AziendeContattiTableAdapter.ClearBeforeFill = True
        '
        'PermessiTableAdapter
        '
        Me.PermessiTableAdapter.ClearBeforeFill = True
        '
        'ContattoTableAdapter
        '
        Me.ContattoTableAdapter.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.uiMainPanel)
        Me.Controls.Add(Me.uiEmailPanel)
        Me.Controls.Add(Me.uiComand)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.Text = "Rubrica - LANNOBEX"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RubricaLannobexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiComand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiComand.ResumeLayout(False)
        Me.uiComandContainer.ResumeLayout(False)
        CType(Me.uiEmailPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiEmailPanel.ResumeLayout(False)
        Me.uiEmailPanelContainer.ResumeLayout(False)
        CType(Me.grdCCN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiMainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiMainPanel.ResumeLayout(False)
        CType(Me.uiRubrica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiRubrica.ResumeLayout(False)
        Me.uiRubricaContainer.ResumeLayout(False)
        CType(Me.TabRubrica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRubrica.ResumeLayout(False)
        Me.uiTabPageGenerale.ResumeLayout(False)
        CType(Me.grdAziendaContatto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AziendeContattiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiTabPageRubrica.ResumeLayout(False)
        CType(Me.grdRubrica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiTabAzienda.ResumeLayout(False)
        Me.uiTabAzienda.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.panelAzienda.ResumeLayout(False)
        Me.panelAzienda.PerformLayout()
        CType(Me.grdContattiAzienda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattoDellAziendaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiTabPageContatto.ResumeLayout(False)
        Me.uiTabPageContatto.PerformLayout()
        Me.panelContatto.ResumeLayout(False)
        Me.panelContatto.PerformLayout()
        CType(Me.ContattoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BNavContatti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BNavContatti.ResumeLayout(False)
        Me.BNavContatti.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        CType(Me.grdPermessi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PermessiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattoAziendeContattiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoPreferenzialeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SottoCategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
