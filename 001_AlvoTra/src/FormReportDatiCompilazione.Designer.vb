<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportDatiCompilazione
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ExtendedFontProperties4 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ExtendedFontProperties5 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties
        Dim ExtendedFontProperties6 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties
        Dim ExtendedFontProperties7 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties
        Dim ExtendedLayoutProperties6 As FengariSystem.Windows.Forms.ExtendedLayoutProperties = New FengariSystem.Windows.Forms.ExtendedLayoutProperties
        Dim ExtendedFontProperties8 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties
        Dim ExtendedLayoutProperties7 As FengariSystem.Windows.Forms.ExtendedLayoutProperties = New FengariSystem.Windows.Forms.ExtendedLayoutProperties
        Dim ExtendedLayoutProperties8 As FengariSystem.Windows.Forms.ExtendedLayoutProperties = New FengariSystem.Windows.Forms.ExtendedLayoutProperties
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportDatiCompilazione))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ZGC_PercentualePerScuola = New ZedGraph.ZedGraphControl
        Me.DataGridDatiCompilazione = New System.Windows.Forms.DataGridView
        Me.ColStrumento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDestinatari = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCompilati = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNonTerminati = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPercentuale = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Oulsante = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LivelloScolasticoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomeScuoleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New AlvoTra.ReportDataSet
        Me.ZGC_PercentualeConfronto = New ZedGraph.ZedGraphControl
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.StampaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GraficoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageDatiCompilazione = New System.Windows.Forms.TabPage
        Me.Panel_ZGC_PercentualeCompilati = New System.Windows.Forms.Panel
        Me.TabPageConfronto = New System.Windows.Forms.TabPage
        Me.RadioButtonScuole = New System.Windows.Forms.RadioButton
        Me.RadioButtonIstituto = New System.Windows.Forms.RadioButton
        Me.ScuoleTableAdapter = New AlvoTra.ReportDataSetTableAdapters.ScuoleTableAdapter
        Me.TableAdapterManager = New AlvoTra.ReportDataSetTableAdapters.TableAdapterManager
        Me.DestinatariTableAdapter = New AlvoTra.ReportDataSetTableAdapters.DestinatariTableAdapter
        Me.IstitutoTableAdapter = New AlvoTra.ReportDataSetTableAdapters.IstitutoTableAdapter
        Me.StrumentiTableAdapter = New AlvoTra.ReportDataSetTableAdapters.StrumentiTableAdapter
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IstitutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDatiCompilazione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDatiCompilazione.SuspendLayout()
        Me.Panel_ZGC_PercentualeCompilati.SuspendLayout()
        Me.TabPageConfronto.SuspendLayout()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WinFormResizer1
        '
        Me.WinFormResizer1.Name = "WinFormResizer1"
        Me.WinFormResizer1.ReferenceDpi = 120
        Me.WinFormResizer1.ReferenceHeight = 1080
        Me.WinFormResizer1.ReferenceWidth = 1920
        Me.WinFormResizer1.SaveTargetBounds = False
        Me.WinFormResizer1.Target = Me
        '
        'ZGC_PercentualePerScuola
        '
        Me.ZGC_PercentualePerScuola.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZGC_PercentualePerScuola.EditButtons = System.Windows.Forms.MouseButtons.None
        Me.ZGC_PercentualePerScuola.EditModifierKeys = System.Windows.Forms.Keys.None
        ExtendedFontProperties4.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ZGC_PercentualePerScuola, ExtendedFontProperties4)
        ExtendedLayoutProperties6.ResizeStyle = FengariSystem.Windows.Forms.ResizeStyles.ProportionalToFormSize
        Me.WinFormResizer1.SetExtendedLayout(Me.ZGC_PercentualePerScuola, ExtendedLayoutProperties6)
        Me.ZGC_PercentualePerScuola.IsEnableHPan = False
        Me.ZGC_PercentualePerScuola.IsEnableHZoom = False
        Me.ZGC_PercentualePerScuola.IsEnableVZoom = False
        Me.ZGC_PercentualePerScuola.IsEnableWheelZoom = False
        Me.ZGC_PercentualePerScuola.IsPrintFillPage = False
        Me.ZGC_PercentualePerScuola.IsShowContextMenu = False
        Me.ZGC_PercentualePerScuola.Location = New System.Drawing.Point(0, 0)
        Me.ZGC_PercentualePerScuola.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ZGC_PercentualePerScuola.Name = "ZGC_PercentualePerScuola"
        Me.ZGC_PercentualePerScuola.ScrollGrace = 0
        Me.ZGC_PercentualePerScuola.ScrollMaxX = 0
        Me.ZGC_PercentualePerScuola.ScrollMaxY = 0
        Me.ZGC_PercentualePerScuola.ScrollMaxY2 = 0
        Me.ZGC_PercentualePerScuola.ScrollMinX = 0
        Me.ZGC_PercentualePerScuola.ScrollMinY = 0
        Me.ZGC_PercentualePerScuola.ScrollMinY2 = 0
        Me.ZGC_PercentualePerScuola.Size = New System.Drawing.Size(576, 476)
        Me.ZGC_PercentualePerScuola.TabIndex = 0
        '
        'DataGridDatiCompilazione
        '
        Me.DataGridDatiCompilazione.AllowUserToAddRows = False
        Me.DataGridDatiCompilazione.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Linen
        Me.DataGridDatiCompilazione.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridDatiCompilazione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDatiCompilazione.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColStrumento, Me.ColDestinatari, Me.ColCompilati, Me.ColNonTerminati, Me.ColumnPercentuale, Me.Oulsante})
        ExtendedFontProperties5.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridDatiCompilazione, ExtendedFontProperties5)
        Me.DataGridDatiCompilazione.Location = New System.Drawing.Point(6, 6)
        Me.DataGridDatiCompilazione.MultiSelect = False
        Me.DataGridDatiCompilazione.Name = "DataGridDatiCompilazione"
        Me.DataGridDatiCompilazione.ReadOnly = True
        Me.DataGridDatiCompilazione.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridDatiCompilazione.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDatiCompilazione.RowTemplate.Height = 35
        Me.DataGridDatiCompilazione.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridDatiCompilazione.Size = New System.Drawing.Size(319, 473)
        Me.DataGridDatiCompilazione.TabIndex = 0
        '
        'ColStrumento
        '
        Me.ColStrumento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColStrumento.DataPropertyName = "CodiceStrumento"
        Me.ColStrumento.FillWeight = 200
        Me.ColStrumento.HeaderText = "Strumento"
        Me.ColStrumento.Name = "ColStrumento"
        Me.ColStrumento.ReadOnly = True
        '
        'ColDestinatari
        '
        Me.ColDestinatari.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColDestinatari.DataPropertyName = "Destinatari"
        Me.ColDestinatari.HeaderText = "Destinatari"
        Me.ColDestinatari.Name = "ColDestinatari"
        Me.ColDestinatari.ReadOnly = True
        '
        'ColCompilati
        '
        Me.ColCompilati.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColCompilati.DataPropertyName = "Compilati"
        Me.ColCompilati.HeaderText = "Compilati"
        Me.ColCompilati.Name = "ColCompilati"
        Me.ColCompilati.ReadOnly = True
        '
        'ColNonTerminati
        '
        Me.ColNonTerminati.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColNonTerminati.DataPropertyName = "NonCompletati"
        Me.ColNonTerminati.HeaderText = "Non terminati"
        Me.ColNonTerminati.Name = "ColNonTerminati"
        Me.ColNonTerminati.ReadOnly = True
        '
        'ColumnPercentuale
        '
        Me.ColumnPercentuale.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnPercentuale.HeaderText = "% compilati"
        Me.ColumnPercentuale.Name = "ColumnPercentuale"
        Me.ColumnPercentuale.ReadOnly = True
        '
        'Oulsante
        '
        Me.Oulsante.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Oulsante.FillWeight = 50
        Me.Oulsante.HeaderText = ""
        Me.Oulsante.Name = "Oulsante"
        Me.Oulsante.ReadOnly = True
        '
        'ScuoleDataGridView
        '
        Me.ScuoleDataGridView.AllowUserToAddRows = False
        Me.ScuoleDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Linen
        Me.ScuoleDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.ScuoleDataGridView.AutoGenerateColumns = False
        Me.ScuoleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.LivelloScolasticoDataGridViewTextBoxColumn, Me.NomeScuoleDataGridViewTextBoxColumn})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        ExtendedFontProperties6.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties6)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(258, 31)
        Me.ScuoleDataGridView.MultiSelect = False
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 30
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(469, 112)
        Me.ScuoleDataGridView.TabIndex = 7
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.FillWeight = 15
        Me.IDDataGridViewTextBoxColumn.HeaderText = ""
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LivelloScolasticoDataGridViewTextBoxColumn
        '
        Me.LivelloScolasticoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LivelloScolasticoDataGridViewTextBoxColumn.DataPropertyName = "LivelloScolastico"
        Me.LivelloScolasticoDataGridViewTextBoxColumn.HeaderText = ""
        Me.LivelloScolasticoDataGridViewTextBoxColumn.Name = "LivelloScolasticoDataGridViewTextBoxColumn"
        Me.LivelloScolasticoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomeScuoleDataGridViewTextBoxColumn
        '
        Me.NomeScuoleDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomeScuoleDataGridViewTextBoxColumn.DataPropertyName = "NomeScuole"
        Me.NomeScuoleDataGridViewTextBoxColumn.HeaderText = ""
        Me.NomeScuoleDataGridViewTextBoxColumn.Name = "NomeScuoleDataGridViewTextBoxColumn"
        Me.NomeScuoleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ScuoleBindingSource
        '
        Me.ScuoleBindingSource.DataMember = "Scuole"
        Me.ScuoleBindingSource.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "ReportDataSet"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZGC_PercentualeConfronto
        '
        Me.ZGC_PercentualeConfronto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZGC_PercentualeConfronto.EditButtons = System.Windows.Forms.MouseButtons.None
        Me.ZGC_PercentualeConfronto.EditModifierKeys = System.Windows.Forms.Keys.None
        ExtendedFontProperties7.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ZGC_PercentualeConfronto, ExtendedFontProperties7)
        ExtendedLayoutProperties7.ResizeStyle = FengariSystem.Windows.Forms.ResizeStyles.ProportionalToFormSize
        Me.WinFormResizer1.SetExtendedLayout(Me.ZGC_PercentualeConfronto, ExtendedLayoutProperties7)
        Me.ZGC_PercentualeConfronto.IsEnableHPan = False
        Me.ZGC_PercentualeConfronto.IsEnableHZoom = False
        Me.ZGC_PercentualeConfronto.IsEnableVZoom = False
        Me.ZGC_PercentualeConfronto.IsEnableWheelZoom = False
        Me.ZGC_PercentualeConfronto.IsPrintFillPage = False
        Me.ZGC_PercentualeConfronto.IsShowContextMenu = False
        Me.ZGC_PercentualeConfronto.Location = New System.Drawing.Point(3, 3)
        Me.ZGC_PercentualeConfronto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ZGC_PercentualeConfronto.Name = "ZGC_PercentualeConfronto"
        Me.ZGC_PercentualeConfronto.ScrollGrace = 0
        Me.ZGC_PercentualeConfronto.ScrollMaxX = 0
        Me.ZGC_PercentualeConfronto.ScrollMaxY = 0
        Me.ZGC_PercentualeConfronto.ScrollMaxY2 = 0
        Me.ZGC_PercentualeConfronto.ScrollMinX = 0
        Me.ZGC_PercentualeConfronto.ScrollMinY = 0
        Me.ZGC_PercentualeConfronto.ScrollMinY2 = 0
        Me.ZGC_PercentualeConfronto.Size = New System.Drawing.Size(904, 479)
        Me.ZGC_PercentualeConfronto.TabIndex = 1
        '
        'MenuStrip1
        '
        ExtendedFontProperties8.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.MenuStrip1, ExtendedFontProperties8)
        ExtendedLayoutProperties8.ResizeStyle = FengariSystem.Windows.Forms.ResizeStyles.ProportionalToFormSize
        Me.WinFormResizer1.SetExtendedLayout(Me.MenuStrip1, ExtendedLayoutProperties8)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StampaToolStripMenuItem, Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 28)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StampaToolStripMenuItem
        '
        Me.StampaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatiToolStripMenuItem, Me.GraficoToolStripMenuItem})
        Me.StampaToolStripMenuItem.Name = "StampaToolStripMenuItem"
        Me.StampaToolStripMenuItem.Size = New System.Drawing.Size(72, 24)
        Me.StampaToolStripMenuItem.Text = "Stampa"
        '
        'DatiToolStripMenuItem
        '
        Me.DatiToolStripMenuItem.Name = "DatiToolStripMenuItem"
        Me.DatiToolStripMenuItem.Size = New System.Drawing.Size(126, 24)
        Me.DatiToolStripMenuItem.Text = "Dati"
        '
        'GraficoToolStripMenuItem
        '
        Me.GraficoToolStripMenuItem.Name = "GraficoToolStripMenuItem"
        Me.GraficoToolStripMenuItem.Size = New System.Drawing.Size(126, 24)
        Me.GraficoToolStripMenuItem.Text = "Grafico"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'DestinatariBindingSource
        '
        Me.DestinatariBindingSource.DataMember = "Destinatari"
        Me.DestinatariBindingSource.DataSource = Me.ReportDataSet
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageDatiCompilazione)
        Me.TabControl1.Controls.Add(Me.TabPageConfronto)
        Me.TabControl1.Location = New System.Drawing.Point(12, 149)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(918, 514)
        Me.TabControl1.TabIndex = 4
        '
        'TabPageDatiCompilazione
        '
        Me.TabPageDatiCompilazione.AutoScroll = True
        Me.TabPageDatiCompilazione.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageDatiCompilazione.Controls.Add(Me.Panel_ZGC_PercentualeCompilati)
        Me.TabPageDatiCompilazione.Controls.Add(Me.DataGridDatiCompilazione)
        Me.TabPageDatiCompilazione.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDatiCompilazione.Name = "TabPageDatiCompilazione"
        Me.TabPageDatiCompilazione.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDatiCompilazione.Size = New System.Drawing.Size(910, 485)
        Me.TabPageDatiCompilazione.TabIndex = 0
        Me.TabPageDatiCompilazione.Text = "Dati per scuola"
        '
        'Panel_ZGC_PercentualeCompilati
        '
        Me.Panel_ZGC_PercentualeCompilati.BackColor = System.Drawing.Color.White
        Me.Panel_ZGC_PercentualeCompilati.Controls.Add(Me.ZGC_PercentualePerScuola)
        Me.Panel_ZGC_PercentualeCompilati.Location = New System.Drawing.Point(331, 6)
        Me.Panel_ZGC_PercentualeCompilati.Name = "Panel_ZGC_PercentualeCompilati"
        Me.Panel_ZGC_PercentualeCompilati.Size = New System.Drawing.Size(576, 476)
        Me.Panel_ZGC_PercentualeCompilati.TabIndex = 9
        '
        'TabPageConfronto
        '
        Me.TabPageConfronto.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageConfronto.Controls.Add(Me.ZGC_PercentualeConfronto)
        Me.TabPageConfronto.Location = New System.Drawing.Point(4, 25)
        Me.TabPageConfronto.Name = "TabPageConfronto"
        Me.TabPageConfronto.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageConfronto.Size = New System.Drawing.Size(910, 485)
        Me.TabPageConfronto.TabIndex = 1
        Me.TabPageConfronto.Text = "Confronto"
        '
        'RadioButtonScuole
        '
        Me.RadioButtonScuole.AutoSize = True
        Me.RadioButtonScuole.ForeColor = System.Drawing.Color.White
        Me.RadioButtonScuole.Location = New System.Drawing.Point(134, 42)
        Me.RadioButtonScuole.Name = "RadioButtonScuole"
        Me.RadioButtonScuole.Size = New System.Drawing.Size(75, 21)
        Me.RadioButtonScuole.TabIndex = 7
        Me.RadioButtonScuole.Text = "Scuola"
        Me.RadioButtonScuole.UseVisualStyleBackColor = True
        '
        'RadioButtonIstituto
        '
        Me.RadioButtonIstituto.AutoSize = True
        Me.RadioButtonIstituto.Checked = True
        Me.RadioButtonIstituto.ForeColor = System.Drawing.Color.White
        Me.RadioButtonIstituto.Location = New System.Drawing.Point(12, 42)
        Me.RadioButtonIstituto.Name = "RadioButtonIstituto"
        Me.RadioButtonIstituto.Size = New System.Drawing.Size(81, 21)
        Me.RadioButtonIstituto.TabIndex = 6
        Me.RadioButtonIstituto.TabStop = True
        Me.RadioButtonIstituto.Text = "Istituto"
        Me.RadioButtonIstituto.UseVisualStyleBackColor = True
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AmbitiTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CriteriTableAdapter = Nothing
        Me.TableAdapterManager.DatiElaboratiTableAdapter = Nothing
        Me.TableAdapterManager.DestinatariTableAdapter = Me.DestinatariTableAdapter
        Me.TableAdapterManager.ElencoCompletoItemTableAdapter = Nothing
        Me.TableAdapterManager.FattoriQualitaTableAdapter = Nothing
        Me.TableAdapterManager.IstitutoTableAdapter = Me.IstitutoTableAdapter
        Me.TableAdapterManager.ScuoleTableAdapter = Me.ScuoleTableAdapter
        Me.TableAdapterManager.StrumentiTableAdapter = Me.StrumentiTableAdapter
        Me.TableAdapterManager.UpdateOrder = AlvoTra.ReportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'IstitutoTableAdapter
        '
        Me.IstitutoTableAdapter.ClearBeforeFill = True
        '
        'StrumentiTableAdapter
        '
        Me.StrumentiTableAdapter.ClearBeforeFill = True
        '
        'StrumentiBindingSource
        '
        Me.StrumentiBindingSource.DataMember = "Strumenti"
        Me.StrumentiBindingSource.DataSource = Me.ReportDataSet
        '
        'IstitutoBindingSource
        '
        Me.IstitutoBindingSource.DataMember = "Istituto"
        Me.IstitutoBindingSource.DataSource = Me.ReportDataSet
        '
        'FormReportDatiCompilazione
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ScuoleDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RadioButtonScuole)
        Me.Controls.Add(Me.RadioButtonIstituto)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormReportDatiCompilazione"
        Me.Text = "VELROTIA - Strumenti Referente - Report indagine"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDatiCompilazione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageDatiCompilazione.ResumeLayout(False)
        Me.Panel_ZGC_PercentualeCompilati.ResumeLayout(False)
        Me.TabPageConfronto.ResumeLayout(False)
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDatiCompilazione As System.Windows.Forms.TabPage
    Friend WithEvents DataGridDatiCompilazione As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButtonScuole As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonIstituto As System.Windows.Forms.RadioButton
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_ZGC_PercentualeCompilati As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StampaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPageConfronto As System.Windows.Forms.TabPage
    Friend WithEvents ZGC_PercentualePerScuola As ZedGraph.ZedGraphControl
    Friend WithEvents ReportDataSet As AlvoTra.ReportDataSet
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScuoleTableAdapter As AlvoTra.ReportDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.ReportDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LivelloScolasticoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeScuoleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrumentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StrumentiTableAdapter As AlvoTra.ReportDataSetTableAdapters.StrumentiTableAdapter
    Friend WithEvents DestinatariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DestinatariTableAdapter As AlvoTra.ReportDataSetTableAdapters.DestinatariTableAdapter
    Friend WithEvents IstitutoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IstitutoTableAdapter As AlvoTra.ReportDataSetTableAdapters.IstitutoTableAdapter
    Friend WithEvents DatiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraficoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZGC_PercentualeConfronto As ZedGraph.ZedGraphControl
    Friend WithEvents ColStrumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDestinatari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCompilati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNonTerminati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPercentuale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oulsante As System.Windows.Forms.DataGridViewButtonColumn
End Class
