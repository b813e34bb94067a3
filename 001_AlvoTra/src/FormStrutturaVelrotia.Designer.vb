<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStrutturaVelrotia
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties27 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties20 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim ExtendedFontProperties19 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties26 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties24 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim ExtendedFontProperties11 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties17 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim ExtendedFontProperties23 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties6 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStrutturaVelrotia))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ElencoCompletoItemDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageDatiCompleti = New System.Windows.Forms.TabPage()
        Me.TabPageAmbiti = New System.Windows.Forms.TabPage()
        Me.TabPageFattoriQualita = New System.Windows.Forms.TabPage()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StampaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndicatoriQualitaPerElencoCompletoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ElencoCompletoItemPerAmbitiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageCriteri = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.ElencoCompletoItemPerCriteriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.IndicatoriQualitaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ElencoCompletoItemPerFattoriQualitaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElencoCompletoItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StrutturaVelrotiaDataSet = New AlvoTra.StrutturaVelrotiaDataSet()
        Me.NumProgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VariabileOperativaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmbitiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SiglaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmbitoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumProgDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VariabileOperativaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrumentoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CriteriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CriterioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumProgDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VariabileOperativaDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrumentoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FattoriQualitaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumIndicatoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndicatoreQualitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FattoreQualitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElencoCompletoItemTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemTableAdapter()
        Me.TableAdapterManager = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.TableAdapterManager()
        Me.AmbitiTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.AmbitiTableAdapter()
        Me.IndicatoriQualitaPerElencoCompletoTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.IndicatoriQualitaPerElencoCompletoTableAdapter()
        Me.ElencoCompletoItemPerAmbitiTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemPerAmbitiTableAdapter()
        Me.CriteriTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.CriteriTableAdapter()
        Me.ElencoCompletoItemPerCriteriTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemPerCriteriTableAdapter()
        Me.FattoriQualitaTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.FattoriQualitaTableAdapter()
        Me.IndicatoriQualitaTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.IndicatoriQualitaTableAdapter()
        Me.ElencoCompletoItemPerFattoriQualitaTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemPerFattoriQualitaTableAdapter()
        Me.TabPageStrumenti = New System.Windows.Forms.TabPage()
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StrumentiTableAdapter = New AlvoTra.StrutturaVelrotiaDataSetTableAdapters.StrumentiTableAdapter()
        Me.StrumentiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDatiCompleti.SuspendLayout()
        Me.TabPageAmbiti.SuspendLayout()
        Me.TabPageFattoriQualita.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.IndicatoriQualitaPerElencoCompletoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemPerAmbitiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageCriteri.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemPerCriteriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndicatoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemPerFattoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrutturaVelrotiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbitiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CriteriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FattoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageStrumenti.SuspendLayout()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrumentiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ElencoCompletoItemDataGridView
        '
        Me.ElencoCompletoItemDataGridView.AllowUserToAddRows = False
        Me.ElencoCompletoItemDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Linen
        Me.ElencoCompletoItemDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ElencoCompletoItemDataGridView.AutoGenerateColumns = False
        Me.ElencoCompletoItemDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ElencoCompletoItemDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn11})
        Me.ElencoCompletoItemDataGridView.DataSource = Me.ElencoCompletoItemBindingSource
        ExtendedFontProperties27.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ElencoCompletoItemDataGridView, ExtendedFontProperties27)
        Me.ElencoCompletoItemDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ElencoCompletoItemDataGridView.MultiSelect = False
        Me.ElencoCompletoItemDataGridView.Name = "ElencoCompletoItemDataGridView"
        Me.ElencoCompletoItemDataGridView.ReadOnly = True
        Me.ElencoCompletoItemDataGridView.RowTemplate.Height = 40
        Me.ElencoCompletoItemDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ElencoCompletoItemDataGridView.Size = New System.Drawing.Size(931, 615)
        Me.ElencoCompletoItemDataGridView.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.Linen
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SiglaDataGridViewTextBoxColumn, Me.AmbitoDataGridViewTextBoxColumn, Me.DescrizioneDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AmbitiBindingSource
        ExtendedFontProperties19.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridView1, ExtendedFontProperties19)
        Me.DataGridView1.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 50
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(427, 608)
        Me.DataGridView1.TabIndex = 1
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.Linen
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumProgDataGridViewTextBoxColumn, Me.VariabileOperativaDataGridViewTextBoxColumn, Me.StrumentoDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.ElencoCompletoItemPerAmbitiBindingSource
        ExtendedFontProperties20.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridView2, ExtendedFontProperties20)
        Me.DataGridView2.Location = New System.Drawing.Point(435, 0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 50
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(491, 608)
        Me.DataGridView2.TabIndex = 2
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageDatiCompleti)
        Me.TabControl1.Controls.Add(Me.TabPageAmbiti)
        Me.TabControl1.Controls.Add(Me.TabPageCriteri)
        Me.TabControl1.Controls.Add(Me.TabPageFattoriQualita)
        Me.TabControl1.Controls.Add(Me.TabPageStrumenti)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(942, 647)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageDatiCompleti
        '
        Me.TabPageDatiCompleti.Controls.Add(Me.ElencoCompletoItemDataGridView)
        Me.TabPageDatiCompleti.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDatiCompleti.Name = "TabPageDatiCompleti"
        Me.TabPageDatiCompleti.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDatiCompleti.Size = New System.Drawing.Size(934, 618)
        Me.TabPageDatiCompleti.TabIndex = 0
        Me.TabPageDatiCompleti.Text = "Dati completi"
        Me.TabPageDatiCompleti.UseVisualStyleBackColor = True
        '
        'TabPageAmbiti
        '
        Me.TabPageAmbiti.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageAmbiti.Controls.Add(Me.DataGridView2)
        Me.TabPageAmbiti.Controls.Add(Me.DataGridView1)
        Me.TabPageAmbiti.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAmbiti.Name = "TabPageAmbiti"
        Me.TabPageAmbiti.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAmbiti.Size = New System.Drawing.Size(934, 618)
        Me.TabPageAmbiti.TabIndex = 2
        Me.TabPageAmbiti.Text = "Ambiti"
        Me.TabPageAmbiti.UseVisualStyleBackColor = True
        '
        'TabPageFattoriQualita
        '
        Me.TabPageFattoriQualita.AutoScroll = True
        Me.TabPageFattoriQualita.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageFattoriQualita.Controls.Add(Me.DataGridView7)
        Me.TabPageFattoriQualita.Controls.Add(Me.DataGridView6)
        Me.TabPageFattoriQualita.Controls.Add(Me.DataGridView5)
        Me.TabPageFattoriQualita.Location = New System.Drawing.Point(4, 25)
        Me.TabPageFattoriQualita.Name = "TabPageFattoriQualita"
        Me.TabPageFattoriQualita.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageFattoriQualita.Size = New System.Drawing.Size(934, 618)
        Me.TabPageFattoriQualita.TabIndex = 1
        Me.TabPageFattoriQualita.Text = "Fattori di qualità"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StampaToolStripMenuItem, Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 28)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StampaToolStripMenuItem
        '
        Me.StampaToolStripMenuItem.Name = "StampaToolStripMenuItem"
        Me.StampaToolStripMenuItem.Size = New System.Drawing.Size(72, 24)
        Me.StampaToolStripMenuItem.Text = "Stampa"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'IndicatoriQualitaPerElencoCompletoBindingSource
        '
        Me.IndicatoriQualitaPerElencoCompletoBindingSource.DataMember = "ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto"
        Me.IndicatoriQualitaPerElencoCompletoBindingSource.DataSource = Me.ElencoCompletoItemBindingSource
        '
        'ElencoCompletoItemPerAmbitiBindingSource
        '
        Me.ElencoCompletoItemPerAmbitiBindingSource.DataMember = "Ambiti_ElencoCompletoItemPerAmbiti"
        Me.ElencoCompletoItemPerAmbitiBindingSource.DataSource = Me.AmbitiBindingSource
        '
        'TabPageCriteri
        '
        Me.TabPageCriteri.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageCriteri.Controls.Add(Me.DataGridView4)
        Me.TabPageCriteri.Controls.Add(Me.DataGridView3)
        Me.TabPageCriteri.Location = New System.Drawing.Point(4, 25)
        Me.TabPageCriteri.Name = "TabPageCriteri"
        Me.TabPageCriteri.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCriteri.Size = New System.Drawing.Size(934, 618)
        Me.TabPageCriteri.TabIndex = 3
        Me.TabPageCriteri.Text = "Criteri"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.Linen
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CriterioDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.CriteriBindingSource
        ExtendedFontProperties23.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridView3, ExtendedFontProperties23)
        Me.DataGridView3.Location = New System.Drawing.Point(6, 3)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 50
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(302, 608)
        Me.DataGridView3.TabIndex = 2
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.Linen
        Me.DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumProgDataGridViewTextBoxColumn1, Me.VariabileOperativaDataGridViewTextBoxColumn1, Me.StrumentoDataGridViewTextBoxColumn1})
        Me.DataGridView4.DataSource = Me.ElencoCompletoItemPerCriteriBindingSource
        ExtendedFontProperties24.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridView4, ExtendedFontProperties24)
        Me.DataGridView4.Location = New System.Drawing.Point(314, 3)
        Me.DataGridView4.MultiSelect = False
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowTemplate.Height = 50
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(598, 608)
        Me.DataGridView4.TabIndex = 3
        '
        'ElencoCompletoItemPerCriteriBindingSource
        '
        Me.ElencoCompletoItemPerCriteriBindingSource.DataMember = "Criteri_ElencoCompletoItemPerCriteri"
        Me.ElencoCompletoItemPerCriteriBindingSource.DataSource = Me.CriteriBindingSource
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.Linen
        Me.DataGridView5.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.FattoreQualitaDataGridViewTextBoxColumn})
        Me.DataGridView5.DataSource = Me.FattoriQualitaBindingSource
        ExtendedFontProperties6.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridView5, ExtendedFontProperties6)
        Me.DataGridView5.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView5.MultiSelect = False
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowTemplate.Height = 50
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(233, 608)
        Me.DataGridView5.TabIndex = 3
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.Linen
        Me.DataGridView6.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumIndicatoreDataGridViewTextBoxColumn, Me.IndicatoreQualitaDataGridViewTextBoxColumn})
        Me.DataGridView6.DataSource = Me.IndicatoriQualitaBindingSource
        ExtendedFontProperties11.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridView6, ExtendedFontProperties11)
        Me.DataGridView6.Location = New System.Drawing.Point(239, 0)
        Me.DataGridView6.MultiSelect = False
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowTemplate.Height = 50
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(233, 608)
        Me.DataGridView6.TabIndex = 4
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Linen
        Me.DataGridView7.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumProgDataGridViewTextBoxColumn2, Me.VariabileOperativaDataGridViewTextBoxColumn2, Me.StrumentoDataGridViewTextBoxColumn2})
        Me.DataGridView7.DataSource = Me.ElencoCompletoItemPerFattoriQualitaBindingSource
        ExtendedFontProperties17.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridView7, ExtendedFontProperties17)
        Me.DataGridView7.Location = New System.Drawing.Point(478, 0)
        Me.DataGridView7.MultiSelect = False
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = True
        Me.DataGridView7.RowTemplate.Height = 50
        Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView7.Size = New System.Drawing.Size(448, 608)
        Me.DataGridView7.TabIndex = 5
        '
        'IndicatoriQualitaBindingSource
        '
        Me.IndicatoriQualitaBindingSource.DataMember = "FattoriQualita_IndicatoriQualita"
        Me.IndicatoriQualitaBindingSource.DataSource = Me.FattoriQualitaBindingSource
        '
        'ElencoCompletoItemPerFattoriQualitaBindingSource
        '
        Me.ElencoCompletoItemPerFattoriQualitaBindingSource.DataMember = "IndicatoriQualita_ElencoCompletoItemPerFattoriQualita"
        Me.ElencoCompletoItemPerFattoriQualitaBindingSource.DataSource = Me.IndicatoriQualitaBindingSource
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Ambito"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ambito"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Criterio"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Criterio"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "FattoreQualita"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Fattore Qualità"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Indicatore"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Indicatore"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VariabileOperativa"
        Me.DataGridViewTextBoxColumn7.FillWeight = 1000.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Variabile Operativa"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Strumento"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Strumento"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NumProg"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Numero Progressivo Generale"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PunteggioMassimo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Punteggio Massimo"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'ElencoCompletoItemBindingSource
        '
        Me.ElencoCompletoItemBindingSource.DataMember = "ElencoCompletoItem"
        Me.ElencoCompletoItemBindingSource.DataSource = Me.StrutturaVelrotiaDataSet
        '
        'StrutturaVelrotiaDataSet
        '
        Me.StrutturaVelrotiaDataSet.DataSetName = "StrutturaVelrotiaDataSet"
        Me.StrutturaVelrotiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NumProgDataGridViewTextBoxColumn
        '
        Me.NumProgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumProgDataGridViewTextBoxColumn.DataPropertyName = "NumProg"
        Me.NumProgDataGridViewTextBoxColumn.HeaderText = "Num"
        Me.NumProgDataGridViewTextBoxColumn.Name = "NumProgDataGridViewTextBoxColumn"
        Me.NumProgDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VariabileOperativaDataGridViewTextBoxColumn
        '
        Me.VariabileOperativaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VariabileOperativaDataGridViewTextBoxColumn.DataPropertyName = "VariabileOperativa"
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VariabileOperativaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.VariabileOperativaDataGridViewTextBoxColumn.FillWeight = 1000.0!
        Me.VariabileOperativaDataGridViewTextBoxColumn.HeaderText = "Variabile Operativa"
        Me.VariabileOperativaDataGridViewTextBoxColumn.Name = "VariabileOperativaDataGridViewTextBoxColumn"
        Me.VariabileOperativaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrumentoDataGridViewTextBoxColumn
        '
        Me.StrumentoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StrumentoDataGridViewTextBoxColumn.DataPropertyName = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn.HeaderText = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn.Name = "StrumentoDataGridViewTextBoxColumn"
        Me.StrumentoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmbitiBindingSource
        '
        Me.AmbitiBindingSource.DataMember = "Ambiti"
        Me.AmbitiBindingSource.DataSource = Me.StrutturaVelrotiaDataSet
        '
        'SiglaDataGridViewTextBoxColumn
        '
        Me.SiglaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SiglaDataGridViewTextBoxColumn.DataPropertyName = "Sigla"
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SiglaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.SiglaDataGridViewTextBoxColumn.HeaderText = "Sigla"
        Me.SiglaDataGridViewTextBoxColumn.Name = "SiglaDataGridViewTextBoxColumn"
        Me.SiglaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmbitoDataGridViewTextBoxColumn
        '
        Me.AmbitoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AmbitoDataGridViewTextBoxColumn.DataPropertyName = "Ambito"
        Me.AmbitoDataGridViewTextBoxColumn.FillWeight = 150.0!
        Me.AmbitoDataGridViewTextBoxColumn.HeaderText = "Ambito"
        Me.AmbitoDataGridViewTextBoxColumn.Name = "AmbitoDataGridViewTextBoxColumn"
        Me.AmbitoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescrizioneDataGridViewTextBoxColumn
        '
        Me.DescrizioneDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "Descrizione"
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DescrizioneDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.DescrizioneDataGridViewTextBoxColumn.FillWeight = 1000.0!
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        Me.DescrizioneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NumProgDataGridViewTextBoxColumn1
        '
        Me.NumProgDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumProgDataGridViewTextBoxColumn1.DataPropertyName = "NumProg"
        Me.NumProgDataGridViewTextBoxColumn1.HeaderText = "Num "
        Me.NumProgDataGridViewTextBoxColumn1.Name = "NumProgDataGridViewTextBoxColumn1"
        Me.NumProgDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VariabileOperativaDataGridViewTextBoxColumn1
        '
        Me.VariabileOperativaDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VariabileOperativaDataGridViewTextBoxColumn1.DataPropertyName = "VariabileOperativa"
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VariabileOperativaDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.VariabileOperativaDataGridViewTextBoxColumn1.FillWeight = 1000.0!
        Me.VariabileOperativaDataGridViewTextBoxColumn1.HeaderText = "Variabile Operativa"
        Me.VariabileOperativaDataGridViewTextBoxColumn1.Name = "VariabileOperativaDataGridViewTextBoxColumn1"
        Me.VariabileOperativaDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'StrumentoDataGridViewTextBoxColumn1
        '
        Me.StrumentoDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StrumentoDataGridViewTextBoxColumn1.DataPropertyName = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn1.HeaderText = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn1.Name = "StrumentoDataGridViewTextBoxColumn1"
        Me.StrumentoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CriteriBindingSource
        '
        Me.CriteriBindingSource.DataMember = "Criteri"
        Me.CriteriBindingSource.DataSource = Me.StrutturaVelrotiaDataSet
        '
        'CriterioDataGridViewTextBoxColumn
        '
        Me.CriterioDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CriterioDataGridViewTextBoxColumn.DataPropertyName = "Criterio"
        Me.CriterioDataGridViewTextBoxColumn.HeaderText = "Criterio"
        Me.CriterioDataGridViewTextBoxColumn.Name = "CriterioDataGridViewTextBoxColumn"
        Me.CriterioDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NumProgDataGridViewTextBoxColumn2
        '
        Me.NumProgDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumProgDataGridViewTextBoxColumn2.DataPropertyName = "NumProg"
        Me.NumProgDataGridViewTextBoxColumn2.HeaderText = "Num"
        Me.NumProgDataGridViewTextBoxColumn2.Name = "NumProgDataGridViewTextBoxColumn2"
        Me.NumProgDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'VariabileOperativaDataGridViewTextBoxColumn2
        '
        Me.VariabileOperativaDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VariabileOperativaDataGridViewTextBoxColumn2.DataPropertyName = "VariabileOperativa"
        Me.VariabileOperativaDataGridViewTextBoxColumn2.FillWeight = 1000.0!
        Me.VariabileOperativaDataGridViewTextBoxColumn2.HeaderText = "Variabile Operativa"
        Me.VariabileOperativaDataGridViewTextBoxColumn2.Name = "VariabileOperativaDataGridViewTextBoxColumn2"
        Me.VariabileOperativaDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'StrumentoDataGridViewTextBoxColumn2
        '
        Me.StrumentoDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StrumentoDataGridViewTextBoxColumn2.DataPropertyName = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn2.HeaderText = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn2.Name = "StrumentoDataGridViewTextBoxColumn2"
        Me.StrumentoDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'FattoriQualitaBindingSource
        '
        Me.FattoriQualitaBindingSource.DataMember = "FattoriQualita"
        Me.FattoriQualitaBindingSource.DataSource = Me.StrutturaVelrotiaDataSet
        '
        'NumIndicatoreDataGridViewTextBoxColumn
        '
        Me.NumIndicatoreDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumIndicatoreDataGridViewTextBoxColumn.DataPropertyName = "NumIndicatore"
        Me.NumIndicatoreDataGridViewTextBoxColumn.HeaderText = ""
        Me.NumIndicatoreDataGridViewTextBoxColumn.Name = "NumIndicatoreDataGridViewTextBoxColumn"
        Me.NumIndicatoreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IndicatoreQualitaDataGridViewTextBoxColumn
        '
        Me.IndicatoreQualitaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IndicatoreQualitaDataGridViewTextBoxColumn.DataPropertyName = "IndicatoreQualita"
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IndicatoreQualitaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.IndicatoreQualitaDataGridViewTextBoxColumn.FillWeight = 1000.0!
        Me.IndicatoreQualitaDataGridViewTextBoxColumn.HeaderText = "Indicatore Qualita"
        Me.IndicatoreQualitaDataGridViewTextBoxColumn.Name = "IndicatoreQualitaDataGridViewTextBoxColumn"
        Me.IndicatoreQualitaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = ""
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FattoreQualitaDataGridViewTextBoxColumn
        '
        Me.FattoreQualitaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FattoreQualitaDataGridViewTextBoxColumn.DataPropertyName = "FattoreQualita"
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FattoreQualitaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.FattoreQualitaDataGridViewTextBoxColumn.FillWeight = 1000.0!
        Me.FattoreQualitaDataGridViewTextBoxColumn.HeaderText = "Fattore Qualita"
        Me.FattoreQualitaDataGridViewTextBoxColumn.Name = "FattoreQualitaDataGridViewTextBoxColumn"
        Me.FattoreQualitaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ElencoCompletoItemTableAdapter
        '
        Me.ElencoCompletoItemTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AmbitiTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CriteriTableAdapter = Nothing
        Me.TableAdapterManager.ElencoCompletoItemPerAmbitiTableAdapter = Nothing
        Me.TableAdapterManager.ElencoCompletoItemPerCriteriTableAdapter = Nothing
        Me.TableAdapterManager.ElencoCompletoItemPerFattoriQualitaTableAdapter = Nothing
        Me.TableAdapterManager.ElencoCompletoItemTableAdapter = Me.ElencoCompletoItemTableAdapter
        Me.TableAdapterManager.FattoriQualitaTableAdapter = Nothing
        Me.TableAdapterManager.IndicatoriQualitaPerElencoCompletoTableAdapter = Nothing
        Me.TableAdapterManager.IndicatoriQualitaTableAdapter = Nothing
        Me.TableAdapterManager.StrumentiTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AlvoTra.StrutturaVelrotiaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AmbitiTableAdapter
        '
        Me.AmbitiTableAdapter.ClearBeforeFill = True
        '
        'IndicatoriQualitaPerElencoCompletoTableAdapter
        '
        Me.IndicatoriQualitaPerElencoCompletoTableAdapter.ClearBeforeFill = True
        '
        'ElencoCompletoItemPerAmbitiTableAdapter
        '
        Me.ElencoCompletoItemPerAmbitiTableAdapter.ClearBeforeFill = True
        '
        'CriteriTableAdapter
        '
        Me.CriteriTableAdapter.ClearBeforeFill = True
        '
        'ElencoCompletoItemPerCriteriTableAdapter
        '
        Me.ElencoCompletoItemPerCriteriTableAdapter.ClearBeforeFill = True
        '
        'FattoriQualitaTableAdapter
        '
        Me.FattoriQualitaTableAdapter.ClearBeforeFill = True
        '
        'IndicatoriQualitaTableAdapter
        '
        Me.IndicatoriQualitaTableAdapter.ClearBeforeFill = True
        '
        'ElencoCompletoItemPerFattoriQualitaTableAdapter
        '
        Me.ElencoCompletoItemPerFattoriQualitaTableAdapter.ClearBeforeFill = True
        '
        'TabPageStrumenti
        '
        Me.TabPageStrumenti.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageStrumenti.Controls.Add(Me.StrumentiDataGridView)
        Me.TabPageStrumenti.Location = New System.Drawing.Point(4, 25)
        Me.TabPageStrumenti.Name = "TabPageStrumenti"
        Me.TabPageStrumenti.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageStrumenti.Size = New System.Drawing.Size(934, 618)
        Me.TabPageStrumenti.TabIndex = 4
        Me.TabPageStrumenti.Text = "Strumenti"
        '
        'StrumentiBindingSource
        '
        Me.StrumentiBindingSource.DataMember = "Strumenti"
        Me.StrumentiBindingSource.DataSource = Me.StrutturaVelrotiaDataSet
        '
        'StrumentiTableAdapter
        '
        Me.StrumentiTableAdapter.ClearBeforeFill = True
        '
        'StrumentiDataGridView
        '
        Me.StrumentiDataGridView.AllowUserToAddRows = False
        Me.StrumentiDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Linen
        Me.StrumentiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.StrumentiDataGridView.AutoGenerateColumns = False
        Me.StrumentiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StrumentiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12})
        Me.StrumentiDataGridView.DataSource = Me.StrumentiBindingSource
        Me.StrumentiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        ExtendedFontProperties26.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.StrumentiDataGridView, ExtendedFontProperties26)
        Me.StrumentiDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.StrumentiDataGridView.Name = "StrumentiDataGridView"
        Me.StrumentiDataGridView.ReadOnly = True
        Me.StrumentiDataGridView.RowTemplate.Height = 40
        Me.StrumentiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StrumentiDataGridView.Size = New System.Drawing.Size(928, 612)
        Me.StrumentiDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CodiceStrumento"
        Me.DataGridViewTextBoxColumn9.HeaderText = ""
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Strumento"
        Me.DataGridViewTextBoxColumn10.FillWeight = 1000.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = ""
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "NomeDocumento"
        Me.DataGridViewTextBoxColumn12.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Stampa"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'FormStrutturaVelrotia
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormStrutturaVelrotia"
        Me.Text = "VELROTIA - Strumenti Referente - Struttura di VELROTIA"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageDatiCompleti.ResumeLayout(False)
        Me.TabPageAmbiti.ResumeLayout(False)
        Me.TabPageFattoriQualita.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.IndicatoriQualitaPerElencoCompletoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemPerAmbitiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageCriteri.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemPerCriteriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndicatoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemPerFattoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrutturaVelrotiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbitiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CriteriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FattoriQualitaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageStrumenti.ResumeLayout(False)
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDatiCompleti As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFattoriQualita As System.Windows.Forms.TabPage
    Friend WithEvents ElencoCompletoItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StrutturaVelrotiaDataSet As AlvoTra.StrutturaVelrotiaDataSet
    Friend WithEvents ElencoCompletoItemTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ElencoCompletoItemDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StampaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPageAmbiti As System.Windows.Forms.TabPage
    Friend WithEvents AmbitiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AmbitiTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.AmbitiTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents IndicatoriQualitaPerElencoCompletoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IndicatoriQualitaPerElencoCompletoTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.IndicatoriQualitaPerElencoCompletoTableAdapter
    Friend WithEvents ElencoCompletoItemPerAmbitiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElencoCompletoItemPerAmbitiTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemPerAmbitiTableAdapter
    Friend WithEvents NumProgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariabileOperativaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SiglaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmbitoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPageCriteri As System.Windows.Forms.TabPage
    Friend WithEvents CriteriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CriteriTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.CriteriTableAdapter
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents CriterioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElencoCompletoItemPerCriteriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElencoCompletoItemPerCriteriTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemPerCriteriTableAdapter
    Friend WithEvents NumProgDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariabileOperativaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrumentoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents FattoriQualitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FattoriQualitaTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.FattoriQualitaTableAdapter
    Friend WithEvents IndicatoriQualitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IndicatoriQualitaTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.IndicatoriQualitaTableAdapter
    Friend WithEvents NumIndicatoreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndicatoreQualitaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FattoreQualitaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElencoCompletoItemPerFattoriQualitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElencoCompletoItemPerFattoriQualitaTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.ElencoCompletoItemPerFattoriQualitaTableAdapter
    Friend WithEvents NumProgDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariabileOperativaDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrumentoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPageStrumenti As System.Windows.Forms.TabPage
    Friend WithEvents StrumentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StrumentiTableAdapter As AlvoTra.StrutturaVelrotiaDataSetTableAdapters.StrumentiTableAdapter
    Friend WithEvents StrumentiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewButtonColumn
End Class
