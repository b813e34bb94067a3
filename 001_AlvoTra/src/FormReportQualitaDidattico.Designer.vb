<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportQualitaDidattico
    Inherits System.Windows.Forms.Form

    'Il componente è richiesto dalla Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Releases the resources used by the Form.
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mai nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties1 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties2 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties3 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties4 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportQualitaDidattico))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LivelloScolasticoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeScuoleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New AlvoTra.ReportDataSet()
        Me.DataGridGenerale = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColStrumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDestinatari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColCompilati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColNonTerminati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridDichiaratoPercepito = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckedListBoxStrumenti = New System.Windows.Forms.CheckedListBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StampaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraficoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageGenerale = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ZGC_Generale = New ZedGraph.ZedGraphControl()
        Me.TabPageDichiaratoPercepitoDati = New System.Windows.Forms.TabPage()
        Me.TabPageDichiaratoPercepitoGrafico = New System.Windows.Forms.TabPage()
        Me.ZGC_DichiaratoPercepito = New ZedGraph.ZedGraphControl()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ElencoCompletoItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButtonScuole = New System.Windows.Forms.RadioButton()
        Me.RadioButtonIstituto = New System.Windows.Forms.RadioButton()
        Me.ScuoleTableAdapter = New AlvoTra.ReportDataSetTableAdapters.ScuoleTableAdapter()
        Me.TableAdapterManager = New AlvoTra.ReportDataSetTableAdapters.TableAdapterManager()
        Me.DatiElaboratiTableAdapter = New AlvoTra.ReportDataSetTableAdapters.DatiElaboratiTableAdapter()
        Me.ElencoCompletoItemTableAdapter = New AlvoTra.ReportDataSetTableAdapters.ElencoCompletoItemTableAdapter()
        Me.FattoriQualitaTableAdapter = New AlvoTra.ReportDataSetTableAdapters.FattoriQualitaTableAdapter()
        Me.IstitutoTableAdapter = New AlvoTra.ReportDataSetTableAdapters.IstitutoTableAdapter()
        Me.StrumentiTableAdapter = New AlvoTra.ReportDataSetTableAdapters.StrumentiTableAdapter()
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IstitutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonReimposta = New System.Windows.Forms.Button()
        Me.FattoriQualitaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridGenerale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDichiaratoPercepito, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageGenerale.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPageDichiaratoPercepitoDati.SuspendLayout()
        Me.TabPageDichiaratoPercepitoGrafico.SuspendLayout()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FattoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Linen
        Me.ScuoleDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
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
        'DataGridGenerale
        '
        Me.DataGridGenerale.AllowUserToAddRows = False
        Me.DataGridGenerale.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.DataGridGenerale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridGenerale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridGenerale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.ColStrumento, Me.ColDestinatari, Me.ColCompilati, Me.ColNonTerminati, Me.Column1})
        ExtendedFontProperties2.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridGenerale, ExtendedFontProperties2)
        Me.DataGridGenerale.Location = New System.Drawing.Point(2, 3)
        Me.DataGridGenerale.MultiSelect = False
        Me.DataGridGenerale.Name = "DataGridGenerale"
        Me.DataGridGenerale.ReadOnly = True
        Me.DataGridGenerale.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridGenerale.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridGenerale.RowTemplate.Height = 35
        Me.DataGridGenerale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridGenerale.Size = New System.Drawing.Size(398, 507)
        Me.DataGridGenerale.TabIndex = 4
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 30.0!
        Me.Column3.HeaderText = ""
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'ColStrumento
        '
        Me.ColStrumento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColStrumento.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColStrumento.FillWeight = 400.0!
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
        DataGridViewCellStyle4.Format = "N0"
        Me.ColCompilati.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColCompilati.HeaderText = "Punteggio"
        Me.ColCompilati.Name = "ColCompilati"
        Me.ColCompilati.ReadOnly = True
        '
        'ColNonTerminati
        '
        Me.ColNonTerminati.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Format = "N0"
        Me.ColNonTerminati.DefaultCellStyle = DataGridViewCellStyle5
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
        'DataGridDichiaratoPercepito
        '
        Me.DataGridDichiaratoPercepito.AllowUserToAddRows = False
        Me.DataGridDichiaratoPercepito.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.DataGridDichiaratoPercepito.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridDichiaratoPercepito.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDichiaratoPercepito.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column2, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9})
        Me.DataGridDichiaratoPercepito.Dock = System.Windows.Forms.DockStyle.Fill
        ExtendedFontProperties3.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridDichiaratoPercepito, ExtendedFontProperties3)
        Me.DataGridDichiaratoPercepito.Location = New System.Drawing.Point(3, 3)
        Me.DataGridDichiaratoPercepito.MultiSelect = False
        Me.DataGridDichiaratoPercepito.Name = "DataGridDichiaratoPercepito"
        Me.DataGridDichiaratoPercepito.ReadOnly = True
        Me.DataGridDichiaratoPercepito.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridDichiaratoPercepito.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridDichiaratoPercepito.RowTemplate.Height = 35
        Me.DataGridDichiaratoPercepito.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridDichiaratoPercepito.Size = New System.Drawing.Size(924, 513)
        Me.DataGridDichiaratoPercepito.TabIndex = 6
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.FillWeight = 20.0!
        Me.Column4.HeaderText = ""
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.Format = "N0"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn3.HeaderText = "Dichiarato"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Format = "N0"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn5.HeaderText = ""
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle9.Format = "N0"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn6.HeaderText = ""
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle10.Format = "N0"
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column2.HeaderText = "Percepito Utenti"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.Format = "N0"
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column5.HeaderText = ""
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle12.Format = "N0"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column6.HeaderText = ""
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle13.Format = "N0"
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column7.HeaderText = "Percepito Operatori"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle14.Format = "N0"
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column8.HeaderText = ""
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle15.Format = "N0"
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column9.HeaderText = ""
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CheckedListBoxStrumenti
        '
        ExtendedFontProperties4.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.CheckedListBoxStrumenti, ExtendedFontProperties4)
        Me.CheckedListBoxStrumenti.FormattingEnabled = True
        Me.CheckedListBoxStrumenti.Items.AddRange(New Object() {"AD", "IDS", "IFS", "IDSGA", "QPSegr", "FgS", "FgD", "QAPC1", "QAPC2", "TAPC", "ISDis", "QGDis", "QG", "QAE", "QCS", "QDC", "QDSost"})
        Me.CheckedListBoxStrumenti.Location = New System.Drawing.Point(802, 36)
        Me.CheckedListBoxStrumenti.Name = "CheckedListBoxStrumenti"
        Me.CheckedListBoxStrumenti.Size = New System.Drawing.Size(119, 64)
        Me.CheckedListBoxStrumenti.TabIndex = 8
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StampaToolStripMenuItem, Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(959, 24)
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
        Me.TabControl1.Controls.Add(Me.TabPageGenerale)
        Me.TabControl1.Controls.Add(Me.TabPageDichiaratoPercepitoDati)
        Me.TabControl1.Controls.Add(Me.TabPageDichiaratoPercepitoGrafico)
        Me.TabControl1.Location = New System.Drawing.Point(1, 118)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(938, 545)
        Me.TabControl1.TabIndex = 4
        '
        'TabPageGenerale
        '
        Me.TabPageGenerale.AutoScroll = True
        Me.TabPageGenerale.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageGenerale.Controls.Add(Me.Panel2)
        Me.TabPageGenerale.Controls.Add(Me.DataGridGenerale)
        Me.TabPageGenerale.Location = New System.Drawing.Point(4, 21)
        Me.TabPageGenerale.Name = "TabPageGenerale"
        Me.TabPageGenerale.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageGenerale.Size = New System.Drawing.Size(930, 520)
        Me.TabPageGenerale.TabIndex = 0
        Me.TabPageGenerale.Text = "Generale"
        Me.TabPageGenerale.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ZGC_Generale)
        Me.Panel2.Location = New System.Drawing.Point(407, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(509, 507)
        Me.Panel2.TabIndex = 5
        '
        'ZGC_Generale
        '
        Me.ZGC_Generale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZGC_Generale.EditButtons = System.Windows.Forms.MouseButtons.None
        Me.ZGC_Generale.EditModifierKeys = System.Windows.Forms.Keys.None
        Me.ZGC_Generale.IsEnableHPan = False
        Me.ZGC_Generale.IsEnableHZoom = False
        Me.ZGC_Generale.IsEnableVZoom = False
        Me.ZGC_Generale.IsEnableWheelZoom = False
        Me.ZGC_Generale.IsPrintFillPage = False
        Me.ZGC_Generale.IsShowContextMenu = False
        Me.ZGC_Generale.Location = New System.Drawing.Point(0, 0)
        Me.ZGC_Generale.Margin = New System.Windows.Forms.Padding(4)
        Me.ZGC_Generale.Name = "ZGC_Generale"
        Me.ZGC_Generale.ScrollGrace = 0.0R
        Me.ZGC_Generale.ScrollMaxX = 0.0R
        Me.ZGC_Generale.ScrollMaxY = 0.0R
        Me.ZGC_Generale.ScrollMaxY2 = 0.0R
        Me.ZGC_Generale.ScrollMinX = 0.0R
        Me.ZGC_Generale.ScrollMinY = 0.0R
        Me.ZGC_Generale.ScrollMinY2 = 0.0R
        Me.ZGC_Generale.Size = New System.Drawing.Size(509, 507)
        Me.ZGC_Generale.TabIndex = 2
        Me.ZGC_Generale.Visible = False
        '
        'TabPageDichiaratoPercepitoDati
        '
        Me.TabPageDichiaratoPercepitoDati.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageDichiaratoPercepitoDati.Controls.Add(Me.DataGridDichiaratoPercepito)
        Me.TabPageDichiaratoPercepitoDati.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDichiaratoPercepitoDati.Name = "TabPageDichiaratoPercepitoDati"
        Me.TabPageDichiaratoPercepitoDati.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDichiaratoPercepitoDati.Size = New System.Drawing.Size(930, 519)
        Me.TabPageDichiaratoPercepitoDati.TabIndex = 1
        Me.TabPageDichiaratoPercepitoDati.Text = "Dichiarato / percepito"
        Me.TabPageDichiaratoPercepitoDati.UseVisualStyleBackColor = True
        '
        'TabPageDichiaratoPercepitoGrafico
        '
        Me.TabPageDichiaratoPercepitoGrafico.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageDichiaratoPercepitoGrafico.Controls.Add(Me.ZGC_DichiaratoPercepito)
        Me.TabPageDichiaratoPercepitoGrafico.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDichiaratoPercepitoGrafico.Name = "TabPageDichiaratoPercepitoGrafico"
        Me.TabPageDichiaratoPercepitoGrafico.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDichiaratoPercepitoGrafico.Size = New System.Drawing.Size(930, 519)
        Me.TabPageDichiaratoPercepitoGrafico.TabIndex = 2
        Me.TabPageDichiaratoPercepitoGrafico.Text = "Dichiarato / percepito"
        Me.TabPageDichiaratoPercepitoGrafico.UseVisualStyleBackColor = True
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
        Me.ZGC_DichiaratoPercepito.Location = New System.Drawing.Point(3, 3)
        Me.ZGC_DichiaratoPercepito.Margin = New System.Windows.Forms.Padding(4)
        Me.ZGC_DichiaratoPercepito.Name = "ZGC_DichiaratoPercepito"
        Me.ZGC_DichiaratoPercepito.ScrollGrace = 0.0R
        Me.ZGC_DichiaratoPercepito.ScrollMaxX = 0.0R
        Me.ZGC_DichiaratoPercepito.ScrollMaxY = 0.0R
        Me.ZGC_DichiaratoPercepito.ScrollMaxY2 = 0.0R
        Me.ZGC_DichiaratoPercepito.ScrollMinX = 0.0R
        Me.ZGC_DichiaratoPercepito.ScrollMinY = 0.0R
        Me.ZGC_DichiaratoPercepito.ScrollMinY2 = 0.0R
        Me.ZGC_DichiaratoPercepito.Size = New System.Drawing.Size(924, 513)
        Me.ZGC_DichiaratoPercepito.TabIndex = 5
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
        Me.TableAdapterManager.FattoriQualitaTableAdapter = Me.FattoriQualitaTableAdapter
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
        'FattoriQualitaTableAdapter
        '
        Me.FattoriQualitaTableAdapter.ClearBeforeFill = True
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
        'FattoriQualitaBindingSource
        '
        Me.FattoriQualitaBindingSource.DataMember = "FattoriQualita"
        Me.FattoriQualitaBindingSource.DataSource = Me.ReportDataSet
        '
        'FormReportQualitaDidattico
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(959, 683)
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
        Me.Name = "FormReportQualitaDidattico"
        Me.Text = "VELROTIA - Strumenti Referente - Report indagine"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridGenerale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDichiaratoPercepito, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageGenerale.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabPageDichiaratoPercepitoDati.ResumeLayout(False)
        Me.TabPageDichiaratoPercepitoGrafico.ResumeLayout(False)
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FattoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageGenerale As System.Windows.Forms.TabPage
    Friend WithEvents RadioButtonScuole As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonIstituto As System.Windows.Forms.RadioButton
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StampaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPageDichiaratoPercepitoDati As System.Windows.Forms.TabPage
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
    Friend WithEvents ZGC_Generale As ZedGraph.ZedGraphControl
    Friend WithEvents DataGridGenerale As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridDichiaratoPercepito As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBoxStrumenti As System.Windows.Forms.CheckedListBox
    Friend WithEvents ButtonReimposta As System.Windows.Forms.Button
    Friend WithEvents FattoriQualitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FattoriQualitaTableAdapter As AlvoTra.ReportDataSetTableAdapters.FattoriQualitaTableAdapter
    Friend WithEvents TabPageDichiaratoPercepitoGrafico As System.Windows.Forms.TabPage
    Friend WithEvents ZGC_DichiaratoPercepito As ZedGraph.ZedGraphControl
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColStrumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDestinatari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCompilati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNonTerminati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
