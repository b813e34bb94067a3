<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRealizzaFogliIndagine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRealizzaFogliIndagine))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.StrumentiDataGridView = New System.Windows.Forms.DataGridView()
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EsportazioneFoglioDataSet = New AlvoTra.EsportazioneFoglioDataSet()
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StrumentiTableAdapter = New AlvoTra.EsportazioneFoglioDataSetTableAdapters.StrumentiTableAdapter()
        Me.TableAdapterManager = New AlvoTra.EsportazioneFoglioDataSetTableAdapters.TableAdapterManager()
        Me.ElencoCompletoItemPerFogliTableAdapter = New AlvoTra.EsportazioneFoglioDataSetTableAdapters.ElencoCompletoItemPerFogliTableAdapter()
        Me.RisposteTableAdapter = New AlvoTra.EsportazioneFoglioDataSetTableAdapters.RisposteTableAdapter()
        Me.ElencoCompletoItemPerFogliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RisposteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonStampa = New System.Windows.Forms.Button()
        Me.ScuoleTableAdapter = New AlvoTra.EsportazioneFoglioDataSetTableAdapters.ScuoleTableAdapter()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceStrumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrumentiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EsportazioneFoglioDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ElencoCompletoItemPerFogliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RisposteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'StrumentiDataGridView
        '
        Me.StrumentiDataGridView.AllowUserToAddRows = False
        Me.StrumentiDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Linen
        Me.StrumentiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.StrumentiDataGridView.AutoGenerateColumns = False
        Me.StrumentiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StrumentiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceStrumentoDataGridViewTextBoxColumn, Me.StrumentoDataGridViewTextBoxColumn})
        Me.StrumentiDataGridView.DataSource = Me.StrumentiBindingSource
        ExtendedFontProperties1.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.StrumentiDataGridView, ExtendedFontProperties1)
        Me.StrumentiDataGridView.Location = New System.Drawing.Point(54, 205)
        Me.StrumentiDataGridView.MultiSelect = False
        Me.StrumentiDataGridView.Name = "StrumentiDataGridView"
        Me.StrumentiDataGridView.ReadOnly = True
        Me.StrumentiDataGridView.RowTemplate.Height = 32
        Me.StrumentiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StrumentiDataGridView.Size = New System.Drawing.Size(324, 447)
        Me.StrumentiDataGridView.TabIndex = 5
        '
        'StrumentiBindingSource
        '
        Me.StrumentiBindingSource.DataMember = "Strumenti"
        Me.StrumentiBindingSource.DataSource = Me.EsportazioneFoglioDataSet
        '
        'EsportazioneFoglioDataSet
        '
        Me.EsportazioneFoglioDataSet.DataSetName = "EsportazioneFoglioDataSet"
        Me.EsportazioneFoglioDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScuoleDataGridView
        '
        Me.ScuoleDataGridView.AllowUserToAddRows = False
        Me.ScuoleDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Linen
        Me.ScuoleDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.ScuoleDataGridView.AutoGenerateColumns = False
        Me.ScuoleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        ExtendedFontProperties2.FontScaled = False
        Me.WinFormResizer1.SetExtendedFont(Me.ScuoleDataGridView, ExtendedFontProperties2)
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(463, 205)
        Me.ScuoleDataGridView.MultiSelect = False
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 24
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(389, 362)
        Me.ScuoleDataGridView.TabIndex = 6
        '
        'ScuoleBindingSource
        '
        Me.ScuoleBindingSource.DataMember = "Scuole"
        Me.ScuoleBindingSource.DataSource = Me.EsportazioneFoglioDataSet
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 28)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(25, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(891, 159)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StrumentiTableAdapter
        '
        Me.StrumentiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ElencoCompletoItemPerFogliTableAdapter = Me.ElencoCompletoItemPerFogliTableAdapter
        Me.TableAdapterManager.RisposteTableAdapter = Me.RisposteTableAdapter
        Me.TableAdapterManager.ScuoleTableAdapter = Nothing
        Me.TableAdapterManager.StrumentiTableAdapter = Me.StrumentiTableAdapter
        Me.TableAdapterManager.UpdateOrder = AlvoTra.EsportazioneFoglioDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ElencoCompletoItemPerFogliTableAdapter
        '
        Me.ElencoCompletoItemPerFogliTableAdapter.ClearBeforeFill = True
        '
        'RisposteTableAdapter
        '
        Me.RisposteTableAdapter.ClearBeforeFill = True
        '
        'ElencoCompletoItemPerFogliBindingSource
        '
        Me.ElencoCompletoItemPerFogliBindingSource.DataMember = "Strumenti_ElencoCompletoItemPerFogli"
        Me.ElencoCompletoItemPerFogliBindingSource.DataSource = Me.StrumentiBindingSource
        '
        'RisposteBindingSource
        '
        Me.RisposteBindingSource.DataMember = "ElencoCompletoItemPerFogli_Risposte"
        Me.RisposteBindingSource.DataSource = Me.ElencoCompletoItemPerFogliBindingSource
        '
        'ButtonStampa
        '
        Me.ButtonStampa.Location = New System.Drawing.Point(463, 594)
        Me.ButtonStampa.Name = "ButtonStampa"
        Me.ButtonStampa.Size = New System.Drawing.Size(151, 58)
        Me.ButtonStampa.TabIndex = 6
        Me.ButtonStampa.Text = "Stampa"
        Me.ButtonStampa.UseVisualStyleBackColor = True
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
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
        'CodiceStrumentoDataGridViewTextBoxColumn
        '
        Me.CodiceStrumentoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CodiceStrumentoDataGridViewTextBoxColumn.DataPropertyName = "CodiceStrumento"
        Me.CodiceStrumentoDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.CodiceStrumentoDataGridViewTextBoxColumn.HeaderText = ""
        Me.CodiceStrumentoDataGridViewTextBoxColumn.Name = "CodiceStrumentoDataGridViewTex" & _
            "tBoxColumn"
        Me.CodiceStrumentoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodiceStrumentoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StrumentoDataGridViewTextBoxColumn
        '
        Me.StrumentoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StrumentoDataGridViewTextBoxColumn.DataPropertyName = "Strumento"
        Me.StrumentoDataGridViewTextBoxColumn.HeaderText = ""
        Me.StrumentoDataGridViewTextBoxColumn.Name = "StrumentoDataGridViewTextBoxColumn"
        Me.StrumentoDataGridViewTextBoxColumn.ReadOnly = True
        Me.StrumentoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FormRealizzaFogliIndagine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.ScuoleDataGridView)
        Me.Controls.Add(Me.ButtonStampa)
        Me.Controls.Add(Me.StrumentiDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRealizzaFogliIndagine"
        Me.Text = "VELROTIA - Strumenti Referente - Realizzazione Fogli strumenti d'indagine"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EsportazioneFoglioDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ElencoCompletoItemPerFogliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RisposteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StrumentiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EsportazioneFoglioDataSet As AlvoTra.EsportazioneFoglioDataSet
    Friend WithEvents StrumentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StrumentiTableAdapter As AlvoTra.EsportazioneFoglioDataSetTableAdapters.StrumentiTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.EsportazioneFoglioDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ElencoCompletoItemPerFogliTableAdapter As AlvoTra.EsportazioneFoglioDataSetTableAdapters.ElencoCompletoItemPerFogliTableAdapter
    Friend WithEvents ElencoCompletoItemPerFogliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RisposteTableAdapter As AlvoTra.EsportazioneFoglioDataSetTableAdapters.RisposteTableAdapter
    Friend WithEvents RisposteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonStampa As System.Windows.Forms.Button
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScuoleTableAdapter As AlvoTra.EsportazioneFoglioDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceStrumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
