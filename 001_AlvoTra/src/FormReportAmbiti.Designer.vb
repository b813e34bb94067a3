<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportAmbiti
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties1 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties2 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties3 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportAmbiti))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LivelloScolasticoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeScuoleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New AlvoTra.ReportDataSet()
        Me.DataGridDichiaratoPercepito = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.CheckedListBoxStrumenti = New System.Windows.Forms.CheckedListBox()
        Me.DataGridCriteri = New System.Windows.Forms.DataGridView()
        Me.ColStrumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDestinatari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColCompilati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColNonTerminati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StampaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraficoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageAmbiti = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ZGC_Criteri = New ZedGraph.ZedGraphControl()
        Me.TabPageDichiaratoPercepito = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ZGC_DichiaratoPercepito = New ZedGraph.ZedGraphControl()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ElencoCompletoItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButtonScuole = New System.Windows.Forms.RadioButton()
        Me.RadioButtonIstituto = New System.Windows.Forms.RadioButton()
        Me.ScuoleTableAdapter = New AlvoTra.ReportDataSetTableAdapters.ScuoleTableAdapter()
        Me.TableAdapterManager = New AlvoTra.ReportDataSetTableAdapters.TableAdapterManager()
        Me.DatiElaboratiTableAdapter = New AlvoTra.ReportDataSetTableAdapters.DatiElaboratiTableAdapter()
        Me.ElencoCompletoItemTableAdapter = New AlvoTra.ReportDataSetTableAdapters.ElencoCompletoItemTableAdapter()
        Me.IstitutoTableAdapter = New AlvoTra.ReportDataSetTableAdapters.IstitutoTableAdapter()
        Me.StrumentiTableAdapter = New AlvoTra.ReportDataSetTableAdapters.StrumentiTableAdapter()
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IstitutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonReimposta = New System.Windows.Forms.Button()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDichiaratoPercepito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridCriteri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageAmbiti.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPageDichiaratoPercepito.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ScuoleDataGridView
        '
        Me.ScuoleDataGridView.AllowUserToAddRows = False
        Me.ScuoleDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Linen
        Me.ScuoleDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.ScuoleDataGridView.AutoGenerateColumns = False
        Me.ScuoleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.LivelloScolasticoDataGridViewTextBoxColumn, Me.NomeScuoleDataGridViewTextBoxColumn})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        ExtendedFontProperties1.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties1)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(258, 31)
        Me.ScuoleDataGridView.MultiSelect = False
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 30
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(429, 81)
        Me.ScuoleDataGridView.TabIndex = 7
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.FillWeight = 15.0!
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
        'DataGridDichiaratoPercepito
        '
        Me.DataGridDichiaratoPercepito.AllowUserToAddRows = False
        Me.DataGridDichiaratoPercepito.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.DataGridDichiaratoPercepito.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridDichiaratoPercepito.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDichiaratoPercepito.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column2})
        ExtendedFontProperties2.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridDichiaratoPercepito, ExtendedFontProperties2)
        Me.DataGridDichiaratoPercepito.Location = New System.Drawing.Point(3, 6)
        Me.DataGridDichiaratoPercepito.MultiSelect = False
        Me.DataGridDichiaratoPercepito.Name = "DataGridDichiaratoPercepito"
        Me.DataGridDichiaratoPercepito.ReadOnly = True
        Me.DataGridDichiaratoPercepito.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridDichiaratoPercepito.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDichiaratoPercepito.RowTemplate.Height = 35
        Me.DataGridDichiaratoPercepito.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridDichiaratoPercepito.Size = New System.Drawing.Size(398, 504)
        Me.DataGridDichiaratoPercepito.TabIndex = 6
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.HeaderText = "Punteggio Massimo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = "-"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn5.HeaderText = "Punteggio"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn6.HeaderText = "%"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 50.0!
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'CheckedListBoxStrumenti
        '
        ExtendedFontProperties3.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.CheckedListBoxStrumenti, ExtendedFontProperties3)
        Me.CheckedListBoxStrumenti.FormattingEnabled = True
        Me.CheckedListBoxStrumenti.Items.AddRange(New Object() {"AD", "IDS", "IFS", "IDSGA", "QPSegr", "FgS", "FgD", "QAPC1", "QAPC2", "TAPC", "ISDis", "QGDis", "QG", "QAE", "QCS", "QDC", "QDSost"})
        Me.CheckedListBoxStrumenti.Location = New System.Drawing.Point(802, 36)
        Me.CheckedListBoxStrumenti.Name = "CheckedListBoxStrumenti"
        Me.CheckedListBoxStrumenti.Size = New System.Drawing.Size(119, 64)
        Me.CheckedListBoxStrumenti.TabIndex = 8
        '
        'DataGridCriteri
        '
        Me.DataGridCriteri.AllowUserToAddRows = False
        Me.DataGridCriteri.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.DataGridCriteri.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridCriteri.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridCriteri.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColStrumento, Me.ColDestinatari, Me.ColCompilati, Me.ColNonTerminati, Me.Column1})
        Me.DataGridCriteri.Location = New System.Drawing.Point(0, 0)
        Me.DataGridCriteri.MultiSelect = False
        Me.DataGridCriteri.Name = "DataGridCriteri"
        Me.DataGridCriteri.ReadOnly = True
        Me.DataGridCriteri.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridCriteri.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridCriteri.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridCriteri.RowTemplate.Height = 35
        Me.DataGridCriteri.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridCriteri.Size = New System.Drawing.Size(398, 507)
        Me.DataGridCriteri.TabIndex = 4
        '
        'ColStrumento
        '
        Me.ColStrumento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColStrumento.FillWeight = 300.0!
        Me.ColStrumento.HeaderText = ""
        Me.ColStrumento.Name = "ColStrumento"
        Me.ColStrumento.ReadOnly = True
        '
        'ColDestinatari
        '
        Me.ColDestinatari.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColDestinatari.HeaderText = "Punteggio Massimo"
        Me.ColDestinatari.Name = "ColDestinatari"
        Me.ColDestinatari.ReadOnly = True
        '
        'ColCompilati
        '
        Me.ColCompilati.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = "-"
        Me.ColCompilati.DefaultCellStyle = DataGridViewCellStyle11
        Me.ColCompilati.HeaderText = "Punteggio"
        Me.ColCompilati.Name = "ColCompilati"
        Me.ColCompilati.ReadOnly = True
        '
        'ColNonTerminati
        '
        Me.ColNonTerminati.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = "-"
        Me.ColNonTerminati.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColNonTerminati.HeaderText = "%"
        Me.ColNonTerminati.Name = "ColNonTerminati"
        Me.ColNonTerminati.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StampaToolStripMenuItem, Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(951, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StampaToolStripMenuItem
        '
        Me.StampaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatiToolStripMenuItem, Me.GraficoToolStripMenuItem})
        Me.StampaToolStripMenuItem.Name = "StampaToolStripMenuItem"
        Me.StampaToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.StampaToolStripMenuItem.Text = "Stampa"
        '
        'DatiToolStripMenuItem
        '
        Me.DatiToolStripMenuItem.Name = "DatiToolStripMenuItem"
        Me.DatiToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.DatiToolStripMenuItem.Text = "Dati"
        '
        'GraficoToolStripMenuItem
        '
        Me.GraficoToolStripMenuItem.Name = "GraficoToolStripMenuItem"
        Me.GraficoToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.GraficoToolStripMenuItem.Text = "Grafico"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageAmbiti)
        Me.TabControl1.Controls.Add(Me.TabPageDichiaratoPercepito)
        Me.TabControl1.Location = New System.Drawing.Point(1, 118)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(930, 545)
        Me.TabControl1.TabIndex = 4
        '
        'TabPageAmbiti
        '
        Me.TabPageAmbiti.AutoScroll = True
        Me.TabPageAmbiti.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageAmbiti.Controls.Add(Me.Panel2)
        Me.TabPageAmbiti.Controls.Add(Me.DataGridCriteri)
        Me.TabPageAmbiti.Location = New System.Drawing.Point(4, 21)
        Me.TabPageAmbiti.Name = "TabPageAmbiti"
        Me.TabPageAmbiti.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAmbiti.Size = New System.Drawing.Size(922, 520)
        Me.TabPageAmbiti.TabIndex = 0
        Me.TabPageAmbiti.Text = "Ambiti"
        Me.TabPageAmbiti.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ZGC_Criteri)
        Me.Panel2.Location = New System.Drawing.Point(407, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(509, 507)
        Me.Panel2.TabIndex = 5
        '
        'ZGC_Criteri
        '
        Me.ZGC_Criteri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZGC_Criteri.EditButtons = System.Windows.Forms.MouseButtons.None
        Me.ZGC_Criteri.EditModifierKeys = System.Windows.Forms.Keys.None
        Me.ZGC_Criteri.IsEnableHPan = False
        Me.ZGC_Criteri.IsEnableHZoom = False
        Me.ZGC_Criteri.IsEnableVZoom = False
        Me.ZGC_Criteri.IsEnableWheelZoom = False
        Me.ZGC_Criteri.IsPrintFillPage = False
        Me.ZGC_Criteri.IsShowContextMenu = False
        Me.ZGC_Criteri.Location = New System.Drawing.Point(0, 0)
        Me.ZGC_Criteri.Margin = New System.Windows.Forms.Padding(4)
        Me.ZGC_Criteri.Name = "ZGC_Criteri"
        Me.ZGC_Criteri.ScrollGrace = 0R
        Me.ZGC_Criteri.ScrollMaxX = 0R
        Me.ZGC_Criteri.ScrollMaxY = 0R
        Me.ZGC_Criteri.ScrollMaxY2 = 0R
        Me.ZGC_Criteri.ScrollMinX = 0R
        Me.ZGC_Criteri.ScrollMinY = 0R
        Me.ZGC_Criteri.ScrollMinY2 = 0R
        Me.ZGC_Criteri.Size = New System.Drawing.Size(509, 507)
        Me.ZGC_Criteri.TabIndex = 2
        Me.ZGC_Criteri.Visible = False
        '
        'TabPageDichiaratoPercepito
        '
        Me.TabPageDichiaratoPercepito.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageDichiaratoPercepito.Controls.Add(Me.Panel1)
        Me.TabPageDichiaratoPercepito.Controls.Add(Me.DataGridDichiaratoPercepito)
        Me.TabPageDichiaratoPercepito.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDichiaratoPercepito.Name = "TabPageDichiaratoPercepito"
        Me.TabPageDichiaratoPercepito.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDichiaratoPercepito.Size = New System.Drawing.Size(922, 519)
        Me.TabPageDichiaratoPercepito.TabIndex = 1
        Me.TabPageDichiaratoPercepito.Text = "Dichiarato / percepito"
        Me.TabPageDichiaratoPercepito.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ZGC_DichiaratoPercepito)
        Me.Panel1.Location = New System.Drawing.Point(407, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(509, 504)
        Me.Panel1.TabIndex = 7
        '
        'ZGC_DichiaratoPercepito
        '
        Me.ZGC_DichiaratoPercepito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZGC_DichiaratoPercepito.EditButtons = System.Windows.Forms.MouseButtons.None
        Me.ZGC_DichiaratoPercepito.EditModifierKeys = System.Windows.Forms.Keys.None
        Me.ZGC_DichiaratoPercepito.IsEnableHPan = False
        Me.ZGC_DichiaratoPercepito.IsEnableHZoom = False
        Me.ZGC_DichiaratoPercepito.IsEnableVZoom = False
        Me.ZGC_DichiaratoPercepito.IsEnableWheelZoom = False
        Me.ZGC_DichiaratoPercepito.IsPrintFillPage = False
        Me.ZGC_DichiaratoPercepito.IsShowContextMenu = False
        Me.ZGC_DichiaratoPercepito.Location = New System.Drawing.Point(0, 0)
        Me.ZGC_DichiaratoPercepito.Margin = New System.Windows.Forms.Padding(4)
        Me.ZGC_DichiaratoPercepito.Name = "ZGC_DichiaratoPercepito"
        Me.ZGC_DichiaratoPercepito.ScrollGrace = 0R
        Me.ZGC_DichiaratoPercepito.ScrollMaxX = 0R
        Me.ZGC_DichiaratoPercepito.ScrollMaxY = 0R
        Me.ZGC_DichiaratoPercepito.ScrollMaxY2 = 0R
        Me.ZGC_DichiaratoPercepito.ScrollMinX = 0R
        Me.ZGC_DichiaratoPercepito.ScrollMinY = 0R
        Me.ZGC_DichiaratoPercepito.ScrollMinY2 = 0R
        Me.ZGC_DichiaratoPercepito.Size = New System.Drawing.Size(509, 504)
        Me.ZGC_DichiaratoPercepito.TabIndex = 4
        Me.ZGC_DichiaratoPercepito.Visible = False
        '
        'DatiElaboratiBindingSource
        '
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati"
        Me.DatiElaboratiBindingSource.DataSource = Me.ElencoCompletoItemBindingSource
        '
        'ElencoCompletoItemBindingSource
        '
        Me.ElencoCompletoItemBindingSource.DataMember = "ElencoCompletoItem"
        Me.ElencoCompletoItemBindingSource.DataSource = Me.ReportDataSet
        '
        'RadioButtonScuole
        '
        Me.RadioButtonScuole.AutoSize = True
        Me.RadioButtonScuole.ForeColor = System.Drawing.Color.White
        Me.RadioButtonScuole.Location = New System.Drawing.Point(121, 42)
        Me.RadioButtonScuole.Name = "RadioButtonScuole"
        Me.RadioButtonScuole.Size = New System.Drawing.Size(63, 17)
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
        Me.RadioButtonIstituto.Size = New System.Drawing.Size(65, 17)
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
        Me.TableAdapterManager.DatiElaboratiTableAdapter = Me.DatiElaboratiTableAdapter
        Me.TableAdapterManager.DestinatariTableAdapter = Nothing
        Me.TableAdapterManager.ElencoCompletoItemTableAdapter = Me.ElencoCompletoItemTableAdapter
        Me.TableAdapterManager.FattoriQualitaTableAdapter = Nothing
        Me.TableAdapterManager.IstitutoTableAdapter = Me.IstitutoTableAdapter
        Me.TableAdapterManager.ScuoleTableAdapter = Me.ScuoleTableAdapter
        Me.TableAdapterManager.StrumentiTableAdapter = Me.StrumentiTableAdapter
        Me.TableAdapterManager.UpdateOrder = AlvoTra.ReportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DatiElaboratiTableAdapter
        '
        Me.DatiElaboratiTableAdapter.ClearBeforeFill = True
        '
        'ElencoCompletoItemTableAdapter
        '
        Me.ElencoCompletoItemTableAdapter.ClearBeforeFill = True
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 4.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(694, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 35)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Strumenti da considerare"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonReimposta
        '
        Me.ButtonReimposta.Font = New System.Drawing.Font("Verdana", 4.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReimposta.Location = New System.Drawing.Point(720, 89)
        Me.ButtonReimposta.Name = "ButtonReimposta"
        Me.ButtonReimposta.Size = New System.Drawing.Size(76, 23)
        Me.ButtonReimposta.TabIndex = 10
        Me.ButtonReimposta.Text = "Reimposta"
        Me.ButtonReimposta.UseVisualStyleBackColor = True
        '
        'FormReportAmbiti
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(951, 683)
        Me.Controls.Add(Me.ButtonReimposta)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckedListBoxStrumenti)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ScuoleDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RadioButtonScuole)
        Me.Controls.Add(Me.RadioButtonIstituto)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormReportAmbiti"
        Me.Text = "VELROTIA - Strumenti Referente - Report indagine"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDichiaratoPercepito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridCriteri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageAmbiti.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabPageDichiaratoPercepito.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPageAmbiti As TabPage
    Friend WithEvents RadioButtonScuole As RadioButton
    Friend WithEvents RadioButtonIstituto As RadioButton
    Friend WithEvents ScuoleDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents StampaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPageDichiaratoPercepito As TabPage
    Friend WithEvents ReportDataSet As AlvoTra.ReportDataSet
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScuoleTableAdapter As AlvoTra.ReportDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.ReportDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LivelloScolasticoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeScuoleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrumentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StrumentiTableAdapter As AlvoTra.ReportDataSetTableAdapters.StrumentiTableAdapter
    Friend WithEvents IstitutoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IstitutoTableAdapter As AlvoTra.ReportDataSetTableAdapters.IstitutoTableAdapter
    Friend WithEvents DatiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraficoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElencoCompletoItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElencoCompletoItemTableAdapter As AlvoTra.ReportDataSetTableAdapters.ElencoCompletoItemTableAdapter
    Friend WithEvents DatiElaboratiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatiElaboratiTableAdapter As AlvoTra.ReportDataSetTableAdapters.DatiElaboratiTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ZGC_Criteri As ZedGraph.ZedGraphControl
    Friend WithEvents DataGridCriteri As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ZGC_DichiaratoPercepito As ZedGraph.ZedGraphControl
    Friend WithEvents DataGridDichiaratoPercepito As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBoxStrumenti As System.Windows.Forms.CheckedListBox
    Friend WithEvents ButtonReimposta As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ColStrumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDestinatari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCompilati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNonTerminati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
End Class
