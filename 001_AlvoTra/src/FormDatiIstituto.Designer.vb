<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDatiIstituto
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
    'Può essere modificata nella finestra di progettazione.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NomeIstitutoLabel As System.Windows.Forms.Label
        Dim CodiceIstitutoLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim ComuneLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim ProvinciaLabel As System.Windows.Forms.Label
        Dim TelefonoLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim E_mailLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim NomeScuoleLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim IndirizzoLabel1 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim FaxLabel1 As System.Windows.Forms.Label
        Dim E_mailLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDatiIstituto))
        Dim ExtendedFontProperties2 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatiIStitutoScuoleDataSet = New AlvoTra.DatiIStitutoScuoleDataSet()
        Me.TipologiaScuolaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelEditIstituto = New System.Windows.Forms.Panel()
        Me.E_mailTextBox = New System.Windows.Forms.TextBox()
        Me.IstitutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoTextBox = New System.Windows.Forms.TextBox()
        Me.LabelCAPIstituto = New System.Windows.Forms.Label()
        Me.ComuniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProvinceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxComune = New System.Windows.Forms.ComboBox()
        Me.ComboBoxProvincia = New System.Windows.Forms.ComboBox()
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox()
        Me.CodiceIstitutoTextBox = New System.Windows.Forms.TextBox()
        Me.NomeIstitutoTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxTipologiaIstituto = New System.Windows.Forms.ComboBox()
        Me.TipologiaIstitutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TipologiaIstitutoTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.TipologiaIstitutoTableAdapter()
        Me.TableAdapterManager = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.TableAdapterManager()
        Me.IstitutoTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.IstitutoTableAdapter()
        Me.ProvinceTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.ProvinceTableAdapter()
        Me.ComuniTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.ComuniTableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageScuole = New System.Windows.Forms.TabPage()
        Me.ButtonModificaPlesso = New System.Windows.Forms.Button()
        Me.ButtonNuovaScuola = New System.Windows.Forms.Button()
        Me.TabPageReferenti = New System.Windows.Forms.TabPage()
        Me.ButtonAnnullaReferenti = New System.Windows.Forms.Button()
        Me.ButtonConfermaReferente = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonModificaReferenti = New System.Windows.Forms.Button()
        Me.ButtonNuovoReferente = New System.Windows.Forms.Button()
        Me.ReferentiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReferentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageNuovaScuola = New System.Windows.Forms.TabPage()
        Me.ButtonCopiaDati = New System.Windows.Forms.Button()
        Me.ButtonConfermaPlessi = New System.Windows.Forms.Button()
        Me.ButtonAnnullaScuola = New System.Windows.Forms.Button()
        Me.E_mailTextBox1 = New System.Windows.Forms.TextBox()
        Me.FaxTextBox1 = New System.Windows.Forms.TextBox()
        Me.TelefonoTextBox1 = New System.Windows.Forms.TextBox()
        Me.LabelCAPScuola = New System.Windows.Forms.Label()
        Me.ComuniPerScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProvincePerScuolaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxComuneScuola = New System.Windows.Forms.ComboBox()
        Me.ProvincePerScuolaComuniPerScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxProvinciaScuola = New System.Windows.Forms.ComboBox()
        Me.IndirizzoTextBox1 = New System.Windows.Forms.TextBox()
        Me.NomeScuoleTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxLivelloScolastico = New System.Windows.Forms.ComboBox()
        Me.TipologiaScuolaTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.TipologiaScuolaTableAdapter()
        Me.ScuoleTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.ScuoleTableAdapter()
        Me.ReferentiTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.ReferentiTableAdapter()
        Me.ProvincePerScuolaTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.ProvincePerScuolaTableAdapter()
        Me.ComuniPerScuoleTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.ComuniPerScuoleTableAdapter()
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DestinatariTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.DestinatariTableAdapter()
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StrumentiTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.StrumentiTableAdapter()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatiElaboratiTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.DatiElaboratiTableAdapter()
        Me.StrumentiPerDatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StrumentiPerDatiElaboratiTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.StrumentiPerDatiElaboratiTableAdapter()
        Me.ElencoCompletoItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ElencoCompletoItemTableAdapter = New AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.ElencoCompletoItemTableAdapter()
        NomeIstitutoLabel = New System.Windows.Forms.Label()
        CodiceIstitutoLabel = New System.Windows.Forms.Label()
        IndirizzoLabel = New System.Windows.Forms.Label()
        ComuneLabel = New System.Windows.Forms.Label()
        CAPLabel = New System.Windows.Forms.Label()
        ProvinciaLabel = New System.Windows.Forms.Label()
        TelefonoLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        E_mailLabel = New System.Windows.Forms.Label()
        NomeScuoleLabel = New System.Windows.Forms.Label()
        IndirizzoLabel1 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        FaxLabel1 = New System.Windows.Forms.Label()
        E_mailLabel1 = New System.Windows.Forms.Label()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatiIStitutoScuoleDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipologiaScuolaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.PanelEditIstituto.SuspendLayout()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProvinceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipologiaIstitutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageScuole.SuspendLayout()
        Me.TabPageReferenti.SuspendLayout()
        CType(Me.ReferentiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageNuovaScuola.SuspendLayout()
        CType(Me.ComuniPerScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProvincePerScuolaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProvincePerScuolaComuniPerScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrumentiPerDatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeIstitutoLabel
        '
        NomeIstitutoLabel.AutoSize = True
        NomeIstitutoLabel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomeIstitutoLabel.ForeColor = System.Drawing.Color.Navy
        NomeIstitutoLabel.Location = New System.Drawing.Point(12, 73)
        NomeIstitutoLabel.Name = "NomeIstitutoLabel"
        NomeIstitutoLabel.Size = New System.Drawing.Size(121, 17)
        NomeIstitutoLabel.TabIndex = 1
        NomeIstitutoLabel.Text = "Nome Istituto:"
        '
        'CodiceIstitutoLabel
        '
        CodiceIstitutoLabel.AutoSize = True
        CodiceIstitutoLabel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CodiceIstitutoLabel.ForeColor = System.Drawing.Color.Navy
        CodiceIstitutoLabel.Location = New System.Drawing.Point(520, 29)
        CodiceIstitutoLabel.Name = "CodiceIstitutoLabel"
        CodiceIstitutoLabel.Size = New System.Drawing.Size(129, 17)
        CodiceIstitutoLabel.TabIndex = 3
        CodiceIstitutoLabel.Text = "Codice Istituto:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IndirizzoLabel.ForeColor = System.Drawing.Color.Navy
        IndirizzoLabel.Location = New System.Drawing.Point(50, 111)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(83, 17)
        IndirizzoLabel.TabIndex = 5
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'ComuneLabel
        '
        ComuneLabel.AutoSize = True
        ComuneLabel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComuneLabel.ForeColor = System.Drawing.Color.Navy
        ComuneLabel.Location = New System.Drawing.Point(259, 160)
        ComuneLabel.Name = "ComuneLabel"
        ComuneLabel.Size = New System.Drawing.Size(78, 17)
        ComuneLabel.TabIndex = 7
        ComuneLabel.Text = "Comune:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CAPLabel.ForeColor = System.Drawing.Color.Navy
        CAPLabel.Location = New System.Drawing.Point(730, 160)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(46, 17)
        CAPLabel.TabIndex = 9
        CAPLabel.Text = "CAP:"
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AutoSize = True
        ProvinciaLabel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProvinciaLabel.ForeColor = System.Drawing.Color.Navy
        ProvinciaLabel.Location = New System.Drawing.Point(48, 160)
        ProvinciaLabel.Name = "ProvinciaLabel"
        ProvinciaLabel.Size = New System.Drawing.Size(85, 17)
        ProvinciaLabel.TabIndex = 10
        ProvinciaLabel.Text = "Provincia:"
        '
        'TelefonoLabel
        '
        TelefonoLabel.AutoSize = True
        TelefonoLabel.Location = New System.Drawing.Point(48, 200)
        TelefonoLabel.Name = "TelefonoLabel"
        TelefonoLabel.Size = New System.Drawing.Size(82, 17)
        TelefonoLabel.TabIndex = 13
        TelefonoLabel.Text = "Telefono:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(520, 206)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(41, 17)
        FaxLabel.TabIndex = 15
        FaxLabel.Text = "Fax:"
        '
        'E_mailLabel
        '
        E_mailLabel.AutoSize = True
        E_mailLabel.Location = New System.Drawing.Point(68, 241)
        E_mailLabel.Name = "E_mailLabel"
        E_mailLabel.Size = New System.Drawing.Size(61, 17)
        E_mailLabel.TabIndex = 17
        E_mailLabel.Text = "e-mail:"
        '
        'NomeScuoleLabel
        '
        NomeScuoleLabel.AutoSize = True
        NomeScuoleLabel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomeScuoleLabel.ForeColor = System.Drawing.Color.Navy
        NomeScuoleLabel.Location = New System.Drawing.Point(20, 68)
        NomeScuoleLabel.Name = "NomeScuoleLabel"
        NomeScuoleLabel.Size = New System.Drawing.Size(114, 17)
        NomeScuoleLabel.TabIndex = 1
        NomeScuoleLabel.Text = "Nome Scuola:"
        '
        'IndirizzoLabel1
        '
        IndirizzoLabel1.AutoSize = True
        IndirizzoLabel1.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IndirizzoLabel1.ForeColor = System.Drawing.Color.Navy
        IndirizzoLabel1.Location = New System.Drawing.Point(48, 110)
        IndirizzoLabel1.Name = "IndirizzoLabel1"
        IndirizzoLabel1.Size = New System.Drawing.Size(83, 17)
        IndirizzoLabel1.TabIndex = 3
        IndirizzoLabel1.Text = "Indirizzo:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Navy
        Label1.Location = New System.Drawing.Point(37, 149)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(85, 17)
        Label1.TabIndex = 21
        Label1.Text = "Provincia:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Navy
        Label2.Location = New System.Drawing.Point(726, 149)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(46, 17)
        Label2.TabIndex = 20
        Label2.Text = "CAP:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Navy
        Label3.Location = New System.Drawing.Point(255, 149)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(78, 17)
        Label3.TabIndex = 19
        Label3.Text = "Comune:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Navy
        Label4.Location = New System.Drawing.Point(52, 190)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(82, 17)
        Label4.TabIndex = 25
        Label4.Text = "Telefono:"
        '
        'FaxLabel1
        '
        FaxLabel1.AutoSize = True
        FaxLabel1.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaxLabel1.ForeColor = System.Drawing.Color.Navy
        FaxLabel1.Location = New System.Drawing.Point(531, 187)
        FaxLabel1.Name = "FaxLabel1"
        FaxLabel1.Size = New System.Drawing.Size(41, 17)
        FaxLabel1.TabIndex = 25
        FaxLabel1.Text = "Fax:"
        '
        'E_mailLabel1
        '
        E_mailLabel1.AutoSize = True
        E_mailLabel1.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E_mailLabel1.ForeColor = System.Drawing.Color.Navy
        E_mailLabel1.Location = New System.Drawing.Point(77, 228)
        E_mailLabel1.Name = "E_mailLabel1"
        E_mailLabel1.Size = New System.Drawing.Size(61, 17)
        E_mailLabel1.TabIndex = 26
        E_mailLabel1.Text = "e-mail:"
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
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Linen
        Me.ScuoleDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.ScuoleDataGridView.AutoGenerateColumns = False
        Me.ScuoleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        ExtendedFontProperties2.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties2)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(11, 13)
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ScuoleDataGridView.RowTemplate.Height = 35
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(887, 229)
        Me.ScuoleDataGridView.TabIndex = 20
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LivelloScolastico"
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeScuole"
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nome Scuola"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Indirizzo"
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn4.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Indirizzo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Comune"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Comune"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Provincia"
        Me.DataGridViewTextBoxColumn6.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Prov."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CAP"
        Me.DataGridViewTextBoxColumn7.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "CAP"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Telefono"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Tel."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "e-mail"
        Me.DataGridViewTextBoxColumn10.HeaderText = "e-mail"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'ScuoleBindingSource
        '
        Me.ScuoleBindingSource.DataMember = "Scuole"
        Me.ScuoleBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'DatiIStitutoScuoleDataSet
        '
        Me.DatiIStitutoScuoleDataSet.DataSetName = "DatiIStitutoScuoleDataSet"
        Me.DatiIStitutoScuoleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipologiaScuolaBindingSource
        '
        Me.TipologiaScuolaBindingSource.DataMember = "TipologiaScuola"
        Me.TipologiaScuolaBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'PanelEditIstituto
        '
        Me.PanelEditIstituto.Controls.Add(E_mailLabel)
        Me.PanelEditIstituto.Controls.Add(Me.E_mailTextBox)
        Me.PanelEditIstituto.Controls.Add(FaxLabel)
        Me.PanelEditIstituto.Controls.Add(Me.FaxTextBox)
        Me.PanelEditIstituto.Controls.Add(TelefonoLabel)
        Me.PanelEditIstituto.Controls.Add(Me.TelefonoTextBox)
        Me.PanelEditIstituto.Controls.Add(Me.LabelCAPIstituto)
        Me.PanelEditIstituto.Controls.Add(Me.ComboBoxComune)
        Me.PanelEditIstituto.Controls.Add(Me.ComboBoxProvincia)
        Me.PanelEditIstituto.Controls.Add(ProvinciaLabel)
        Me.PanelEditIstituto.Controls.Add(CAPLabel)
        Me.PanelEditIstituto.Controls.Add(ComuneLabel)
        Me.PanelEditIstituto.Controls.Add(IndirizzoLabel)
        Me.PanelEditIstituto.Controls.Add(Me.IndirizzoTextBox)
        Me.PanelEditIstituto.Controls.Add(CodiceIstitutoLabel)
        Me.PanelEditIstituto.Controls.Add(Me.CodiceIstitutoTextBox)
        Me.PanelEditIstituto.Controls.Add(NomeIstitutoLabel)
        Me.PanelEditIstituto.Controls.Add(Me.NomeIstitutoTextBox)
        Me.PanelEditIstituto.Controls.Add(Me.ComboBoxTipologiaIstituto)
        Me.PanelEditIstituto.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEditIstituto.ForeColor = System.Drawing.Color.Navy
        Me.PanelEditIstituto.Location = New System.Drawing.Point(0, 31)
        Me.PanelEditIstituto.Name = "PanelEditIstituto"
        Me.PanelEditIstituto.Size = New System.Drawing.Size(934, 281)
        Me.PanelEditIstituto.TabIndex = 1
        '
        'E_mailTextBox
        '
        Me.E_mailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "e-mail", True))
        Me.E_mailTextBox.Location = New System.Drawing.Point(143, 238)
        Me.E_mailTextBox.MaxLength = 30
        Me.E_mailTextBox.Name = "E_mailTextBox"
        Me.E_mailTextBox.Size = New System.Drawing.Size(745, 23)
        Me.E_mailTextBox.TabIndex = 18
        '
        'IstitutoBindingSource
        '
        Me.IstitutoBindingSource.DataMember = "Istituto"
        Me.IstitutoBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(580, 200)
        Me.FaxTextBox.MaxLength = 20
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(308, 23)
        Me.FaxTextBox.TabIndex = 16
        '
        'TelefonoTextBox
        '
        Me.TelefonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Telefono", True))
        Me.TelefonoTextBox.Location = New System.Drawing.Point(143, 197)
        Me.TelefonoTextBox.MaxLength = 20
        Me.TelefonoTextBox.Name = "TelefonoTextBox"
        Me.TelefonoTextBox.Size = New System.Drawing.Size(308, 23)
        Me.TelefonoTextBox.TabIndex = 14
        '
        'LabelCAPIstituto
        '
        Me.LabelCAPIstituto.BackColor = System.Drawing.Color.White
        Me.LabelCAPIstituto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPIstituto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComuniBindingSource, "CAP", True))
        Me.LabelCAPIstituto.Location = New System.Drawing.Point(782, 154)
        Me.LabelCAPIstituto.Name = "LabelCAPIstituto"
        Me.LabelCAPIstituto.Size = New System.Drawing.Size(106, 23)
        Me.LabelCAPIstituto.TabIndex = 13
        Me.LabelCAPIstituto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComuniBindingSource
        '
        Me.ComuniBindingSource.DataMember = "Province_Comuni"
        Me.ComuniBindingSource.DataSource = Me.ProvinceBindingSource
        '
        'ProvinceBindingSource
        '
        Me.ProvinceBindingSource.DataMember = "Province"
        Me.ProvinceBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'ComboBoxComune
        '
        Me.ComboBoxComune.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.IstitutoBindingSource, "Comune", True))
        Me.ComboBoxComune.DataSource = Me.ComuniBindingSource
        Me.ComboBoxComune.DisplayMember = "Comune"
        Me.ComboBoxComune.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxComune.FormattingEnabled = True
        Me.ComboBoxComune.Location = New System.Drawing.Point(337, 153)
        Me.ComboBoxComune.Name = "ComboBoxComune"
        Me.ComboBoxComune.Size = New System.Drawing.Size(387, 24)
        Me.ComboBoxComune.TabIndex = 12
        Me.ComboBoxComune.ValueMember = "Comune"
        '
        'ComboBoxProvincia
        '
        Me.ComboBoxProvincia.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.IstitutoBindingSource, "Provincia", True))
        Me.ComboBoxProvincia.DataSource = Me.ProvinceBindingSource
        Me.ComboBoxProvincia.DisplayMember = "Sigla"
        Me.ComboBoxProvincia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxProvincia.FormattingEnabled = True
        Me.ComboBoxProvincia.Location = New System.Drawing.Point(143, 153)
        Me.ComboBoxProvincia.Name = "ComboBoxProvincia"
        Me.ComboBoxProvincia.Size = New System.Drawing.Size(92, 24)
        Me.ComboBoxProvincia.TabIndex = 11
        Me.ComboBoxProvincia.ValueMember = "Sigla"
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(143, 108)
        Me.IndirizzoTextBox.MaxLength = 100
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(745, 23)
        Me.IndirizzoTextBox.TabIndex = 6
        '
        'CodiceIstitutoTextBox
        '
        Me.CodiceIstitutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "CodiceIstituto", True))
        Me.CodiceIstitutoTextBox.Location = New System.Drawing.Point(666, 22)
        Me.CodiceIstitutoTextBox.MaxLength = 10
        Me.CodiceIstitutoTextBox.Name = "CodiceIstitutoTextBox"
        Me.CodiceIstitutoTextBox.Size = New System.Drawing.Size(222, 23)
        Me.CodiceIstitutoTextBox.TabIndex = 4
        Me.CodiceIstitutoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NomeIstitutoTextBox
        '
        Me.NomeIstitutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "NomeIstituto", True))
        Me.NomeIstitutoTextBox.Location = New System.Drawing.Point(143, 67)
        Me.NomeIstitutoTextBox.MaxLength = 100
        Me.NomeIstitutoTextBox.Name = "NomeIstitutoTextBox"
        Me.NomeIstitutoTextBox.Size = New System.Drawing.Size(745, 23)
        Me.NomeIstitutoTextBox.TabIndex = 2
        '
        'ComboBoxTipologiaIstituto
        '
        Me.ComboBoxTipologiaIstituto.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.IstitutoBindingSource, "TipologiaIstituto", True))
        Me.ComboBoxTipologiaIstituto.DataSource = Me.TipologiaIstitutoBindingSource
        Me.ComboBoxTipologiaIstituto.DisplayMember = "TipologiaIstituto"
        Me.ComboBoxTipologiaIstituto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBoxTipologiaIstituto.FormattingEnabled = True
        Me.ComboBoxTipologiaIstituto.Location = New System.Drawing.Point(31, 22)
        Me.ComboBoxTipologiaIstituto.Name = "ComboBoxTipologiaIstituto"
        Me.ComboBoxTipologiaIstituto.Size = New System.Drawing.Size(447, 24)
        Me.ComboBoxTipologiaIstituto.TabIndex = 0
        Me.ComboBoxTipologiaIstituto.ValueMember = "TipologiaIstituto"
        '
        'TipologiaIstitutoBindingSource
        '
        Me.TipologiaIstitutoBindingSource.DataMember = "TipologiaIstituto"
        Me.TipologiaIstitutoBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'TipologiaIstitutoTableAdapter
        '
        Me.TipologiaIstitutoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ComuniPerScuoleTableAdapter = Nothing
        Me.TableAdapterManager.ComuniTableAdapter = Nothing
        Me.TableAdapterManager.DatiElaboratiTableAdapter = Nothing
        Me.TableAdapterManager.DestinatariTableAdapter = Nothing
        Me.TableAdapterManager.ElencoCompletoItemTableAdapter = Nothing
        Me.TableAdapterManager.IstitutoTableAdapter = Me.IstitutoTableAdapter
        Me.TableAdapterManager.ProvincePerScuolaTableAdapter = Nothing
        Me.TableAdapterManager.ProvinceTableAdapter = Nothing
        Me.TableAdapterManager.ReferentiTableAdapter = Nothing
        Me.TableAdapterManager.ScuoleTableAdapter = Nothing
        Me.TableAdapterManager.StrumentiPerDatiElaboratiTableAdapter = Nothing
        Me.TableAdapterManager.StrumentiTableAdapter = Nothing
        Me.TableAdapterManager.TipologiaIstitutoTableAdapter = Me.TipologiaIstitutoTableAdapter
        Me.TableAdapterManager.TipologiaScuolaTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AlvoTra.DatiIStitutoScuoleDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'IstitutoTableAdapter
        '
        Me.IstitutoTableAdapter.ClearBeforeFill = True
        '
        'ProvinceTableAdapter
        '
        Me.ProvinceTableAdapter.ClearBeforeFill = True
        '
        'ComuniTableAdapter
        '
        Me.ComuniTableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageScuole)
        Me.TabControl1.Controls.Add(Me.TabPageReferenti)
        Me.TabControl1.Controls.Add(Me.TabPageNuovaScuola)
        Me.TabControl1.Location = New System.Drawing.Point(12, 318)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(910, 345)
        Me.TabControl1.TabIndex = 2
        '
        'TabPageScuole
        '
        Me.TabPageScuole.AutoScroll = True
        Me.TabPageScuole.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageScuole.Controls.Add(Me.ScuoleDataGridView)
        Me.TabPageScuole.Controls.Add(Me.ButtonModificaPlesso)
        Me.TabPageScuole.Controls.Add(Me.ButtonNuovaScuola)
        Me.TabPageScuole.Location = New System.Drawing.Point(4, 25)
        Me.TabPageScuole.Name = "TabPageScuole"
        Me.TabPageScuole.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageScuole.Size = New System.Drawing.Size(902, 316)
        Me.TabPageScuole.TabIndex = 0
        Me.TabPageScuole.Text = "Scuole"
        '
        'ButtonModificaPlesso
        '
        Me.ButtonModificaPlesso.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModificaPlesso.Location = New System.Drawing.Point(796, 266)
        Me.ButtonModificaPlesso.Name = "ButtonModificaPlesso"
        Me.ButtonModificaPlesso.Size = New System.Drawing.Size(103, 42)
        Me.ButtonModificaPlesso.TabIndex = 20
        Me.ButtonModificaPlesso.Text = "Modifica"
        Me.ButtonModificaPlesso.UseVisualStyleBackColor = True
        '
        'ButtonNuovaScuola
        '
        Me.ButtonNuovaScuola.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNuovaScuola.Location = New System.Drawing.Point(687, 266)
        Me.ButtonNuovaScuola.Name = "ButtonNuovaScuola"
        Me.ButtonNuovaScuola.Size = New System.Drawing.Size(103, 42)
        Me.ButtonNuovaScuola.TabIndex = 19
        Me.ButtonNuovaScuola.Text = "Nuova Scuola"
        Me.ButtonNuovaScuola.UseVisualStyleBackColor = True
        '
        'TabPageReferenti
        '
        Me.TabPageReferenti.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageReferenti.Controls.Add(Me.ButtonAnnullaReferenti)
        Me.TabPageReferenti.Controls.Add(Me.ButtonConfermaReferente)
        Me.TabPageReferenti.Controls.Add(Me.Label5)
        Me.TabPageReferenti.Controls.Add(Me.ButtonModificaReferenti)
        Me.TabPageReferenti.Controls.Add(Me.ButtonNuovoReferente)
        Me.TabPageReferenti.Controls.Add(Me.ReferentiDataGridView)
        Me.TabPageReferenti.Location = New System.Drawing.Point(4, 25)
        Me.TabPageReferenti.Name = "TabPageReferenti"
        Me.TabPageReferenti.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReferenti.Size = New System.Drawing.Size(902, 316)
        Me.TabPageReferenti.TabIndex = 1
        Me.TabPageReferenti.Text = "Referenti"
        '
        'ButtonAnnullaReferenti
        '
        Me.ButtonAnnullaReferenti.Location = New System.Drawing.Point(770, 162)
        Me.ButtonAnnullaReferenti.Name = "ButtonAnnullaReferenti"
        Me.ButtonAnnullaReferenti.Size = New System.Drawing.Size(103, 44)
        Me.ButtonAnnullaReferenti.TabIndex = 19
        Me.ButtonAnnullaReferenti.Text = "Annulla"
        Me.ButtonAnnullaReferenti.UseVisualStyleBackColor = True
        Me.ButtonAnnullaReferenti.Visible = False
        '
        'ButtonConfermaReferente
        '
        Me.ButtonConfermaReferente.Location = New System.Drawing.Point(661, 162)
        Me.ButtonConfermaReferente.Name = "ButtonConfermaReferente"
        Me.ButtonConfermaReferente.Size = New System.Drawing.Size(103, 44)
        Me.ButtonConfermaReferente.TabIndex = 18
        Me.ButtonConfermaReferente.Text = "Conferma"
        Me.ButtonConfermaReferente.UseVisualStyleBackColor = True
        Me.ButtonConfermaReferente.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(627, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(287, 55)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Per eliminare un referente premere il pulsante ""modifica"" ed eliminare il record c" &
    "on il pulsante ""canc"""
        '
        'ButtonModificaReferenti
        '
        Me.ButtonModificaReferenti.Location = New System.Drawing.Point(770, 162)
        Me.ButtonModificaReferenti.Name = "ButtonModificaReferenti"
        Me.ButtonModificaReferenti.Size = New System.Drawing.Size(103, 44)
        Me.ButtonModificaReferenti.TabIndex = 16
        Me.ButtonModificaReferenti.Text = "Modifica"
        Me.ButtonModificaReferenti.UseVisualStyleBackColor = True
        '
        'ButtonNuovoReferente
        '
        Me.ButtonNuovoReferente.Location = New System.Drawing.Point(661, 162)
        Me.ButtonNuovoReferente.Name = "ButtonNuovoReferente"
        Me.ButtonNuovoReferente.Size = New System.Drawing.Size(103, 44)
        Me.ButtonNuovoReferente.TabIndex = 15
        Me.ButtonNuovoReferente.Text = "Nuovo Referente"
        Me.ButtonNuovoReferente.UseVisualStyleBackColor = True
        '
        'ReferentiDataGridView
        '
        Me.ReferentiDataGridView.AllowUserToAddRows = False
        Me.ReferentiDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Linen
        Me.ReferentiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.ReferentiDataGridView.AutoGenerateColumns = False
        Me.ReferentiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReferentiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.ReferentiDataGridView.DataSource = Me.ReferentiBindingSource
        Me.ReferentiDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.ReferentiDataGridView.Name = "ReferentiDataGridView"
        Me.ReferentiDataGridView.ReadOnly = True
        Me.ReferentiDataGridView.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ReferentiDataGridView.RowTemplate.Height = 35
        Me.ReferentiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReferentiDataGridView.Size = New System.Drawing.Size(603, 304)
        Me.ReferentiDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Nome"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "e-mail"
        Me.DataGridViewTextBoxColumn12.HeaderText = "e-mail"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'ReferentiBindingSource
        '
        Me.ReferentiBindingSource.DataMember = "Referenti"
        Me.ReferentiBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'TabPageNuovaScuola
        '
        Me.TabPageNuovaScuola.AutoScroll = True
        Me.TabPageNuovaScuola.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPageNuovaScuola.Controls.Add(Me.ButtonCopiaDati)
        Me.TabPageNuovaScuola.Controls.Add(Me.ButtonConfermaPlessi)
        Me.TabPageNuovaScuola.Controls.Add(Me.ButtonAnnullaScuola)
        Me.TabPageNuovaScuola.Controls.Add(E_mailLabel1)
        Me.TabPageNuovaScuola.Controls.Add(Me.E_mailTextBox1)
        Me.TabPageNuovaScuola.Controls.Add(FaxLabel1)
        Me.TabPageNuovaScuola.Controls.Add(Me.FaxTextBox1)
        Me.TabPageNuovaScuola.Controls.Add(Label4)
        Me.TabPageNuovaScuola.Controls.Add(Me.TelefonoTextBox1)
        Me.TabPageNuovaScuola.Controls.Add(Me.LabelCAPScuola)
        Me.TabPageNuovaScuola.Controls.Add(Me.ComboBoxComuneScuola)
        Me.TabPageNuovaScuola.Controls.Add(Label1)
        Me.TabPageNuovaScuola.Controls.Add(Label2)
        Me.TabPageNuovaScuola.Controls.Add(Me.ComboBoxProvinciaScuola)
        Me.TabPageNuovaScuola.Controls.Add(Label3)
        Me.TabPageNuovaScuola.Controls.Add(IndirizzoLabel1)
        Me.TabPageNuovaScuola.Controls.Add(Me.IndirizzoTextBox1)
        Me.TabPageNuovaScuola.Controls.Add(NomeScuoleLabel)
        Me.TabPageNuovaScuola.Controls.Add(Me.NomeScuoleTextBox)
        Me.TabPageNuovaScuola.Controls.Add(Me.ComboBoxLivelloScolastico)
        Me.TabPageNuovaScuola.Location = New System.Drawing.Point(4, 25)
        Me.TabPageNuovaScuola.Name = "TabPageNuovaScuola"
        Me.TabPageNuovaScuola.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageNuovaScuola.Size = New System.Drawing.Size(902, 316)
        Me.TabPageNuovaScuola.TabIndex = 2
        Me.TabPageNuovaScuola.Text = "Nuova Scuola"
        '
        'ButtonCopiaDati
        '
        Me.ButtonCopiaDati.Location = New System.Drawing.Point(691, 15)
        Me.ButtonCopiaDati.Name = "ButtonCopiaDati"
        Me.ButtonCopiaDati.Size = New System.Drawing.Size(193, 32)
        Me.ButtonCopiaDati.TabIndex = 30
        Me.ButtonCopiaDati.Text = "Copia dati dell'Istituto"
        Me.ButtonCopiaDati.UseVisualStyleBackColor = True
        '
        'ButtonConfermaPlessi
        '
        Me.ButtonConfermaPlessi.Location = New System.Drawing.Point(771, 266)
        Me.ButtonConfermaPlessi.Name = "ButtonConfermaPlessi"
        Me.ButtonConfermaPlessi.Size = New System.Drawing.Size(103, 33)
        Me.ButtonConfermaPlessi.TabIndex = 28
        Me.ButtonConfermaPlessi.Text = "Conferma"
        Me.ButtonConfermaPlessi.UseVisualStyleBackColor = True
        '
        'ButtonAnnullaScuola
        '
        Me.ButtonAnnullaScuola.Location = New System.Drawing.Point(662, 266)
        Me.ButtonAnnullaScuola.Name = "ButtonAnnullaScuola"
        Me.ButtonAnnullaScuola.Size = New System.Drawing.Size(103, 33)
        Me.ButtonAnnullaScuola.TabIndex = 29
        Me.ButtonAnnullaScuola.Text = "Annulla"
        Me.ButtonAnnullaScuola.UseVisualStyleBackColor = True
        '
        'E_mailTextBox1
        '
        Me.E_mailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScuoleBindingSource, "e-mail", True))
        Me.E_mailTextBox1.Location = New System.Drawing.Point(139, 225)
        Me.E_mailTextBox1.Name = "E_mailTextBox1"
        Me.E_mailTextBox1.Size = New System.Drawing.Size(745, 23)
        Me.E_mailTextBox1.TabIndex = 27
        '
        'FaxTextBox1
        '
        Me.FaxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScuoleBindingSource, "Fax", True))
        Me.FaxTextBox1.Location = New System.Drawing.Point(576, 184)
        Me.FaxTextBox1.Name = "FaxTextBox1"
        Me.FaxTextBox1.Size = New System.Drawing.Size(308, 23)
        Me.FaxTextBox1.TabIndex = 26
        '
        'TelefonoTextBox1
        '
        Me.TelefonoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScuoleBindingSource, "Telefono", True))
        Me.TelefonoTextBox1.Location = New System.Drawing.Point(139, 184)
        Me.TelefonoTextBox1.Name = "TelefonoTextBox1"
        Me.TelefonoTextBox1.Size = New System.Drawing.Size(308, 23)
        Me.TelefonoTextBox1.TabIndex = 24
        '
        'LabelCAPScuola
        '
        Me.LabelCAPScuola.BackColor = System.Drawing.Color.White
        Me.LabelCAPScuola.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCAPScuola.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProvincePerScuolaComuniPerScuoleBindingSource, "CAP", True))
        Me.LabelCAPScuola.Location = New System.Drawing.Point(777, 142)
        Me.LabelCAPScuola.Name = "LabelCAPScuola"
        Me.LabelCAPScuola.Size = New System.Drawing.Size(107, 23)
        Me.LabelCAPScuola.TabIndex = 23
        Me.LabelCAPScuola.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComuniPerScuoleBindingSource
        '
        Me.ComuniPerScuoleBindingSource.DataMember = "ProvincePerScuola_ComuniPerScuole"
        Me.ComuniPerScuoleBindingSource.DataSource = Me.ProvincePerScuolaBindingSource
        '
        'ProvincePerScuolaBindingSource
        '
        Me.ProvincePerScuolaBindingSource.DataMember = "ProvincePerScuola"
        Me.ProvincePerScuolaBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'ComboBoxComuneScuola
        '
        Me.ComboBoxComuneScuola.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ScuoleBindingSource, "Comune", True))
        Me.ComboBoxComuneScuola.DataSource = Me.ProvincePerScuolaComuniPerScuoleBindingSource
        Me.ComboBoxComuneScuola.DisplayMember = "Comune"
        Me.ComboBoxComuneScuola.FormattingEnabled = True
        Me.ComboBoxComuneScuola.Location = New System.Drawing.Point(333, 142)
        Me.ComboBoxComuneScuola.Name = "ComboBoxComuneScuola"
        Me.ComboBoxComuneScuola.Size = New System.Drawing.Size(387, 24)
        Me.ComboBoxComuneScuola.TabIndex = 22
        Me.ComboBoxComuneScuola.ValueMember = "Comune"
        '
        'ProvincePerScuolaComuniPerScuoleBindingSource
        '
        Me.ProvincePerScuolaComuniPerScuoleBindingSource.DataMember = "ProvincePerScuola_ComuniPerScuole"
        Me.ProvincePerScuolaComuniPerScuoleBindingSource.DataSource = Me.ProvincePerScuolaBindingSource
        '
        'ComboBoxProvinciaScuola
        '
        Me.ComboBoxProvinciaScuola.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ScuoleBindingSource, "Provincia", True))
        Me.ComboBoxProvinciaScuola.DataSource = Me.ProvincePerScuolaBindingSource
        Me.ComboBoxProvinciaScuola.DisplayMember = "Sigla"
        Me.ComboBoxProvinciaScuola.FormattingEnabled = True
        Me.ComboBoxProvinciaScuola.Location = New System.Drawing.Point(139, 142)
        Me.ComboBoxProvinciaScuola.Name = "ComboBoxProvinciaScuola"
        Me.ComboBoxProvinciaScuola.Size = New System.Drawing.Size(92, 24)
        Me.ComboBoxProvinciaScuola.TabIndex = 5
        Me.ComboBoxProvinciaScuola.ValueMember = "Sigla"
        '
        'IndirizzoTextBox1
        '
        Me.IndirizzoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScuoleBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox1.Location = New System.Drawing.Point(139, 104)
        Me.IndirizzoTextBox1.MaxLength = 100
        Me.IndirizzoTextBox1.Name = "IndirizzoTextBox1"
        Me.IndirizzoTextBox1.Size = New System.Drawing.Size(745, 23)
        Me.IndirizzoTextBox1.TabIndex = 4
        '
        'NomeScuoleTextBox
        '
        Me.NomeScuoleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScuoleBindingSource, "NomeScuole", True))
        Me.NomeScuoleTextBox.Location = New System.Drawing.Point(141, 65)
        Me.NomeScuoleTextBox.MaxLength = 100
        Me.NomeScuoleTextBox.Name = "NomeScuoleTextBox"
        Me.NomeScuoleTextBox.Size = New System.Drawing.Size(743, 23)
        Me.NomeScuoleTextBox.TabIndex = 2
        '
        'ComboBoxLivelloScolastico
        '
        Me.ComboBoxLivelloScolastico.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ScuoleBindingSource, "LivelloScolastico", True))
        Me.ComboBoxLivelloScolastico.DataSource = Me.TipologiaScuolaBindingSource
        Me.ComboBoxLivelloScolastico.DisplayMember = "LivelloScolastico"
        Me.ComboBoxLivelloScolastico.FormattingEnabled = True
        Me.ComboBoxLivelloScolastico.Location = New System.Drawing.Point(27, 24)
        Me.ComboBoxLivelloScolastico.Name = "ComboBoxLivelloScolastico"
        Me.ComboBoxLivelloScolastico.Size = New System.Drawing.Size(447, 24)
        Me.ComboBoxLivelloScolastico.TabIndex = 0
        Me.ComboBoxLivelloScolastico.ValueMember = "LivelloScolastico"
        '
        'TipologiaScuolaTableAdapter
        '
        Me.TipologiaScuolaTableAdapter.ClearBeforeFill = True
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
        '
        'ReferentiTableAdapter
        '
        Me.ReferentiTableAdapter.ClearBeforeFill = True
        '
        'ProvincePerScuolaTableAdapter
        '
        Me.ProvincePerScuolaTableAdapter.ClearBeforeFill = True
        '
        'ComuniPerScuoleTableAdapter
        '
        Me.ComuniPerScuoleTableAdapter.ClearBeforeFill = True
        '
        'DestinatariBindingSource
        '
        Me.DestinatariBindingSource.DataMember = "Destinatari"
        Me.DestinatariBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'StrumentiBindingSource
        '
        Me.StrumentiBindingSource.DataMember = "Strumenti"
        Me.StrumentiBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'StrumentiTableAdapter
        '
        Me.StrumentiTableAdapter.ClearBeforeFill = True
        '
        'DatiElaboratiBindingSource
        '
        Me.DatiElaboratiBindingSource.DataMember = "DatiElaborati"
        Me.DatiElaboratiBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'DatiElaboratiTableAdapter
        '
        Me.DatiElaboratiTableAdapter.ClearBeforeFill = True
        '
        'StrumentiPerDatiElaboratiBindingSource
        '
        Me.StrumentiPerDatiElaboratiBindingSource.DataMember = "StrumentiPerDatiElaborati"
        Me.StrumentiPerDatiElaboratiBindingSource.DataSource = Me.DatiIStitutoScuoleDataSet
        '
        'StrumentiPerDatiElaboratiTableAdapter
        '
        Me.StrumentiPerDatiElaboratiTableAdapter.ClearBeforeFill = True
        '
        'ElencoCompletoItemBindingSource
        '
        Me.ElencoCompletoItemBindingSource.DataMember = "StrumentiPerDatiElaborati_ElencoCompletoItem"
        Me.ElencoCompletoItemBindingSource.DataSource = Me.StrumentiPerDatiElaboratiBindingSource
        '
        'ElencoCompletoItemTableAdapter
        '
        Me.ElencoCompletoItemTableAdapter.ClearBeforeFill = True
        '
        'FormDatiIstituto
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelEditIstituto)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormDatiIstituto"
        Me.Text = "VELROTIA - Strumenti Referente - Dati Istituto e Scuole"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatiIStitutoScuoleDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipologiaScuolaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelEditIstituto.ResumeLayout(False)
        Me.PanelEditIstituto.PerformLayout()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProvinceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipologiaIstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageScuole.ResumeLayout(False)
        Me.TabPageReferenti.ResumeLayout(False)
        CType(Me.ReferentiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageNuovaScuola.ResumeLayout(False)
        Me.TabPageNuovaScuola.PerformLayout()
        CType(Me.ComuniPerScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProvincePerScuolaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProvincePerScuolaComuniPerScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiPerDatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PanelEditIstituto As Panel
    Friend WithEvents TipologiaIstitutoBindingSource As BindingSource
    Friend WithEvents DatiIStitutoScuoleDataSet As DatiIStitutoScuoleDataSet
    Friend WithEvents ComboBoxTipologiaIstituto As ComboBox
    Friend WithEvents TipologiaIstitutoTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.TipologiaIstitutoTableAdapter
    Friend WithEvents TableAdapterManager As DatiIStitutoScuoleDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IstitutoTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.IstitutoTableAdapter
    Friend WithEvents IstitutoBindingSource As BindingSource
    Friend WithEvents IndirizzoTextBox As TextBox
    Friend WithEvents CodiceIstitutoTextBox As TextBox
    Friend WithEvents NomeIstitutoTextBox As TextBox
    Friend WithEvents ProvinceBindingSource As BindingSource
    Friend WithEvents ProvinceTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.ProvinceTableAdapter
    Friend WithEvents ComuniBindingSource As BindingSource
    Friend WithEvents ComuniTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.ComuniTableAdapter
    Friend WithEvents ComboBoxProvincia As ComboBox
    Friend WithEvents ComboBoxComune As ComboBox
    Friend WithEvents LabelCAPIstituto As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPageReferenti As TabPage
    Friend WithEvents E_mailTextBox As TextBox
    Friend WithEvents FaxTextBox As TextBox
    Friend WithEvents TelefonoTextBox As TextBox
    Friend WithEvents TipologiaScuolaBindingSource As BindingSource
    Friend WithEvents TipologiaScuolaTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.TipologiaScuolaTableAdapter
    Friend WithEvents TabPageNuovaScuola As TabPage
    Friend WithEvents ComboBoxLivelloScolastico As ComboBox
    Friend WithEvents ScuoleBindingSource As BindingSource
    Friend WithEvents ScuoleTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents ReferentiBindingSource As BindingSource
    Friend WithEvents ReferentiTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.ReferentiTableAdapter
    Friend WithEvents ReferentiDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents IndirizzoTextBox1 As TextBox
    Friend WithEvents NomeScuoleTextBox As TextBox
    Friend WithEvents ComboBoxProvinciaScuola As ComboBox
    Friend WithEvents ProvincePerScuolaBindingSource As BindingSource
    Friend WithEvents ProvincePerScuolaTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.ProvincePerScuolaTableAdapter
    Friend WithEvents ComboBoxComuneScuola As ComboBox
    Friend WithEvents ComuniPerScuoleBindingSource As BindingSource
    Friend WithEvents ComuniPerScuoleTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.ComuniPerScuoleTableAdapter
    Friend WithEvents LabelCAPScuola As Label
    Friend WithEvents E_mailTextBox1 As TextBox
    Friend WithEvents FaxTextBox1 As TextBox
    Friend WithEvents TelefonoTextBox1 As TextBox
    Friend WithEvents ButtonCopiaDati As Button
    Friend WithEvents ButtonConfermaPlessi As Button
    Friend WithEvents ButtonAnnullaScuola As Button
    Friend WithEvents ProvincePerScuolaComuniPerScuoleBindingSource As BindingSource
    Friend WithEvents Label5 As Label
    Friend WithEvents ButtonModificaReferenti As Button
    Friend WithEvents ButtonNuovoReferente As Button
    Friend WithEvents ButtonAnnullaReferenti As Button
    Friend WithEvents ButtonConfermaReferente As Button
    Friend WithEvents DestinatariBindingSource As BindingSource
    Friend WithEvents DestinatariTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.DestinatariTableAdapter
    Friend WithEvents TabPageScuole As TabPage
    Friend WithEvents ScuoleDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents ButtonModificaPlesso As Button
    Friend WithEvents ButtonNuovaScuola As Button
    Friend WithEvents StrumentiBindingSource As BindingSource
    Friend WithEvents StrumentiTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.StrumentiTableAdapter
    Friend WithEvents DatiElaboratiBindingSource As BindingSource
    Friend WithEvents DatiElaboratiTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.DatiElaboratiTableAdapter
    Friend WithEvents StrumentiPerDatiElaboratiBindingSource As BindingSource
    Friend WithEvents StrumentiPerDatiElaboratiTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.StrumentiPerDatiElaboratiTableAdapter
    Friend WithEvents ElencoCompletoItemBindingSource As BindingSource
    Friend WithEvents ElencoCompletoItemTableAdapter As DatiIStitutoScuoleDataSetTableAdapters.ElencoCompletoItemTableAdapter
End Class
