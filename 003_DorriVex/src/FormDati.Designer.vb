<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDati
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDati))
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrumentoLabel1 = New System.Windows.Forms.Label()
        Me.StrumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InserimentoDatiDataSet = New DorriVex.InserimentoDatiDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelDomanda = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ElencoCompletoItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonHoTerminato = New System.Windows.Forms.Button()
        Me.ButtonDomandaPrecedente = New System.Windows.Forms.Button()
        Me.ButtonDomandaSeguente = New System.Windows.Forms.Button()
        Me.RisposteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNonSo = New System.Windows.Forms.RadioButton()
        Me.StrumentiTableAdapter = New DorriVex.InserimentoDatiDataSetTableAdapters.StrumentiTableAdapter()
        Me.TableAdapterManager = New DorriVex.InserimentoDatiDataSetTableAdapters.TableAdapterManager()
        Me.ElencoCompletoItemTableAdapter = New DorriVex.InserimentoDatiDataSetTableAdapters.ElencoCompletoItemTableAdapter()
        Me.RisposteTableAdapter = New DorriVex.InserimentoDatiDataSetTableAdapters.RisposteTableAdapter()
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DestinatariTableAdapter = New DorriVex.InserimentoDatiDataSetTableAdapters.DestinatariTableAdapter()
        Me.CompilazioniGeneraleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompilazioniGeneraleTableAdapter = New DorriVex.InserimentoDatiDataSetTableAdapters.CompilazioniGeneraleTableAdapter()
        Me.CompilazioniDatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompilazioniDatiTableAdapter = New DorriVex.InserimentoDatiDataSetTableAdapters.CompilazioniDatiTableAdapter()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatiElaboratiTableAdapter = New DorriVex.InserimentoDatiDataSetTableAdapters.DatiElaboratiTableAdapter()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InserimentoDatiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RisposteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(960, 28)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'StrumentoLabel1
        '
        Me.StrumentoLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StrumentoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StrumentoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StrumentiBindingSource, "Strumento", True))
        Me.StrumentoLabel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrumentoLabel1.ForeColor = System.Drawing.Color.Navy
        Me.StrumentoLabel1.Location = New System.Drawing.Point(62, 41)
        Me.StrumentoLabel1.Name = "StrumentoLabel1"
        Me.StrumentoLabel1.Size = New System.Drawing.Size(796, 57)
        Me.StrumentoLabel1.TabIndex = 9
        Me.StrumentoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StrumentiBindingSource
        '
        Me.StrumentiBindingSource.DataMember = "Strumenti"
        Me.StrumentiBindingSource.DataSource = Me.InserimentoDatiDataSet
        '
        'InserimentoDatiDataSet
        '
        Me.InserimentoDatiDataSet.DataSetName = "InserimentoDatiDataSet"
        Me.InserimentoDatiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabelDomanda)
        Me.Panel1.Location = New System.Drawing.Point(60, 111)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(798, 145)
        Me.Panel1.TabIndex = 10
        '
        'LabelDomanda
        '
        Me.LabelDomanda.Font = New System.Drawing.Font("Verdana", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDomanda.Location = New System.Drawing.Point(31, 21)
        Me.LabelDomanda.Name = "LabelDomanda"
        Me.LabelDomanda.Size = New System.Drawing.Size(730, 106)
        Me.LabelDomanda.TabIndex = 0
        Me.LabelDomanda.Text = "Label1"
        Me.LabelDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(11, 661)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(918, 23)
        Me.ProgressBar1.TabIndex = 11
        '
        'ElencoCompletoItemBindingSource
        '
        Me.ElencoCompletoItemBindingSource.DataMember = "Strumenti_ElencoCompletoItem"
        Me.ElencoCompletoItemBindingSource.DataSource = Me.StrumentiBindingSource
        '
        'ButtonHoTerminato
        '
        Me.ButtonHoTerminato.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonHoTerminato.Location = New System.Drawing.Point(797, 607)
        Me.ButtonHoTerminato.Name = "ButtonHoTerminato"
        Me.ButtonHoTerminato.Size = New System.Drawing.Size(61, 48)
        Me.ButtonHoTerminato.TabIndex = 14
        Me.ButtonHoTerminato.Text = ChrW(&HF0FC)
        Me.ButtonHoTerminato.UseVisualStyleBackColor = True
        Me.ButtonHoTerminato.Visible = False
        '
        'ButtonDomandaPrecedente
        '
        Me.ButtonDomandaPrecedente.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonDomandaPrecedente.Location = New System.Drawing.Point(368, 607)
        Me.ButtonDomandaPrecedente.Name = "ButtonDomandaPrecedente"
        Me.ButtonDomandaPrecedente.Size = New System.Drawing.Size(61, 48)
        Me.ButtonDomandaPrecedente.TabIndex = 13
        Me.ButtonDomandaPrecedente.Text = ChrW(&HF0DB)
        Me.ButtonDomandaPrecedente.UseVisualStyleBackColor = True
        Me.ButtonDomandaPrecedente.Visible = False
        '
        'ButtonDomandaSeguente
        '
        Me.ButtonDomandaSeguente.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonDomandaSeguente.Location = New System.Drawing.Point(470, 607)
        Me.ButtonDomandaSeguente.Name = "ButtonDomandaSeguente"
        Me.ButtonDomandaSeguente.Size = New System.Drawing.Size(61, 48)
        Me.ButtonDomandaSeguente.TabIndex = 12
        Me.ButtonDomandaSeguente.Text = ChrW(&HF0DC)
        Me.ButtonDomandaSeguente.UseVisualStyleBackColor = True
        '
        'RisposteBindingSource
        '
        Me.RisposteBindingSource.DataMember = "ElencoCompletoItem_Risposte"
        Me.RisposteBindingSource.DataSource = Me.ElencoCompletoItemBindingSource
        '
        'RadioButton1
        '
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(21, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(738, 53)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.RadioButton4)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButtonNonSo)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Location = New System.Drawing.Point(62, 262)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(796, 324)
        Me.Panel2.TabIndex = 16
        '
        'RadioButton4
        '
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Location = New System.Drawing.Point(21, 189)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(738, 53)
        Me.RadioButton4.TabIndex = 23
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(21, 131)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(738, 53)
        Me.RadioButton3.TabIndex = 22
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(21, 73)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(738, 53)
        Me.RadioButton2.TabIndex = 21
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButtonNonSo
        '
        Me.RadioButtonNonSo.AutoSize = True
        Me.RadioButtonNonSo.Enabled = False
        Me.RadioButtonNonSo.Location = New System.Drawing.Point(21, 271)
        Me.RadioButtonNonSo.Name = "RadioButtonNonSo"
        Me.RadioButtonNonSo.Size = New System.Drawing.Size(104, 21)
        Me.RadioButtonNonSo.TabIndex = 20
        Me.RadioButtonNonSo.TabStop = True
        Me.RadioButtonNonSo.Text = "Non saprei"
        Me.RadioButtonNonSo.UseVisualStyleBackColor = True
        '
        'StrumentiTableAdapter
        '
        Me.StrumentiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompilazioniDatiTableAdapter = Nothing
        Me.TableAdapterManager.CompilazioniGeneraleTableAdapter = Nothing
        Me.TableAdapterManager.DatiElaboratiTableAdapter = Nothing
        Me.TableAdapterManager.DestinatariTableAdapter = Nothing
        Me.TableAdapterManager.ElencoCompletoItemTableAdapter = Nothing
        Me.TableAdapterManager.RisposteTableAdapter = Nothing
        Me.TableAdapterManager.StrumentiTableAdapter = Me.StrumentiTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorriVex.InserimentoDatiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ElencoCompletoItemTableAdapter
        '
        Me.ElencoCompletoItemTableAdapter.ClearBeforeFill = True
        '
        'RisposteTableAdapter
        '
        Me.RisposteTableAdapter.ClearBeforeFill = True
        '
        'DestinatariBindingSource
        '
        Me.DestinatariBindingSource.DataMember = "Destinatari"
        Me.DestinatariBindingSource.DataSource = Me.InserimentoDatiDataSet
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'CompilazioniGeneraleBindingSource
        '
        Me.CompilazioniGeneraleBindingSource.DataMember = "CompilazioniGenerale"
        Me.CompilazioniGeneraleBindingSource.DataSource = Me.InserimentoDatiDataSet
        '
        'CompilazioniGeneraleTableAdapter
        '
        Me.CompilazioniGeneraleTableAdapter.ClearBeforeFill = True
        '
        'CompilazioniDatiBindingSource
        '
        Me.CompilazioniDatiBindingSource.DataMember = "CompilazioniDati"
        Me.CompilazioniDatiBindingSource.DataSource = Me.InserimentoDatiDataSet
        '
        'CompilazioniDatiTableAdapter
        '
        Me.CompilazioniDatiTableAdapter.ClearBeforeFill = True
        '
        'DatiElaboratiBindingSource
        '
        Me.DatiElaboratiBindingSource.DataMember = "DatiElaborati"
        Me.DatiElaboratiBindingSource.DataSource = Me.InserimentoDatiDataSet
        '
        'DatiElaboratiTableAdapter
        '
        Me.DatiElaboratiTableAdapter.ClearBeforeFill = True
        '
        'FormDati
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(960, 720)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ButtonHoTerminato)
        Me.Controls.Add(Me.ButtonDomandaPrecedente)
        Me.Controls.Add(Me.ButtonDomandaSeguente)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StrumentoLabel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDati"
        Me.Text = "FormDati"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.StrumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InserimentoDatiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ElencoCompletoItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RisposteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniGeneraleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniDatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrumentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InserimentoDatiDataSet As DorriVex.InserimentoDatiDataSet
    Friend WithEvents StrumentiTableAdapter As DorriVex.InserimentoDatiDataSetTableAdapters.StrumentiTableAdapter
    Friend WithEvents TableAdapterManager As DorriVex.InserimentoDatiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StrumentoLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelDomanda As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ElencoCompletoItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElencoCompletoItemTableAdapter As DorriVex.InserimentoDatiDataSetTableAdapters.ElencoCompletoItemTableAdapter
    Friend WithEvents ButtonHoTerminato As System.Windows.Forms.Button
    Friend WithEvents ButtonDomandaPrecedente As System.Windows.Forms.Button
    Friend WithEvents ButtonDomandaSeguente As System.Windows.Forms.Button
    Friend WithEvents RisposteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RisposteTableAdapter As DorriVex.InserimentoDatiDataSetTableAdapters.RisposteTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNonSo As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents DestinatariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DestinatariTableAdapter As DorriVex.InserimentoDatiDataSetTableAdapters.DestinatariTableAdapter
    Friend WithEvents CompilazioniGeneraleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniGeneraleTableAdapter As DorriVex.InserimentoDatiDataSetTableAdapters.CompilazioniGeneraleTableAdapter
    Friend WithEvents CompilazioniDatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniDatiTableAdapter As DorriVex.InserimentoDatiDataSetTableAdapters.CompilazioniDatiTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatiElaboratiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatiElaboratiTableAdapter As DorriVex.InserimentoDatiDataSetTableAdapters.DatiElaboratiTableAdapter
End Class
