<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportDatiGenerali
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties1 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim ExtendedFontProperties2 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim ExtendedFontProperties3 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportDatiGenerali))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LivelloScolasticoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeScuoleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New AlvoTra.ReportDataSet()
        Me.DataGridViewPunteggiGenerali = New System.Windows.Forms.DataGridView()
        Me.ElencoCompletoItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewAmbiti = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StampaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraficoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPagePunteggiItem = New System.Windows.Forms.TabPage()
        Me.TabPageAmbiti = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ZGC_Ambiti = New ZedGraph.ZedGraphControl()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumProgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VariabileOperativaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunteggioDomandaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroRisposteDepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunteggioRisposteDepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPunteggiGenerali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewAmbiti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPagePunteggiItem.SuspendLayout()
        Me.TabPageAmbiti.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Linen
        Me.ScuoleDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ScuoleDataGridView.AutoGenerateColumns = False
        Me.ScuoleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.LivelloScolasticoDataGridViewTextBoxColumn, Me.NomeScuoleDataGridViewTextBoxColumn})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        ExtendedFontProperties1.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties1)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(475, 31)
        Me.ScuoleDataGridView.MultiSelect = False
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 30
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(429, 109)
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
        'DataGridViewPunteggiGenerali
        '
        Me.DataGridViewPunteggiGenerali.AllowUserToAddRows = False
        Me.DataGridViewPunteggiGenerali.AllowUserToDeleteRows = False
        Me.DataGridViewPunteggiGenerali.AutoGenerateColumns = False
        Me.DataGridViewPunteggiGenerali.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPunteggiGenerali.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.NumProgDataGridViewTextBoxColumn, Me.VariabileOperativaDataGridViewTextBoxColumn, Me.StrumentoDataGridViewTextBoxColumn, Me.PunteggioDomandaDataGridViewTextBoxColumn, Me.PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn, Me.NumeroRisposteDepDataGridViewTextBoxColumn, Me.PunteggioRisposteDepDataGridViewTextBoxColumn})
        Me.DataGridViewPunteggiGenerali.DataSource = Me.ElencoCompletoItemBindingSource
        Me.DataGridViewPunteggiGenerali.Dock = System.Windows.Forms.DockStyle.Fill
        ExtendedFontProperties2.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridViewPunteggiGenerali, ExtendedFontProperties2)
        Me.DataGridViewPunteggiGenerali.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewPunteggiGenerali.Name = "DataGridViewPunteggiGenerali"
        Me.DataGridViewPunteggiGenerali.ReadOnly = True
        Me.DataGridViewPunteggiGenerali.RowTemplate.Height = 24
        Me.DataGridViewPunteggiGenerali.Size = New System.Drawing.Size(924, 494)
        Me.DataGridViewPunteggiGenerali.TabIndex = 0
        '
        'ElencoCompletoItemBindingSource
        '
        Me.ElencoCompletoItemBindingSource.DataMember = "ElencoCompletoItem"
        Me.ElencoCompletoItemBindingSource.DataSource = Me.ReportDataSet
        '
        'DataGridViewAmbiti
        '
        Me.DataGridViewAmbiti.AllowUserToAddRows = False
        Me.DataGridViewAmbiti.AllowUserToDeleteRows = False
        Me.DataGridViewAmbiti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAmbiti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        ExtendedFontProperties3.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DataGridViewAmbiti, ExtendedFontProperties3)
        Me.DataGridViewAmbiti.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewAmbiti.Name = "DataGridViewAmbiti"
        Me.DataGridViewAmbiti.ReadOnly = True
        Me.DataGridViewAmbiti.RowTemplate.Height = 24
        Me.DataGridViewAmbiti.Size = New System.Drawing.Size(448, 490)
        Me.DataGridViewAmbiti.TabIndex = 6
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 600.0!
        Me.Column1.HeaderText = "Ambito"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Punteggio Massimo"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.HeaderText = "Punteggio Raggiunto"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = "-"
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column4.HeaderText = "% raggiunta"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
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
        Me.TabControl1.Controls.Add(Me.TabPagePunteggiItem)
        Me.TabControl1.Controls.Add(Me.TabPageAmbiti)
        Me.TabControl1.Location = New System.Drawing.Point(1, 146)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(938, 525)
        Me.TabControl1.TabIndex = 4
        '
        'TabPagePunteggiItem
        '
        Me.TabPagePunteggiItem.Controls.Add(Me.DataGridViewPunteggiGenerali)
        Me.TabPagePunteggiItem.Location = New System.Drawing.Point(4, 21)
        Me.TabPagePunteggiItem.Name = "TabPagePunteggiItem"
        Me.TabPagePunteggiItem.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePunteggiItem.Size = New System.Drawing.Size(930, 500)
        Me.TabPagePunteggiItem.TabIndex = 2
        Me.TabPagePunteggiItem.Text = "Punteggi"
        Me.TabPagePunteggiItem.UseVisualStyleBackColor = True
        '
        'TabPageAmbiti
        '
        Me.TabPageAmbiti.AutoScroll = True
        Me.TabPageAmbiti.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageAmbiti.Controls.Add(Me.DataGridViewAmbiti)
        Me.TabPageAmbiti.Controls.Add(Me.Panel2)
        Me.TabPageAmbiti.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAmbiti.Name = "TabPageAmbiti"
        Me.TabPageAmbiti.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAmbiti.Size = New System.Drawing.Size(930, 499)
        Me.TabPageAmbiti.TabIndex = 0
        Me.TabPageAmbiti.Text = "Ambiti"
        Me.TabPageAmbiti.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ZGC_Ambiti)
        Me.Panel2.Location = New System.Drawing.Point(455, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(461, 487)
        Me.Panel2.TabIndex = 5
        '
        'ZGC_Ambiti
        '
        Me.ZGC_Ambiti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZGC_Ambiti.EditButtons = System.Windows.Forms.MouseButtons.None
        Me.ZGC_Ambiti.EditModifierKeys = System.Windows.Forms.Keys.None
        Me.ZGC_Ambiti.IsEnableHPan = False
        Me.ZGC_Ambiti.IsEnableHZoom = False
        Me.ZGC_Ambiti.IsEnableVZoom = False
        Me.ZGC_Ambiti.IsEnableWheelZoom = False
        Me.ZGC_Ambiti.IsPrintFillPage = False
        Me.ZGC_Ambiti.IsShowContextMenu = False
        Me.ZGC_Ambiti.Location = New System.Drawing.Point(0, 0)
        Me.ZGC_Ambiti.Margin = New System.Windows.Forms.Padding(4)
        Me.ZGC_Ambiti.Name = "ZGC_Ambiti"
        Me.ZGC_Ambiti.ScrollGrace = 0R
        Me.ZGC_Ambiti.ScrollMaxX = 0R
        Me.ZGC_Ambiti.ScrollMaxY = 0R
        Me.ZGC_Ambiti.ScrollMaxY2 = 0R
        Me.ZGC_Ambiti.ScrollMinX = 0R
        Me.ZGC_Ambiti.ScrollMinY = 0R
        Me.ZGC_Ambiti.ScrollMinY2 = 0R
        Me.ZGC_Ambiti.Size = New System.Drawing.Size(461, 487)
        Me.ZGC_Ambiti.TabIndex = 2
        Me.ZGC_Ambiti.Visible = False
        '
        'DatiElaboratiBindingSource
        '
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati"
        Me.DatiElaboratiBindingSource.DataSource = Me.ElencoCompletoItemBindingSource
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
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        '
        'NumProgDataGridViewTextBoxColumn
        '
        Me.NumProgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumProgDataGridViewTextBoxColumn.DataPropertyName = "NumProg"
        Me.NumProgDataGridViewTextBoxColumn.HeaderText = "Numero progressivo"
        Me.NumProgDataGridViewTextBoxColumn.Name = "NumProgDataGridViewTextBoxColumn"
        Me.NumProgDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VariabileOperativaDataGridViewTextBoxColumn
        '
        Me.VariabileOperativaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VariabileOperativaDataGridViewTextBoxColumn.DataPropertyName = "VariabileOperativa"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VariabileOperativaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.VariabileOperativaDataGridViewTextBoxColumn.FillWeight = 600.0!
        Me.VariabileOperativaDataGridViewTextBoxColumn.HeaderText = "Variabile Operativa"
        Me.VariabileOperativaDataGridViewTextBoxColumn.Name = "VariabileOperativaDataGridViewTextBoxColumn"
        Me.VariabileOperativaDataGridViewTextBoxColumn.ReadOnly = True
        Me.VariabileOperativaDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'StrumentoDataGridViewTextBoxColumn
        '
        Me.StrumentoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StrumentoDataGridViewTextBoxColumn.DataPropertyName = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn.HeaderText = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn.Name = "StrumentoDataGridViewTextBoxColumn"
        Me.StrumentoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PunteggioDomandaDataGridViewTextBoxColumn
        '
        Me.PunteggioDomandaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PunteggioDomandaDataGridViewTextBoxColumn.DataPropertyName = "PunteggioDomanda"
        Me.PunteggioDomandaDataGridViewTextBoxColumn.HeaderText = "Punteggio Domanda"
        Me.PunteggioDomandaDataGridViewTextBoxColumn.Name = "PunteggioDomandaDataGridViewTextBoxColumn"
        Me.PunteggioDomandaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn
        '
        Me.PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn.DataPropertyName = "PunteggioTotaleRaggiuntoDep"
        Me.PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn.HeaderText = "Punteggio Totale RaggiuntoDep"
        Me.PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn.Name = "PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn"
        Me.PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NumeroRisposteDepDataGridViewTextBoxColumn
        '
        Me.NumeroRisposteDepDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumeroRisposteDepDataGridViewTextBoxColumn.DataPropertyName = "NumeroRisposteDep"
        Me.NumeroRisposteDepDataGridViewTextBoxColumn.HeaderText = "Numero Risposte"
        Me.NumeroRisposteDepDataGridViewTextBoxColumn.Name = "NumeroRisposteDepDataGridViewTextBoxColumn"
        Me.NumeroRisposteDepDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PunteggioRisposteDepDataGridViewTextBoxColumn
        '
        Me.PunteggioRisposteDepDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PunteggioRisposteDepDataGridViewTextBoxColumn.DataPropertyName = "PunteggioRisposteDep"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "-"
        Me.PunteggioRisposteDepDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PunteggioRisposteDepDataGridViewTextBoxColumn.HeaderText = "Punteggio Risposta Raggiunto "
        Me.PunteggioRisposteDepDataGridViewTextBoxColumn.Name = "PunteggioRisposteDepDataGridViewTextBoxColumn"
        Me.PunteggioRisposteDepDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FormReportDatiGenerali
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(959, 691)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ScuoleDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RadioButtonScuole)
        Me.Controls.Add(Me.RadioButtonIstituto)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormReportDatiGenerali"
        Me.Text = "VELROTIA - Strumenti Referente - Report indagine"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPunteggiGenerali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewAmbiti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPagePunteggiItem.ResumeLayout(False)
        Me.TabPageAmbiti.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageAmbiti As System.Windows.Forms.TabPage
    Friend WithEvents RadioButtonScuole As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonIstituto As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StampaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportDataSet As AlvoTra.ReportDataSet
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScuoleTableAdapter As AlvoTra.ReportDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.ReportDataSetTableAdapters.TableAdapterManager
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
    Friend WithEvents ZGC_Ambiti As ZedGraph.ZedGraphControl
    Friend WithEvents TabPagePunteggiItem As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewPunteggiGenerali As System.Windows.Forms.DataGridView
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LivelloScolasticoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeScuoleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewAmbiti As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumProgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariabileOperativaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PunteggioDomandaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PunteggioTotaleRaggiuntoDepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroRisposteDepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PunteggioRisposteDepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
