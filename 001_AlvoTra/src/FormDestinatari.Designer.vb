<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDestinatari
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestinatari))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtendedFontProperties1 As FengariSystem.Windows.Forms.ExtendedFontProperties = New FengariSystem.Windows.Forms.ExtendedFontProperties()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DestinatariDataSet = New AlvoTra.DestinatariDataSet()
        Me.RadioButtonIstituto = New System.Windows.Forms.RadioButton()
        Me.RadioButtonScuole = New System.Windows.Forms.RadioButton()
        Me.DestinatariDataGridView = New System.Windows.Forms.DataGridView()
        Me.CodiceScuola = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ScuoleTableAdapter = New AlvoTra.DestinatariDataSetTableAdapters.ScuoleTableAdapter()
        Me.TableAdapterManager = New AlvoTra.DestinatariDataSetTableAdapters.TableAdapterManager()
        Me.DestinatariTableAdapter = New AlvoTra.DestinatariDataSetTableAdapters.DestinatariTableAdapter()
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StrumentiTableAdapter = New AlvoTra.DestinatariDataSetTableAdapters.StrumentiTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 28)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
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
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        ExtendedFontProperties1.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties1)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(15, 179)
        Me.ScuoleDataGridView.MultiSelect = False
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 40
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(337, 337)
        Me.ScuoleDataGridView.TabIndex = 3
        Me.ScuoleDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LivelloScolastico"
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeScuole"
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'ScuoleBindingSource
        '
        Me.ScuoleBindingSource.DataMember = "Scuole"
        Me.ScuoleBindingSource.DataSource = Me.DestinatariDataSet
        '
        'DestinatariDataSet
        '
        Me.DestinatariDataSet.DataSetName = "DestinatariDataSet"
        Me.DestinatariDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RadioButtonIstituto
        '
        Me.RadioButtonIstituto.AutoSize = True
        Me.RadioButtonIstituto.Checked = True
        Me.RadioButtonIstituto.ForeColor = System.Drawing.Color.White
        Me.RadioButtonIstituto.Location = New System.Drawing.Point(69, 72)
        Me.RadioButtonIstituto.Name = "RadioButtonIstituto"
        Me.RadioButtonIstituto.Size = New System.Drawing.Size(81, 21)
        Me.RadioButtonIstituto.TabIndex = 4
        Me.RadioButtonIstituto.TabStop = True
        Me.RadioButtonIstituto.Text = "Istituto"
        Me.RadioButtonIstituto.UseVisualStyleBackColor = True
        '
        'RadioButtonScuole
        '
        Me.RadioButtonScuole.AutoSize = True
        Me.RadioButtonScuole.ForeColor = System.Drawing.Color.White
        Me.RadioButtonScuole.Location = New System.Drawing.Point(69, 129)
        Me.RadioButtonScuole.Name = "RadioButtonScuole"
        Me.RadioButtonScuole.Size = New System.Drawing.Size(75, 21)
        Me.RadioButtonScuole.TabIndex = 5
        Me.RadioButtonScuole.Text = "Scuole"
        Me.RadioButtonScuole.UseVisualStyleBackColor = True
        '
        'DestinatariDataGridView
        '
        Me.DestinatariDataGridView.AllowUserToAddRows = False
        Me.DestinatariDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Linen
        Me.DestinatariDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DestinatariDataGridView.AutoGenerateColumns = False
        Me.DestinatariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DestinatariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceScuola, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DestinatariDataGridView.DataSource = Me.DestinatariBindingSource
        Me.DestinatariDataGridView.Location = New System.Drawing.Point(369, 44)
        Me.DestinatariDataGridView.MultiSelect = False
        Me.DestinatariDataGridView.Name = "DestinatariDataGridView"
        Me.DestinatariDataGridView.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DestinatariDataGridView.RowTemplate.Height = 40
        Me.DestinatariDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DestinatariDataGridView.Size = New System.Drawing.Size(549, 619)
        Me.DestinatariDataGridView.TabIndex = 5
        '
        'CodiceScuola
        '
        Me.CodiceScuola.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CodiceScuola.DataPropertyName = "CodiceScuola"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodiceScuola.DefaultCellStyle = DataGridViewCellStyle3
        Me.CodiceScuola.FillWeight = 70.0!
        Me.CodiceScuola.HeaderText = "Codice Scuola"
        Me.CodiceScuola.Name = "CodiceScuola"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Strumento"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = ""
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Destinatari"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Destinatari"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Compilati"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Compilati"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "NonCompletati"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Non Completati"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DestinatariBindingSource
        '
        Me.DestinatariBindingSource.DataMember = "Destinatari"
        Me.DestinatariBindingSource.DataSource = Me.DestinatariDataSet
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 551)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 81)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Inserire il numero dei destinatari per ciascuno strumento"
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DestinatariTableAdapter = Nothing
        Me.TableAdapterManager.ScuoleTableAdapter = Me.ScuoleTableAdapter
        Me.TableAdapterManager.StrumentiTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AlvoTra.DestinatariDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'StrumentiBindingSource
        '
        Me.StrumentiBindingSource.DataMember = "Strumenti"
        Me.StrumentiBindingSource.DataSource = Me.DestinatariDataSet
        '
        'StrumentiTableAdapter
        '
        Me.StrumentiTableAdapter.ClearBeforeFill = True
        '
        'FormDestinatari
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 683)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DestinatariDataGridView)
        Me.Controls.Add(Me.RadioButtonScuole)
        Me.Controls.Add(Me.RadioButtonIstituto)
        Me.Controls.Add(Me.ScuoleDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDestinatari"
        Me.Text = "VELROTIA - Strumenti Referente - Inserimento numero destinatari"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DestinatariDataSet As AlvoTra.DestinatariDataSet
    Friend WithEvents ScuoleTableAdapter As AlvoTra.DestinatariDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.DestinatariDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButtonScuole As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonIstituto As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DestinatariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DestinatariTableAdapter As AlvoTra.DestinatariDataSetTableAdapters.DestinatariTableAdapter
    Friend WithEvents DestinatariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StrumentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StrumentiTableAdapter As AlvoTra.DestinatariDataSetTableAdapters.StrumentiTableAdapter
    Friend WithEvents CodiceScuola As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
