<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim ExtendedFontProperties1 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VelrotiaDataSet = New Velrotia_UnioneDB.velrotiaDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ButtonDatabaseSuccessivi = New System.Windows.Forms.Button()
        Me.ButtonPrimoDatabase = New System.Windows.Forms.Button()
        Me.E_mailLabel1 = New System.Windows.Forms.Label()
        Me.IstitutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FaxLabel1 = New System.Windows.Forms.Label()
        Me.TelefonoLabel1 = New System.Windows.Forms.Label()
        Me.ProvinciaLabel1 = New System.Windows.Forms.Label()
        Me.CAPLabel1 = New System.Windows.Forms.Label()
        Me.ComuneLabel1 = New System.Windows.Forms.Label()
        Me.IndirizzoLabel1 = New System.Windows.Forms.Label()
        Me.CodiceIstitutoLabel1 = New System.Windows.Forms.Label()
        Me.NomeIstitutoLabel1 = New System.Windows.Forms.Label()
        Me.TipologiaIstitutoLabel1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DestinatariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CompilazioniDatiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompilazioniDatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompilazioniGeneraleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompilazioniGeneraleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DatiElaboratiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IstitutoTableAdapter = New Velrotia_UnioneDB.velrotiaDataSetTableAdapters.IstitutoTableAdapter()
        Me.TableAdapterManager = New Velrotia_UnioneDB.velrotiaDataSetTableAdapters.TableAdapterManager()
        Me.CompilazioniDatiTableAdapter = New Velrotia_UnioneDB.velrotiaDataSetTableAdapters.CompilazioniDatiTableAdapter()
        Me.CompilazioniGeneraleTableAdapter = New Velrotia_UnioneDB.velrotiaDataSetTableAdapters.CompilazioniGeneraleTableAdapter()
        Me.DatiElaboratiTableAdapter = New Velrotia_UnioneDB.velrotiaDataSetTableAdapters.DatiElaboratiTableAdapter()
        Me.DestinatariTableAdapter = New Velrotia_UnioneDB.velrotiaDataSetTableAdapters.DestinatariTableAdapter()
        Me.ScuoleTableAdapter = New Velrotia_UnioneDB.velrotiaDataSetTableAdapters.ScuoleTableAdapter()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelrotiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DestinatariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.CompilazioniDatiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompilazioniDatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompilazioniGeneraleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompilazioniGeneraleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DatiElaboratiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ScuoleDataGridView
        '
        Me.ScuoleDataGridView.AllowUserToAddRows = False
        Me.ScuoleDataGridView.AllowUserToDeleteRows = False
        Me.ScuoleDataGridView.AutoGenerateColumns = False
        Me.ScuoleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        ExtendedFontProperties1.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties1)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(9, 428)
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 24
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(887, 144)
        Me.ScuoleDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn12.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LivelloScolastico"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LivelloScolastico"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "NomeScuole"
        Me.DataGridViewTextBoxColumn14.HeaderText = "NomeScuole"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Indirizzo"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Indirizzo"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Comune"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Comune"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Provincia"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Provincia"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CAP"
        Me.DataGridViewTextBoxColumn18.HeaderText = "CAP"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Telefono"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Telefono"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "e-mail"
        Me.DataGridViewTextBoxColumn21.HeaderText = "e-mail"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'ScuoleBindingSource
        '
        Me.ScuoleBindingSource.DataMember = "Scuole"
        Me.ScuoleBindingSource.DataSource = Me.VelrotiaDataSet
        '
        'VelrotiaDataSet
        '
        Me.VelrotiaDataSet.DataSetName = "velrotiaDataSet"
        Me.VelrotiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(910, 227)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(942, 675)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.ButtonDatabaseSuccessivi)
        Me.TabPage1.Controls.Add(Me.ButtonPrimoDatabase)
        Me.TabPage1.Controls.Add(Me.E_mailLabel1)
        Me.TabPage1.Controls.Add(Me.FaxLabel1)
        Me.TabPage1.Controls.Add(Me.TelefonoLabel1)
        Me.TabPage1.Controls.Add(Me.ProvinciaLabel1)
        Me.TabPage1.Controls.Add(Me.CAPLabel1)
        Me.TabPage1.Controls.Add(Me.ComuneLabel1)
        Me.TabPage1.Controls.Add(Me.IndirizzoLabel1)
        Me.TabPage1.Controls.Add(Me.CodiceIstitutoLabel1)
        Me.TabPage1.Controls.Add(Me.NomeIstitutoLabel1)
        Me.TabPage1.Controls.Add(Me.TipologiaIstitutoLabel1)
        Me.TabPage1.Controls.Add(Me.ScuoleDataGridView)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(934, 650)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dati Istituto"
        '
        'ButtonDatabaseSuccessivi
        '
        Me.ButtonDatabaseSuccessivi.Location = New System.Drawing.Point(193, 580)
        Me.ButtonDatabaseSuccessivi.Name = "ButtonDatabaseSuccessivi"
        Me.ButtonDatabaseSuccessivi.Size = New System.Drawing.Size(178, 60)
        Me.ButtonDatabaseSuccessivi.TabIndex = 15
        Me.ButtonDatabaseSuccessivi.Text = "Importa database successivi"
        Me.ButtonDatabaseSuccessivi.UseVisualStyleBackColor = True
        '
        'ButtonPrimoDatabase
        '
        Me.ButtonPrimoDatabase.Location = New System.Drawing.Point(9, 580)
        Me.ButtonPrimoDatabase.Name = "ButtonPrimoDatabase"
        Me.ButtonPrimoDatabase.Size = New System.Drawing.Size(178, 60)
        Me.ButtonPrimoDatabase.TabIndex = 14
        Me.ButtonPrimoDatabase.Text = "Importa primo database"
        Me.ButtonPrimoDatabase.UseVisualStyleBackColor = True
        '
        'E_mailLabel1
        '
        Me.E_mailLabel1.BackColor = System.Drawing.Color.White
        Me.E_mailLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_mailLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "e-mail", True))
        Me.E_mailLabel1.Location = New System.Drawing.Point(637, 364)
        Me.E_mailLabel1.Name = "E_mailLabel1"
        Me.E_mailLabel1.Size = New System.Drawing.Size(259, 23)
        Me.E_mailLabel1.TabIndex = 13
        Me.E_mailLabel1.Text = "Label2"
        '
        'IstitutoBindingSource
        '
        Me.IstitutoBindingSource.DataMember = "Istituto"
        Me.IstitutoBindingSource.DataSource = Me.VelrotiaDataSet
        '
        'FaxLabel1
        '
        Me.FaxLabel1.BackColor = System.Drawing.Color.White
        Me.FaxLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FaxLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Fax", True))
        Me.FaxLabel1.Location = New System.Drawing.Point(377, 364)
        Me.FaxLabel1.Name = "FaxLabel1"
        Me.FaxLabel1.Size = New System.Drawing.Size(211, 23)
        Me.FaxLabel1.TabIndex = 12
        Me.FaxLabel1.Text = "Label2"
        '
        'TelefonoLabel1
        '
        Me.TelefonoLabel1.BackColor = System.Drawing.Color.White
        Me.TelefonoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TelefonoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Telefono", True))
        Me.TelefonoLabel1.Location = New System.Drawing.Point(50, 364)
        Me.TelefonoLabel1.Name = "TelefonoLabel1"
        Me.TelefonoLabel1.Size = New System.Drawing.Size(249, 23)
        Me.TelefonoLabel1.TabIndex = 11
        Me.TelefonoLabel1.Text = "Label2"
        '
        'ProvinciaLabel1
        '
        Me.ProvinciaLabel1.BackColor = System.Drawing.Color.White
        Me.ProvinciaLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProvinciaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Provincia", True))
        Me.ProvinciaLabel1.Location = New System.Drawing.Point(727, 321)
        Me.ProvinciaLabel1.Name = "ProvinciaLabel1"
        Me.ProvinciaLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ProvinciaLabel1.TabIndex = 10
        Me.ProvinciaLabel1.Text = "Label2"
        '
        'CAPLabel1
        '
        Me.CAPLabel1.BackColor = System.Drawing.Color.White
        Me.CAPLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CAPLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "CAP", True))
        Me.CAPLabel1.Location = New System.Drawing.Point(592, 321)
        Me.CAPLabel1.Name = "CAPLabel1"
        Me.CAPLabel1.Size = New System.Drawing.Size(100, 23)
        Me.CAPLabel1.TabIndex = 9
        Me.CAPLabel1.Text = "Label2"
        '
        'ComuneLabel1
        '
        Me.ComuneLabel1.BackColor = System.Drawing.Color.White
        Me.ComuneLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ComuneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Comune", True))
        Me.ComuneLabel1.Location = New System.Drawing.Point(377, 321)
        Me.ComuneLabel1.Name = "ComuneLabel1"
        Me.ComuneLabel1.Size = New System.Drawing.Size(177, 23)
        Me.ComuneLabel1.TabIndex = 8
        Me.ComuneLabel1.Text = "Label2"
        '
        'IndirizzoLabel1
        '
        Me.IndirizzoLabel1.BackColor = System.Drawing.Color.White
        Me.IndirizzoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IndirizzoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Indirizzo", True))
        Me.IndirizzoLabel1.Location = New System.Drawing.Point(50, 321)
        Me.IndirizzoLabel1.Name = "IndirizzoLabel1"
        Me.IndirizzoLabel1.Size = New System.Drawing.Size(249, 23)
        Me.IndirizzoLabel1.TabIndex = 7
        Me.IndirizzoLabel1.Text = "Label2"
        '
        'CodiceIstitutoLabel1
        '
        Me.CodiceIstitutoLabel1.BackColor = System.Drawing.Color.White
        Me.CodiceIstitutoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CodiceIstitutoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "CodiceIstituto", True))
        Me.CodiceIstitutoLabel1.Location = New System.Drawing.Point(727, 276)
        Me.CodiceIstitutoLabel1.Name = "CodiceIstitutoLabel1"
        Me.CodiceIstitutoLabel1.Size = New System.Drawing.Size(180, 23)
        Me.CodiceIstitutoLabel1.TabIndex = 6
        Me.CodiceIstitutoLabel1.Text = "Label2"
        '
        'NomeIstitutoLabel1
        '
        Me.NomeIstitutoLabel1.BackColor = System.Drawing.Color.White
        Me.NomeIstitutoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NomeIstitutoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "NomeIstituto", True))
        Me.NomeIstitutoLabel1.Location = New System.Drawing.Point(377, 276)
        Me.NomeIstitutoLabel1.Name = "NomeIstitutoLabel1"
        Me.NomeIstitutoLabel1.Size = New System.Drawing.Size(315, 23)
        Me.NomeIstitutoLabel1.TabIndex = 5
        Me.NomeIstitutoLabel1.Text = "Label2"
        '
        'TipologiaIstitutoLabel1
        '
        Me.TipologiaIstitutoLabel1.BackColor = System.Drawing.Color.White
        Me.TipologiaIstitutoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TipologiaIstitutoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "TipologiaIstituto", True))
        Me.TipologiaIstitutoLabel1.Location = New System.Drawing.Point(50, 276)
        Me.TipologiaIstitutoLabel1.Name = "TipologiaIstitutoLabel1"
        Me.TipologiaIstitutoLabel1.Size = New System.Drawing.Size(249, 23)
        Me.TipologiaIstitutoLabel1.TabIndex = 3
        Me.TipologiaIstitutoLabel1.Text = "Label2"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DestinatariDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(934, 650)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Destinatari"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DestinatariDataGridView
        '
        Me.DestinatariDataGridView.AllowUserToAddRows = False
        Me.DestinatariDataGridView.AllowUserToDeleteRows = False
        Me.DestinatariDataGridView.AutoGenerateColumns = False
        Me.DestinatariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DestinatariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DestinatariDataGridView.DataSource = Me.DestinatariBindingSource
        Me.DestinatariDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DestinatariDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.DestinatariDataGridView.Name = "DestinatariDataGridView"
        Me.DestinatariDataGridView.ReadOnly = True
        Me.DestinatariDataGridView.RowTemplate.Height = 24
        Me.DestinatariDataGridView.Size = New System.Drawing.Size(928, 644)
        Me.DestinatariDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CodiceScuola"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Codice Scuola"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CodiceStrumento"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Codice Strumento"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Strumento"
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
        Me.DestinatariBindingSource.DataSource = Me.VelrotiaDataSet
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.CompilazioniDatiDataGridView)
        Me.TabPage3.Controls.Add(Me.CompilazioniGeneraleDataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(934, 650)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Compilazioni"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CompilazioniDatiDataGridView
        '
        Me.CompilazioniDatiDataGridView.AllowUserToAddRows = False
        Me.CompilazioniDatiDataGridView.AllowUserToDeleteRows = False
        Me.CompilazioniDatiDataGridView.AutoGenerateColumns = False
        Me.CompilazioniDatiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompilazioniDatiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.CompilazioniDatiDataGridView.DataSource = Me.CompilazioniDatiBindingSource
        Me.CompilazioniDatiDataGridView.Location = New System.Drawing.Point(444, 6)
        Me.CompilazioniDatiDataGridView.Name = "CompilazioniDatiDataGridView"
        Me.CompilazioniDatiDataGridView.ReadOnly = True
        Me.CompilazioniDatiDataGridView.RowTemplate.Height = 24
        Me.CompilazioniDatiDataGridView.Size = New System.Drawing.Size(482, 634)
        Me.CompilazioniDatiDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "IDGenerale"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ID Generale"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "CodiceScuola"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Codice Scuola"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "CodiceStrumento"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Codice Strumento"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "NumProgItem"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Num Prog Item"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "OrdineSubitem"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Ordine Subitem"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Punteggio"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Punteggio"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'CompilazioniDatiBindingSource
        '
        Me.CompilazioniDatiBindingSource.DataMember = "CompilazioniDati"
        Me.CompilazioniDatiBindingSource.DataSource = Me.VelrotiaDataSet
        '
        'CompilazioniGeneraleDataGridView
        '
        Me.CompilazioniGeneraleDataGridView.AllowUserToAddRows = False
        Me.CompilazioniGeneraleDataGridView.AllowUserToDeleteRows = False
        Me.CompilazioniGeneraleDataGridView.AutoGenerateColumns = False
        Me.CompilazioniGeneraleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompilazioniGeneraleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.CompilazioniGeneraleDataGridView.DataSource = Me.CompilazioniGeneraleBindingSource
        Me.CompilazioniGeneraleDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.CompilazioniGeneraleDataGridView.Name = "CompilazioniGeneraleDataGridView"
        Me.CompilazioniGeneraleDataGridView.ReadOnly = True
        Me.CompilazioniGeneraleDataGridView.RowTemplate.Height = 24
        Me.CompilazioniGeneraleDataGridView.Size = New System.Drawing.Size(432, 632)
        Me.CompilazioniGeneraleDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn8.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CodiceScuola"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Codice Scuola"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CodiceStrumento"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Codice Strumento"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Data"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'CompilazioniGeneraleBindingSource
        '
        Me.CompilazioniGeneraleBindingSource.DataMember = "CompilazioniGenerale"
        Me.CompilazioniGeneraleBindingSource.DataSource = Me.VelrotiaDataSet
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DatiElaboratiDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(934, 650)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Dati elaborati"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DatiElaboratiDataGridView
        '
        Me.DatiElaboratiDataGridView.AllowUserToAddRows = False
        Me.DatiElaboratiDataGridView.AllowUserToDeleteRows = False
        Me.DatiElaboratiDataGridView.AutoGenerateColumns = False
        Me.DatiElaboratiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DatiElaboratiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42})
        Me.DatiElaboratiDataGridView.DataSource = Me.DatiElaboratiBindingSource
        Me.DatiElaboratiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DatiElaboratiDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.DatiElaboratiDataGridView.Name = "DatiElaboratiDataGridView"
        Me.DatiElaboratiDataGridView.ReadOnly = True
        Me.DatiElaboratiDataGridView.RowTemplate.Height = 24
        Me.DatiElaboratiDataGridView.Size = New System.Drawing.Size(928, 644)
        Me.DatiElaboratiDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "CodiceScuola"
        Me.DataGridViewTextBoxColumn30.HeaderText = "CodiceScuola"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "CodiceStrumento"
        Me.DataGridViewTextBoxColumn31.HeaderText = "CodiceStrumento"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "NumProgItem"
        Me.DataGridViewTextBoxColumn32.HeaderText = "NumProgItem"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "OrdineSubitem"
        Me.DataGridViewTextBoxColumn33.HeaderText = "OrdineSubitem"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Ambito"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Ambito"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Criterio"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Criterio"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "FattoreQualita"
        Me.DataGridViewTextBoxColumn36.HeaderText = "FattoreQualita"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Indicatore"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Indicatore"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "PunteggioMassimo"
        Me.DataGridViewTextBoxColumn38.HeaderText = "PunteggioMassimo"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "PunteggioRaggiunto"
        Me.DataGridViewTextBoxColumn39.HeaderText = "PunteggioRaggiunto"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "NumeroRisposte"
        Me.DataGridViewTextBoxColumn40.HeaderText = "NumeroRisposte"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "NumeroRisposteVuote"
        Me.DataGridViewTextBoxColumn41.HeaderText = "NumeroRisposteVuote"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "MediaRisposte"
        Me.DataGridViewTextBoxColumn42.HeaderText = "MediaRisposte"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DatiElaboratiBindingSource
        '
        Me.DatiElaboratiBindingSource.DataMember = "DatiElaborati"
        Me.DatiElaboratiBindingSource.DataSource = Me.VelrotiaDataSet
        '
        'IstitutoTableAdapter
        '
        Me.IstitutoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompilazioniDatiTableAdapter = Me.CompilazioniDatiTableAdapter
        Me.TableAdapterManager.CompilazioniGeneraleTableAdapter = Me.CompilazioniGeneraleTableAdapter
        Me.TableAdapterManager.DatiElaboratiTableAdapter = Me.DatiElaboratiTableAdapter
        Me.TableAdapterManager.DestinatariTableAdapter = Me.DestinatariTableAdapter
        Me.TableAdapterManager.IstitutoTableAdapter = Me.IstitutoTableAdapter
        Me.TableAdapterManager.ReferentiTableAdapter = Nothing
        Me.TableAdapterManager.ScuoleTableAdapter = Me.ScuoleTableAdapter
        Me.TableAdapterManager.UpdateOrder = Velrotia_UnioneDB.velrotiaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CompilazioniDatiTableAdapter
        '
        Me.CompilazioniDatiTableAdapter.ClearBeforeFill = True
        '
        'CompilazioniGeneraleTableAdapter
        '
        Me.CompilazioniGeneraleTableAdapter.ClearBeforeFill = True
        '
        'DatiElaboratiTableAdapter
        '
        Me.DatiElaboratiTableAdapter.ClearBeforeFill = True
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Velrotia - Unione DB - vers. 1.1"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelrotiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DestinatariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.CompilazioniDatiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniDatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniGeneraleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniGeneraleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DatiElaboratiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents IstitutoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VelrotiaDataSet As Velrotia_UnioneDB.velrotiaDataSet
    Friend WithEvents IstitutoTableAdapter As Velrotia_UnioneDB.velrotiaDataSetTableAdapters.IstitutoTableAdapter
    Friend WithEvents TableAdapterManager As Velrotia_UnioneDB.velrotiaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScuoleTableAdapter As Velrotia_UnioneDB.velrotiaDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceIstitutoLabel1 As System.Windows.Forms.Label
    Friend WithEvents NomeIstitutoLabel1 As System.Windows.Forms.Label
    Friend WithEvents TipologiaIstitutoLabel1 As System.Windows.Forms.Label
    Friend WithEvents E_mailLabel1 As System.Windows.Forms.Label
    Friend WithEvents FaxLabel1 As System.Windows.Forms.Label
    Friend WithEvents TelefonoLabel1 As System.Windows.Forms.Label
    Friend WithEvents ProvinciaLabel1 As System.Windows.Forms.Label
    Friend WithEvents CAPLabel1 As System.Windows.Forms.Label
    Friend WithEvents ComuneLabel1 As System.Windows.Forms.Label
    Friend WithEvents IndirizzoLabel1 As System.Windows.Forms.Label
    Friend WithEvents ButtonPrimoDatabase As System.Windows.Forms.Button
    Friend WithEvents DestinatariTableAdapter As Velrotia_UnioneDB.velrotiaDataSetTableAdapters.DestinatariTableAdapter
    Friend WithEvents DestinatariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DestinatariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonDatabaseSuccessivi As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents CompilazioniGeneraleTableAdapter As Velrotia_UnioneDB.velrotiaDataSetTableAdapters.CompilazioniGeneraleTableAdapter
    Friend WithEvents CompilazioniGeneraleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniGeneraleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompilazioniDatiTableAdapter As Velrotia_UnioneDB.velrotiaDataSetTableAdapters.CompilazioniDatiTableAdapter
    Friend WithEvents CompilazioniDatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniDatiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents DatiElaboratiTableAdapter As Velrotia_UnioneDB.velrotiaDataSetTableAdapters.DatiElaboratiTableAdapter
    Friend WithEvents DatiElaboratiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatiElaboratiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
