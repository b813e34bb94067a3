<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImportazioneFogliIndagine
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties1 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties2 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormImportazioneFogliIndagine))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.DestinatariDataGridView = New System.Windows.Forms.DataGridView()
        Me.CodiceScuola = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonApriFoglio = New System.Windows.Forms.Button()
        Me.PanelFoglioImportato = New System.Windows.Forms.Panel()
        Me.ButtonAnnullaImportazione = New System.Windows.Forms.Button()
        Me.ButtonConfermaImportazione = New System.Windows.Forms.Button()
        Me.LabelComunicazioni = New System.Windows.Forms.Label()
        Me.LabelRisposteNonValide = New System.Windows.Forms.Label()
        Me.LabelRisposteValide = New System.Windows.Forms.Label()
        Me.LabelNumeroItemTotali = New System.Windows.Forms.Label()
        Me.LabelTipologiaStrumento = New System.Windows.Forms.Label()
        Me.LabelScuola = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImportazioneDatiDataSet = New AlvoTra.ImportazioneDatiDataSet()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DestinatariTableAdapter = New AlvoTra.ImportazioneDatiDataSetTableAdapters.DestinatariTableAdapter()
        Me.TableAdapterManager = New AlvoTra.ImportazioneDatiDataSetTableAdapters.TableAdapterManager()
        Me.ElencoCompletoItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ElencoCompletoItemTableAdapter = New AlvoTra.ImportazioneDatiDataSetTableAdapters.ElencoCompletoItemTableAdapter()
        Me.CompilazioniGeneraleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompilazioniGeneraleTableAdapter = New AlvoTra.ImportazioneDatiDataSetTableAdapters.CompilazioniGeneraleTableAdapter()
        Me.CompilazioniDatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompilazioniDatiTableAdapter = New AlvoTra.ImportazioneDatiDataSetTableAdapters.CompilazioniDatiTableAdapter()
        Me.ScuoleTableAdapter = New AlvoTra.ImportazioneDatiDataSetTableAdapters.ScuoleTableAdapter()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatiElaboratiTableAdapter = New AlvoTra.ImportazioneDatiDataSetTableAdapters.DatiElaboratiTableAdapter()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.PanelFoglioImportato.SuspendLayout()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportazioneDatiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompilazioniGeneraleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompilazioniDatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DestinatariDataGridView
        '
        Me.DestinatariDataGridView.AllowUserToAddRows = False
        Me.DestinatariDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Linen
        Me.DestinatariDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DestinatariDataGridView.AutoGenerateColumns = False
        Me.DestinatariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DestinatariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceScuola, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DestinatariDataGridView.DataSource = Me.DestinatariBindingSource
        Me.DestinatariDataGridView.Enabled = False
        ExtendedFontProperties1.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.DestinatariDataGridView, ExtendedFontProperties1)
        Me.DestinatariDataGridView.Location = New System.Drawing.Point(12, 46)
        Me.DestinatariDataGridView.MultiSelect = False
        Me.DestinatariDataGridView.Name = "DestinatariDataGridView"
        Me.DestinatariDataGridView.ReadOnly = True
        Me.DestinatariDataGridView.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DestinatariDataGridView.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DestinatariDataGridView.RowTemplate.Height = 35
        Me.DestinatariDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DestinatariDataGridView.Size = New System.Drawing.Size(394, 483)
        Me.DestinatariDataGridView.TabIndex = 8
        '
        'CodiceScuola
        '
        Me.CodiceScuola.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CodiceScuola.DataPropertyName = "CodiceScuola"
        Me.CodiceScuola.HeaderText = "Codice Scuola"
        Me.CodiceScuola.Name = "CodiceScuola"
        Me.CodiceScuola.ReadOnly = True
        '
        'ScuoleDataGridView
        '
        Me.ScuoleDataGridView.AllowUserToAddRows = False
        Me.ScuoleDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ScuoleDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.ScuoleDataGridView.AutoGenerateColumns = False
        Me.ScuoleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        Me.ScuoleDataGridView.Enabled = False
        ExtendedFontProperties2.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties2)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(12, 535)
        Me.ScuoleDataGridView.MultiSelect = False
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 35
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(394, 115)
        Me.ScuoleDataGridView.TabIndex = 9
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 28)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'ButtonApriFoglio
        '
        Me.ButtonApriFoglio.Location = New System.Drawing.Point(437, 62)
        Me.ButtonApriFoglio.Name = "ButtonApriFoglio"
        Me.ButtonApriFoglio.Size = New System.Drawing.Size(151, 58)
        Me.ButtonApriFoglio.TabIndex = 7
        Me.ButtonApriFoglio.Text = "Apri foglio"
        Me.ButtonApriFoglio.UseVisualStyleBackColor = True
        '
        'PanelFoglioImportato
        '
        Me.PanelFoglioImportato.BackColor = System.Drawing.Color.White
        Me.PanelFoglioImportato.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelFoglioImportato.Controls.Add(Me.ButtonAnnullaImportazione)
        Me.PanelFoglioImportato.Controls.Add(Me.ButtonConfermaImportazione)
        Me.PanelFoglioImportato.Controls.Add(Me.LabelComunicazioni)
        Me.PanelFoglioImportato.Controls.Add(Me.LabelRisposteNonValide)
        Me.PanelFoglioImportato.Controls.Add(Me.LabelRisposteValide)
        Me.PanelFoglioImportato.Controls.Add(Me.LabelNumeroItemTotali)
        Me.PanelFoglioImportato.Controls.Add(Me.LabelTipologiaStrumento)
        Me.PanelFoglioImportato.Controls.Add(Me.LabelScuola)
        Me.PanelFoglioImportato.Location = New System.Drawing.Point(437, 141)
        Me.PanelFoglioImportato.Name = "PanelFoglioImportato"
        Me.PanelFoglioImportato.Size = New System.Drawing.Size(480, 509)
        Me.PanelFoglioImportato.TabIndex = 9
        Me.PanelFoglioImportato.Visible = False
        '
        'ButtonAnnullaImportazione
        '
        Me.ButtonAnnullaImportazione.Location = New System.Drawing.Point(154, 434)
        Me.ButtonAnnullaImportazione.Name = "ButtonAnnullaImportazione"
        Me.ButtonAnnullaImportazione.Size = New System.Drawing.Size(151, 58)
        Me.ButtonAnnullaImportazione.TabIndex = 9
        Me.ButtonAnnullaImportazione.Text = "Annulla importazione"
        Me.ButtonAnnullaImportazione.UseVisualStyleBackColor = True
        '
        'ButtonConfermaImportazione
        '
        Me.ButtonConfermaImportazione.Location = New System.Drawing.Point(311, 434)
        Me.ButtonConfermaImportazione.Name = "ButtonConfermaImportazione"
        Me.ButtonConfermaImportazione.Size = New System.Drawing.Size(151, 58)
        Me.ButtonConfermaImportazione.TabIndex = 8
        Me.ButtonConfermaImportazione.Text = "Conferma importazione"
        Me.ButtonConfermaImportazione.UseVisualStyleBackColor = True
        '
        'LabelComunicazioni
        '
        Me.LabelComunicazioni.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelComunicazioni.Location = New System.Drawing.Point(14, 273)
        Me.LabelComunicazioni.Name = "LabelComunicazioni"
        Me.LabelComunicazioni.Size = New System.Drawing.Size(448, 100)
        Me.LabelComunicazioni.TabIndex = 5
        Me.LabelComunicazioni.Text = "Label2"
        Me.LabelComunicazioni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRisposteNonValide
        '
        Me.LabelRisposteNonValide.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRisposteNonValide.Location = New System.Drawing.Point(14, 209)
        Me.LabelRisposteNonValide.Name = "LabelRisposteNonValide"
        Me.LabelRisposteNonValide.Size = New System.Drawing.Size(448, 42)
        Me.LabelRisposteNonValide.TabIndex = 4
        Me.LabelRisposteNonValide.Text = "Label2"
        Me.LabelRisposteNonValide.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelRisposteValide
        '
        Me.LabelRisposteValide.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRisposteValide.Location = New System.Drawing.Point(14, 154)
        Me.LabelRisposteValide.Name = "LabelRisposteValide"
        Me.LabelRisposteValide.Size = New System.Drawing.Size(448, 42)
        Me.LabelRisposteValide.TabIndex = 3
        Me.LabelRisposteValide.Text = "Label1"
        Me.LabelRisposteValide.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNumeroItemTotali
        '
        Me.LabelNumeroItemTotali.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumeroItemTotali.Location = New System.Drawing.Point(14, 100)
        Me.LabelNumeroItemTotali.Name = "LabelNumeroItemTotali"
        Me.LabelNumeroItemTotali.Size = New System.Drawing.Size(448, 42)
        Me.LabelNumeroItemTotali.TabIndex = 2
        Me.LabelNumeroItemTotali.Text = "Label1"
        Me.LabelNumeroItemTotali.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTipologiaStrumento
        '
        Me.LabelTipologiaStrumento.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipologiaStrumento.Location = New System.Drawing.Point(14, 58)
        Me.LabelTipologiaStrumento.Name = "LabelTipologiaStrumento"
        Me.LabelTipologiaStrumento.Size = New System.Drawing.Size(448, 42)
        Me.LabelTipologiaStrumento.TabIndex = 1
        Me.LabelTipologiaStrumento.Text = "Label1"
        Me.LabelTipologiaStrumento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelScuola
        '
        Me.LabelScuola.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScuola.Location = New System.Drawing.Point(3, 0)
        Me.LabelScuola.Name = "LabelScuola"
        Me.LabelScuola.Size = New System.Drawing.Size(459, 58)
        Me.LabelScuola.TabIndex = 0
        Me.LabelScuola.Text = "Label1"
        Me.LabelScuola.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.FillWeight = 15.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LivelloScolastico"
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeScuole"
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ScuoleBindingSource
        '
        Me.ScuoleBindingSource.DataMember = "Scuole"
        Me.ScuoleBindingSource.DataSource = Me.ImportazioneDatiDataSet
        '
        'ImportazioneDatiDataSet
        '
        Me.ImportazioneDatiDataSet.DataSetName = "ImportazioneDatiDataSet"
        Me.ImportazioneDatiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Strumento"
        Me.DataGridViewTextBoxColumn4.FillWeight = 500.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Strumento"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Destinatari"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Destinatari"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Compilati"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Compilati"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "NonCompletati"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Non Completati"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DestinatariBindingSource
        '
        Me.DestinatariBindingSource.DataMember = "Destinatari"
        Me.DestinatariBindingSource.DataSource = Me.ImportazioneDatiDataSet
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompilazioniDatiTableAdapter = Nothing
        Me.TableAdapterManager.CompilazioniGeneraleTableAdapter = Nothing
        Me.TableAdapterManager.DatiElaboratiTableAdapter = Nothing
        Me.TableAdapterManager.DestinatariTableAdapter = Me.DestinatariTableAdapter
        Me.TableAdapterManager.ElencoCompletoItemTableAdapter = Nothing
        Me.TableAdapterManager.ScuoleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AlvoTra.ImportazioneDatiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ElencoCompletoItemBindingSource
        '
        Me.ElencoCompletoItemBindingSource.DataMember = "ElencoCompletoItem"
        Me.ElencoCompletoItemBindingSource.DataSource = Me.ImportazioneDatiDataSet
        '
        'ElencoCompletoItemTableAdapter
        '
        Me.ElencoCompletoItemTableAdapter.ClearBeforeFill = True
        '
        'CompilazioniGeneraleBindingSource
        '
        Me.CompilazioniGeneraleBindingSource.DataMember = "CompilazioniGenerale"
        Me.CompilazioniGeneraleBindingSource.DataSource = Me.ImportazioneDatiDataSet
        '
        'CompilazioniGeneraleTableAdapter
        '
        Me.CompilazioniGeneraleTableAdapter.ClearBeforeFill = True
        '
        'CompilazioniDatiBindingSource
        '
        Me.CompilazioniDatiBindingSource.DataMember = "CompilazioniDati"
        Me.CompilazioniDatiBindingSource.DataSource = Me.ImportazioneDatiDataSet
        '
        'CompilazioniDatiTableAdapter
        '
        Me.CompilazioniDatiTableAdapter.ClearBeforeFill = True
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
        '
        'DatiElaboratiBindingSource
        '
        Me.DatiElaboratiBindingSource.DataMember = "DatiElaborati"
        Me.DatiElaboratiBindingSource.DataSource = Me.ImportazioneDatiDataSet
        '
        'DatiElaboratiTableAdapter
        '
        Me.DatiElaboratiTableAdapter.ClearBeforeFill = True
        '
        'FormImportazioneFogliIndagine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.ScuoleDataGridView)
        Me.Controls.Add(Me.PanelFoglioImportato)
        Me.Controls.Add(Me.DestinatariDataGridView)
        Me.Controls.Add(Me.ButtonApriFoglio)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormImportazioneFogliIndagine"
        Me.Text = "VELROTIA - Strumenti Referente - Importazione Fogli strumenti d'indagine"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelFoglioImportato.ResumeLayout(False)
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportazioneDatiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniGeneraleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniDatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonApriFoglio As System.Windows.Forms.Button
    Friend WithEvents DestinatariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImportazioneDatiDataSet As AlvoTra.ImportazioneDatiDataSet
    Friend WithEvents DestinatariTableAdapter As AlvoTra.ImportazioneDatiDataSetTableAdapters.DestinatariTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.ImportazioneDatiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DestinatariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CodiceScuola As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelFoglioImportato As System.Windows.Forms.Panel
    Friend WithEvents LabelScuola As System.Windows.Forms.Label
    Friend WithEvents LabelTipologiaStrumento As System.Windows.Forms.Label
    Friend WithEvents LabelNumeroItemTotali As System.Windows.Forms.Label
    Friend WithEvents ElencoCompletoItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElencoCompletoItemTableAdapter As AlvoTra.ImportazioneDatiDataSetTableAdapters.ElencoCompletoItemTableAdapter
    Friend WithEvents LabelRisposteNonValide As System.Windows.Forms.Label
    Friend WithEvents LabelRisposteValide As System.Windows.Forms.Label
    Friend WithEvents LabelComunicazioni As System.Windows.Forms.Label
    Friend WithEvents ButtonConfermaImportazione As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnullaImportazione As System.Windows.Forms.Button
    Friend WithEvents CompilazioniGeneraleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniGeneraleTableAdapter As AlvoTra.ImportazioneDatiDataSetTableAdapters.CompilazioniGeneraleTableAdapter
    Friend WithEvents CompilazioniDatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniDatiTableAdapter As AlvoTra.ImportazioneDatiDataSetTableAdapters.CompilazioniDatiTableAdapter
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScuoleTableAdapter As AlvoTra.ImportazioneDatiDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatiElaboratiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatiElaboratiTableAdapter As AlvoTra.ImportazioneDatiDataSetTableAdapters.DatiElaboratiTableAdapter
End Class
