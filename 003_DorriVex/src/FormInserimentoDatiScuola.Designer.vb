<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInserimentoDatiScuola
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormInserimentoDatiScuola))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.ScuoleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScuoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelezioneScuolaDataSet = New DorriVex.SelezioneScuolaDataSet()
        Me.NomeScuoleLabel1 = New System.Windows.Forms.Label()
        Me.LivelloScolasticoLabel1 = New System.Windows.Forms.Label()
        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioAlunniPrimoCiclo = New System.Windows.Forms.Button()
        Me.ButtonIntervistaStudentiDisabilit = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioGenitori = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioGenitoriAlunniDisabilit = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioDocentiSostegno = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioDocentiCurricolari = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioCollaboratoriScolastici = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioAssistentiEducatori = New System.Windows.Forms.Button()
        Me.ScuoleTableAdapter = New DorriVex.SelezioneScuolaDataSetTableAdapters.ScuoleTableAdapter()
        Me.TableAdapterManager = New DorriVex.SelezioneScuolaDataSetTableAdapters.TableAdapterManager()
        Me.DestinatariTableAdapter = New DorriVex.SelezioneScuolaDataSetTableAdapters.DestinatariTableAdapter()
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelezioneScuolaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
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
        Me.ScuoleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.ScuoleDataGridView.DataSource = Me.ScuoleBindingSource
        Me.ScuoleDataGridView.Location = New System.Drawing.Point(12, 97)
        Me.ScuoleDataGridView.MultiSelect = False
        Me.ScuoleDataGridView.Name = "ScuoleDataGridView"
        Me.ScuoleDataGridView.ReadOnly = True
        Me.ScuoleDataGridView.RowTemplate.Height = 24
        Me.ScuoleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ScuoleDataGridView.Size = New System.Drawing.Size(918, 240)
        Me.ScuoleDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.FillWeight = 10.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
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
        Me.ScuoleBindingSource.DataSource = Me.SelezioneScuolaDataSet
        '
        'SelezioneScuolaDataSet
        '
        Me.SelezioneScuolaDataSet.DataSetName = "SelezioneScuolaDataSet"
        Me.SelezioneScuolaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NomeScuoleLabel1
        '
        Me.NomeScuoleLabel1.BackColor = System.Drawing.Color.White
        Me.NomeScuoleLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScuoleBindingSource, "NomeScuole", True))
        Me.NomeScuoleLabel1.Location = New System.Drawing.Point(563, 71)
        Me.NomeScuoleLabel1.Name = "NomeScuoleLabel1"
        Me.NomeScuoleLabel1.Size = New System.Drawing.Size(350, 23)
        Me.NomeScuoleLabel1.TabIndex = 9
        Me.NomeScuoleLabel1.Text = "Label1"
        '
        'LivelloScolasticoLabel1
        '
        Me.LivelloScolasticoLabel1.BackColor = System.Drawing.Color.White
        Me.LivelloScolasticoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScuoleBindingSource, "LivelloScolastico", True))
        Me.LivelloScolasticoLabel1.Location = New System.Drawing.Point(301, 71)
        Me.LivelloScolasticoLabel1.Name = "LivelloScolasticoLabel1"
        Me.LivelloScolasticoLabel1.Size = New System.Drawing.Size(256, 23)
        Me.LivelloScolasticoLabel1.TabIndex = 10
        Me.LivelloScolasticoLabel1.Text = "Label1"
        '
        'ButtonGrigliaValutazioneTestoAlunniPrimoCiclo
        '
        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Location = New System.Drawing.Point(489, 542)
        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Name = "ButtonGrigliaValutazioneTestoAlunniPrimoCiclo"
        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Size = New System.Drawing.Size(196, 61)
        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.TabIndex = 12
        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Text = "Griglia Valutazione Testo alunni primo ciclo"
        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioAlunniPrimoCiclo
        '
        Me.ButtonQuestionarioAlunniPrimoCiclo.Location = New System.Drawing.Point(489, 453)
        Me.ButtonQuestionarioAlunniPrimoCiclo.Name = "ButtonQuestionarioAlunniPrimoCiclo"
        Me.ButtonQuestionarioAlunniPrimoCiclo.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioAlunniPrimoCiclo.TabIndex = 11
        Me.ButtonQuestionarioAlunniPrimoCiclo.Text = "Questionario Alunni Primo Ciclo"
        Me.ButtonQuestionarioAlunniPrimoCiclo.UseVisualStyleBackColor = True
        '
        'ButtonIntervistaStudentiDisabilit
        '
        Me.ButtonIntervistaStudentiDisabilit.Location = New System.Drawing.Point(33, 364)
        Me.ButtonIntervistaStudentiDisabilit.Name = "ButtonIntervistaStudentiDisabilit"
        Me.ButtonIntervistaStudentiDisabilit.Size = New System.Drawing.Size(196, 61)
        Me.ButtonIntervistaStudentiDisabilit.TabIndex = 13
        Me.ButtonIntervistaStudentiDisabilit.Text = "Intervista Studenti con Disabilità"
        Me.ButtonIntervistaStudentiDisabilit.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioGenitori
        '
        Me.ButtonQuestionarioGenitori.Location = New System.Drawing.Point(33, 542)
        Me.ButtonQuestionarioGenitori.Name = "ButtonQuestionarioGenitori"
        Me.ButtonQuestionarioGenitori.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioGenitori.TabIndex = 16
        Me.ButtonQuestionarioGenitori.Text = "Questionario Genitori"
        Me.ButtonQuestionarioGenitori.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioGenitoriAlunniDisabilit
        '
        Me.ButtonQuestionarioGenitoriAlunniDisabilit.Location = New System.Drawing.Point(33, 453)
        Me.ButtonQuestionarioGenitoriAlunniDisabilit.Name = "ButtonQuestionarioGenitoriAlunniDisabilit"
        Me.ButtonQuestionarioGenitoriAlunniDisabilit.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioGenitoriAlunniDisabilit.TabIndex = 14
        Me.ButtonQuestionarioGenitoriAlunniDisabilit.Text = "Questionario Genitori Alunni con Disabilità"
        Me.ButtonQuestionarioGenitoriAlunniDisabilit.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioDocentiSostegno
        '
        Me.ButtonQuestionarioDocentiSostegno.Location = New System.Drawing.Point(489, 364)
        Me.ButtonQuestionarioDocentiSostegno.Name = "ButtonQuestionarioDocentiSostegno"
        Me.ButtonQuestionarioDocentiSostegno.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioDocentiSostegno.TabIndex = 20
        Me.ButtonQuestionarioDocentiSostegno.Text = "Questionario Docenti Sostegno"
        Me.ButtonQuestionarioDocentiSostegno.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioDocentiCurricolari
        '
        Me.ButtonQuestionarioDocentiCurricolari.Location = New System.Drawing.Point(261, 542)
        Me.ButtonQuestionarioDocentiCurricolari.Name = "ButtonQuestionarioDocentiCurricolari"
        Me.ButtonQuestionarioDocentiCurricolari.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioDocentiCurricolari.TabIndex = 19
        Me.ButtonQuestionarioDocentiCurricolari.Text = "Questionario Docenti Curricolari"
        Me.ButtonQuestionarioDocentiCurricolari.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioCollaboratoriScolastici
        '
        Me.ButtonQuestionarioCollaboratoriScolastici.Location = New System.Drawing.Point(261, 453)
        Me.ButtonQuestionarioCollaboratoriScolastici.Name = "ButtonQuestionarioCollaboratoriScolastici"
        Me.ButtonQuestionarioCollaboratoriScolastici.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioCollaboratoriScolastici.TabIndex = 18
        Me.ButtonQuestionarioCollaboratoriScolastici.Text = "Questionario Collaboratori Scolastici"
        Me.ButtonQuestionarioCollaboratoriScolastici.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioAssistentiEducatori
        '
        Me.ButtonQuestionarioAssistentiEducatori.Location = New System.Drawing.Point(261, 364)
        Me.ButtonQuestionarioAssistentiEducatori.Name = "ButtonQuestionarioAssistentiEducatori"
        Me.ButtonQuestionarioAssistentiEducatori.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioAssistentiEducatori.TabIndex = 17
        Me.ButtonQuestionarioAssistentiEducatori.Text = "Questionario Assistenti-Educatori"
        Me.ButtonQuestionarioAssistentiEducatori.UseVisualStyleBackColor = True
        '
        'ScuoleTableAdapter
        '
        Me.ScuoleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DestinatariTableAdapter = Me.DestinatariTableAdapter
        Me.TableAdapterManager.ScuoleTableAdapter = Me.ScuoleTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorriVex.SelezioneScuolaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'DestinatariBindingSource
        '
        Me.DestinatariBindingSource.DataMember = "Scuole_Destinatari"
        Me.DestinatariBindingSource.DataSource = Me.ScuoleBindingSource
        '
        'FormInserimentoDatiScuola
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.ButtonQuestionarioDocentiSostegno)
        Me.Controls.Add(Me.ButtonQuestionarioDocentiCurricolari)
        Me.Controls.Add(Me.ButtonQuestionarioCollaboratoriScolastici)
        Me.Controls.Add(Me.ButtonQuestionarioAssistentiEducatori)
        Me.Controls.Add(Me.ButtonQuestionarioGenitori)
        Me.Controls.Add(Me.ButtonQuestionarioGenitoriAlunniDisabilit)
        Me.Controls.Add(Me.ButtonIntervistaStudentiDisabilit)
        Me.Controls.Add(Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo)
        Me.Controls.Add(Me.ButtonQuestionarioAlunniPrimoCiclo)
        Me.Controls.Add(Me.LivelloScolasticoLabel1)
        Me.Controls.Add(Me.NomeScuoleLabel1)
        Me.Controls.Add(Me.ScuoleDataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormInserimentoDatiScuola"
        Me.Text = "VELROTIA - Inserimento Dati - Dati Scuola"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScuoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelezioneScuolaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents ScuoleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelezioneScuolaDataSet As DorriVex.SelezioneScuolaDataSet
    Friend WithEvents ScuoleTableAdapter As DorriVex.SelezioneScuolaDataSetTableAdapters.ScuoleTableAdapter
    Friend WithEvents TableAdapterManager As DorriVex.SelezioneScuolaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LivelloScolasticoLabel1 As System.Windows.Forms.Label
    Friend WithEvents NomeScuoleLabel1 As System.Windows.Forms.Label
    Friend WithEvents ScuoleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonQuestionarioDocentiSostegno As System.Windows.Forms.Button
    Friend WithEvents ButtonQuestionarioDocentiCurricolari As System.Windows.Forms.Button
    Friend WithEvents ButtonQuestionarioCollaboratoriScolastici As System.Windows.Forms.Button
    Friend WithEvents ButtonQuestionarioAssistentiEducatori As System.Windows.Forms.Button
    Friend WithEvents ButtonQuestionarioGenitori As System.Windows.Forms.Button
    Friend WithEvents ButtonQuestionarioGenitoriAlunniDisabilit As System.Windows.Forms.Button
    Friend WithEvents ButtonIntervistaStudentiDisabilit As System.Windows.Forms.Button
    Friend WithEvents ButtonGrigliaValutazioneTestoAlunniPrimoCiclo As System.Windows.Forms.Button
    Friend WithEvents ButtonQuestionarioAlunniPrimoCiclo As System.Windows.Forms.Button
    Friend WithEvents DestinatariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DestinatariTableAdapter As DorriVex.SelezioneScuolaDataSetTableAdapters.DestinatariTableAdapter
End Class
