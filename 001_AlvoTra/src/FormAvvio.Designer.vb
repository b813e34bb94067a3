<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAvvio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAvvio))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.UtilitàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IstitutoScuoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InserimentoDestinatariToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.FogliCompilazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportazioneDatiDaFoglioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StrutturaVELROTIAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatiCompilazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatiGeneraliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AmbitiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DichiaratoPercepitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CriteriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.FattoriDiQualitàAmbitoDidatticoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FattoriDiQualitàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.RicalcolaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IstruzioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IstruzioniGeneraliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IstruzioniSpecificheStrumentiIndagineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IstruzioniDusoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InstallazionepdfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InserireIDatiDIstitutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InserimentoDestinatariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StrutturaDiVELROTIAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ForAvvioDataSet = New AlvoTra.ForAvvioDataSet
        Me.CompilazioniGeneraleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompilazioniGeneraleTableAdapter = New AlvoTra.ForAvvioDataSetTableAdapters.CompilazioniGeneraleTableAdapter
        Me.TableAdapterManager = New AlvoTra.ForAvvioDataSetTableAdapters.TableAdapterManager
        Me.ScuoleTableAdapter = New AlvoTra.ForAvvioDataSetTableAdapters.ScuoleTableAdapter
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForAvvioDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompilazioniGeneraleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UtilitàToolStripMenuItem, Me.StrutturaVELROTIAToolStripMenuItem, Me.ReportToolStripMenuItem, Me.IstruzioniToolStripMenuItem, Me.InfoToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'UtilitàToolStripMenuItem
        '
        Me.UtilitàToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IstitutoScuoleToolStripMenuItem, Me.InserimentoDestinatariToolStripMenuItem1, Me.ToolStripSeparator1, Me.FogliCompilazioneToolStripMenuItem, Me.ImportazioneDatiDaFoglioToolStripMenuItem})
        Me.UtilitàToolStripMenuItem.Name = "UtilitàToolStripMenuItem"
        Me.UtilitàToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.UtilitàToolStripMenuItem.Text = "Utilità"
        '
        'IstitutoScuoleToolStripMenuItem
        '
        Me.IstitutoScuoleToolStripMenuItem.Name = "IstitutoScuoleToolStripMenuItem"
        Me.IstitutoScuoleToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.IstitutoScuoleToolStripMenuItem.Text = "Istituto/Scuole"
        '
        'InserimentoDestinatariToolStripMenuItem1
        '
        Me.InserimentoDestinatariToolStripMenuItem1.Name = "InserimentoDestinatariToolStripMenuItem1"
        Me.InserimentoDestinatariToolStripMenuItem1.Size = New System.Drawing.Size(316, 22)
        Me.InserimentoDestinatariToolStripMenuItem1.Text = "Inserimento Destinatari"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(313, 6)
        '
        'FogliCompilazioneToolStripMenuItem
        '
        Me.FogliCompilazioneToolStripMenuItem.Name = "FogliCompilazioneToolStripMenuItem"
        Me.FogliCompilazioneToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.FogliCompilazioneToolStripMenuItem.Text = "Realizzazione Fogli Strumenti Indagine"
        '
        'ImportazioneDatiDaFoglioToolStripMenuItem
        '
        Me.ImportazioneDatiDaFoglioToolStripMenuItem.Name = "ImportazioneDatiDaFoglioToolStripMenuItem"
        Me.ImportazioneDatiDaFoglioToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ImportazioneDatiDaFoglioToolStripMenuItem.Text = "Importazione dati da Fogli Strumenti Indagine"
        '
        'StrutturaVELROTIAToolStripMenuItem
        '
        Me.StrutturaVELROTIAToolStripMenuItem.Name = "StrutturaVELROTIAToolStripMenuItem"
        Me.StrutturaVELROTIAToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.StrutturaVELROTIAToolStripMenuItem.Text = "Struttura VELROTIA"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatiCompilazioneToolStripMenuItem, Me.DatiGeneraliToolStripMenuItem, Me.ToolStripSeparator2, Me.AmbitiToolStripMenuItem, Me.DichiaratoPercepitoToolStripMenuItem, Me.CriteriToolStripMenuItem, Me.ToolStripSeparator3, Me.FattoriDiQualitàAmbitoDidatticoToolStripMenuItem, Me.FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem, Me.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem, Me.FattoriDiQualitàToolStripMenuItem, Me.ToolStripSeparator4, Me.RicalcolaToolStripMenuItem})
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'DatiCompilazioneToolStripMenuItem
        '
        Me.DatiCompilazioneToolStripMenuItem.Name = "DatiCompilazioneToolStripMenuItem"
        Me.DatiCompilazioneToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.DatiCompilazioneToolStripMenuItem.Text = "Dati compilazione"
        '
        'DatiGeneraliToolStripMenuItem
        '
        Me.DatiGeneraliToolStripMenuItem.Name = "DatiGeneraliToolStripMenuItem"
        Me.DatiGeneraliToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.DatiGeneraliToolStripMenuItem.Text = "Dati generali"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(334, 6)
        '
        'AmbitiToolStripMenuItem
        '
        Me.AmbitiToolStripMenuItem.Name = "AmbitiToolStripMenuItem"
        Me.AmbitiToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.AmbitiToolStripMenuItem.Text = "Ambiti"
        '
        'DichiaratoPercepitoToolStripMenuItem
        '
        Me.DichiaratoPercepitoToolStripMenuItem.Name = "DichiaratoPercepitoToolStripMenuItem"
        Me.DichiaratoPercepitoToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.DichiaratoPercepitoToolStripMenuItem.Text = "Dichiarato / percepito"
        '
        'CriteriToolStripMenuItem
        '
        Me.CriteriToolStripMenuItem.Name = "CriteriToolStripMenuItem"
        Me.CriteriToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.CriteriToolStripMenuItem.Text = "Criteri"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(334, 6)
        '
        'FattoriDiQualitàAmbitoDidatticoToolStripMenuItem
        '
        Me.FattoriDiQualitàAmbitoDidatticoToolStripMenuItem.Name = "FattoriDiQualitàAmbitoDidatticoToolStripMenuItem"
        Me.FattoriDiQualitàAmbitoDidatticoToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.FattoriDiQualitàAmbitoDidatticoToolStripMenuItem.Text = "Fattori di qualità - Ambito Didattico"
        '
        'FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem
        '
        Me.FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem.Name = "FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem"
        Me.FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem.Text = "Fattori di Qualità - Ambito Organizzativo"
        '
        'FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem
        '
        Me.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem.Name = "FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem"
        Me.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem.Text = "Fattori di qualità - Ambito Culturale/Professionale"
        '
        'FattoriDiQualitàToolStripMenuItem
        '
        Me.FattoriDiQualitàToolStripMenuItem.Name = "FattoriDiQualitàToolStripMenuItem"
        Me.FattoriDiQualitàToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.FattoriDiQualitàToolStripMenuItem.Text = "Fattori di qualità - Totale"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(334, 6)
        '
        'RicalcolaToolStripMenuItem
        '
        Me.RicalcolaToolStripMenuItem.Name = "RicalcolaToolStripMenuItem"
        Me.RicalcolaToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.RicalcolaToolStripMenuItem.Text = "Ricalcola"
        '
        'IstruzioniToolStripMenuItem
        '
        Me.IstruzioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IstruzioniGeneraliToolStripMenuItem, Me.IstruzioniSpecificheStrumentiIndagineToolStripMenuItem, Me.IstruzioniDusoToolStripMenuItem})
        Me.IstruzioniToolStripMenuItem.Name = "IstruzioniToolStripMenuItem"
        Me.IstruzioniToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.IstruzioniToolStripMenuItem.Text = "Istruzioni"
        '
        'IstruzioniGeneraliToolStripMenuItem
        '
        Me.IstruzioniGeneraliToolStripMenuItem.Name = "IstruzioniGeneraliToolStripMenuItem"
        Me.IstruzioniGeneraliToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.IstruzioniGeneraliToolStripMenuItem.Text = "Istruzioni generali"
        '
        'IstruzioniSpecificheStrumentiIndagineToolStripMenuItem
        '
        Me.IstruzioniSpecificheStrumentiIndagineToolStripMenuItem.Name = "IstruzioniSpecificheStrumentiIndagineToolStripMenuItem"
        Me.IstruzioniSpecificheStrumentiIndagineToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.IstruzioniSpecificheStrumentiIndagineToolStripMenuItem.Text = "Istruzioni specifiche Strumenti Indagine "
        '
        'IstruzioniDusoToolStripMenuItem
        '
        Me.IstruzioniDusoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstallazionepdfToolStripMenuItem, Me.InserireIDatiDIstitutoToolStripMenuItem, Me.InserimentoDestinatariToolStripMenuItem, Me.StrutturaDiVELROTIAToolStripMenuItem, Me.InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem, Me.InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem, Me.IReportToolStripMenuItem})
        Me.IstruzioniDusoToolStripMenuItem.Name = "IstruzioniDusoToolStripMenuItem"
        Me.IstruzioniDusoToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.IstruzioniDusoToolStripMenuItem.Text = "Istruzioni d'uso"
        '
        'InstallazionepdfToolStripMenuItem
        '
        Me.InstallazionepdfToolStripMenuItem.Name = "InstallazionepdfToolStripMenuItem"
        Me.InstallazionepdfToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.InstallazionepdfToolStripMenuItem.Text = "01 - Installazione"
        '
        'InserireIDatiDIstitutoToolStripMenuItem
        '
        Me.InserireIDatiDIstitutoToolStripMenuItem.Name = "InserireIDatiDIstitutoToolStripMenuItem"
        Me.InserireIDatiDIstitutoToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.InserireIDatiDIstitutoToolStripMenuItem.Text = "02 - Inserire i dati d'Istituto"
        '
        'InserimentoDestinatariToolStripMenuItem
        '
        Me.InserimentoDestinatariToolStripMenuItem.Name = "InserimentoDestinatariToolStripMenuItem"
        Me.InserimentoDestinatariToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.InserimentoDestinatariToolStripMenuItem.Text = "03 - Inserimento Destinatari"
        '
        'StrutturaDiVELROTIAToolStripMenuItem
        '
        Me.StrutturaDiVELROTIAToolStripMenuItem.Name = "StrutturaDiVELROTIAToolStripMenuItem"
        Me.StrutturaDiVELROTIAToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.StrutturaDiVELROTIAToolStripMenuItem.Text = "04 - Struttura di VELROTIA"
        '
        'InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem
        '
        Me.InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem.Name = "InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem"
        Me.InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem.Text = "05 -  Inserimento dati utilizzando il software"
        '
        'InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem
        '
        Me.InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem.Name = "InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem"
        Me.InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem.Text = "06 - Inserimento dati esportando fogli di calcolo"
        '
        'IReportToolStripMenuItem
        '
        Me.IReportToolStripMenuItem.Name = "IReportToolStripMenuItem"
        Me.IReportToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.IReportToolStripMenuItem.Text = "07  - I report"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.InfoToolStripMenuItem.Text = "Informazioni"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(942, 651)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'ForAvvioDataSet
        '
        Me.ForAvvioDataSet.DataSetName = "ForAvvioDataSet"
        Me.ForAvvioDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompilazioniGeneraleBindingSource
        '
        Me.CompilazioniGeneraleBindingSource.DataMember = "CompilazioniGenerale"
        Me.CompilazioniGeneraleBindingSource.DataSource = Me.ForAvvioDataSet
        '
        'CompilazioniGeneraleTableAdapter
        '
        Me.CompilazioniGeneraleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompilazioniGeneraleTableAdapter = Me.CompilazioniGeneraleTableAdapter
        Me.TableAdapterManager.ScuoleTableAdapter = Me.ScuoleTableAdapter
        Me.TableAdapterManager.UpdateOrder = AlvoTra.ForAvvioDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
        '
        'ScuoleBindingSource
        '
        Me.ScuoleBindingSource.DataMember = "Scuole"
        Me.ScuoleBindingSource.DataSource = Me.ForAvvioDataSet
        '
        'FormAvvio
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormAvvio"
        Me.Text = "VELROTIA - Strumenti Referente"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForAvvioDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniGeneraleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StrutturaVELROTIAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IstruzioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents IstruzioniGeneraliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IstruzioniSpecificheStrumentiIndagineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitàToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IstitutoScuoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserimentoDestinatariToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FogliCompilazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportazioneDatiDaFoglioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForAvvioDataSet As AlvoTra.ForAvvioDataSet
    Friend WithEvents CompilazioniGeneraleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniGeneraleTableAdapter As AlvoTra.ForAvvioDataSetTableAdapters.CompilazioniGeneraleTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.ForAvvioDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScuoleTableAdapter As AlvoTra.ForAvvioDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IstruzioniDusoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserireIDatiDIstitutoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserimentoDestinatariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrutturaDiVELROTIAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatiCompilazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmbitiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DichiaratoPercepitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriteriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FattoriDiQualitàToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstallazionepdfToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FattoriDiQualitàAmbitoDidatticoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatiGeneraliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RicalcolaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
