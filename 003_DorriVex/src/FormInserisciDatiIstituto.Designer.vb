<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInserisciDatiIstituto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormInserisciDatiIstituto))
        Me.TipologiaIstitutoLabel1 = New System.Windows.Forms.Label()
        Me.IstitutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelezioneIstitutoDataSet = New DorriVex.SelezioneIstitutoDataSet()
        Me.NomeIstitutoLabel1 = New System.Windows.Forms.Label()
        Me.IndirizzoLabel1 = New System.Windows.Forms.Label()
        Me.ComuneLabel1 = New System.Windows.Forms.Label()
        Me.ProvinciaLabel1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.IstitutoTableAdapter = New DorriVex.SelezioneIstitutoDataSetTableAdapters.IstitutoTableAdapter()
        Me.TableAdapterManager = New DorriVex.SelezioneIstitutoDataSetTableAdapters.TableAdapterManager()
        Me.DestinatariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DestinatariTableAdapter = New DorriVex.SelezioneIstitutoDataSetTableAdapters.DestinatariTableAdapter()
        Me.ButtonAnalisiDocumentale = New System.Windows.Forms.Button()
        Me.ButtonIntervistaDirigenteScolastico = New System.Windows.Forms.Button()
        Me.ButtonFocusGroupStudenti = New System.Windows.Forms.Button()
        Me.ButtonFocusGroupDocenti = New System.Windows.Forms.Button()
        Me.ButtonIntervistaFunzioneStrumentale = New System.Windows.Forms.Button()
        Me.ButtonIntervistaDSGA = New System.Windows.Forms.Button()
        Me.ButtonQuestionarioPersonaleSegreteria = New System.Windows.Forms.Button()
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelezioneIstitutoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TipologiaIstitutoLabel1
        '
        Me.TipologiaIstitutoLabel1.BackColor = System.Drawing.Color.White
        Me.TipologiaIstitutoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "TipologiaIstituto", True))
        Me.TipologiaIstitutoLabel1.Location = New System.Drawing.Point(17, 47)
        Me.TipologiaIstitutoLabel1.Name = "TipologiaIstitutoLabel1"
        Me.TipologiaIstitutoLabel1.Size = New System.Drawing.Size(449, 23)
        Me.TipologiaIstitutoLabel1.TabIndex = 1
        Me.TipologiaIstitutoLabel1.Text = "Label1"
        '
        'IstitutoBindingSource
        '
        Me.IstitutoBindingSource.DataMember = "Istituto"
        Me.IstitutoBindingSource.DataSource = Me.SelezioneIstitutoDataSet
        '
        'SelezioneIstitutoDataSet
        '
        Me.SelezioneIstitutoDataSet.DataSetName = "SelezioneIstitutoDataSet"
        Me.SelezioneIstitutoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NomeIstitutoLabel1
        '
        Me.NomeIstitutoLabel1.BackColor = System.Drawing.Color.White
        Me.NomeIstitutoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "NomeIstituto", True))
        Me.NomeIstitutoLabel1.Location = New System.Drawing.Point(472, 47)
        Me.NomeIstitutoLabel1.Name = "NomeIstitutoLabel1"
        Me.NomeIstitutoLabel1.Size = New System.Drawing.Size(438, 23)
        Me.NomeIstitutoLabel1.TabIndex = 2
        Me.NomeIstitutoLabel1.Text = "Label1"
        '
        'IndirizzoLabel1
        '
        Me.IndirizzoLabel1.BackColor = System.Drawing.Color.White
        Me.IndirizzoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Indirizzo", True))
        Me.IndirizzoLabel1.Location = New System.Drawing.Point(17, 92)
        Me.IndirizzoLabel1.Name = "IndirizzoLabel1"
        Me.IndirizzoLabel1.Size = New System.Drawing.Size(449, 23)
        Me.IndirizzoLabel1.TabIndex = 3
        Me.IndirizzoLabel1.Text = "Label1"
        '
        'ComuneLabel1
        '
        Me.ComuneLabel1.BackColor = System.Drawing.Color.White
        Me.ComuneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Comune", True))
        Me.ComuneLabel1.Location = New System.Drawing.Point(472, 92)
        Me.ComuneLabel1.Name = "ComuneLabel1"
        Me.ComuneLabel1.Size = New System.Drawing.Size(379, 23)
        Me.ComuneLabel1.TabIndex = 4
        Me.ComuneLabel1.Text = "Label1"
        '
        'ProvinciaLabel1
        '
        Me.ProvinciaLabel1.BackColor = System.Drawing.Color.White
        Me.ProvinciaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IstitutoBindingSource, "Provincia", True))
        Me.ProvinciaLabel1.Location = New System.Drawing.Point(857, 92)
        Me.ProvinciaLabel1.Name = "ProvinciaLabel1"
        Me.ProvinciaLabel1.Size = New System.Drawing.Size(53, 23)
        Me.ProvinciaLabel1.TabIndex = 5
        Me.ProvinciaLabel1.Text = "Label1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(944, 24)
        Me.MenuStrip1.TabIndex = 6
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
        'IstitutoTableAdapter
        '
        Me.IstitutoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DestinatariTableAdapter = Nothing
        Me.TableAdapterManager.IstitutoTableAdapter = Me.IstitutoTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorriVex.SelezioneIstitutoDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DestinatariBindingSource
        '
        Me.DestinatariBindingSource.DataMember = "Destinatari"
        Me.DestinatariBindingSource.DataSource = Me.SelezioneIstitutoDataSet
        '
        'DestinatariTableAdapter
        '
        Me.DestinatariTableAdapter.ClearBeforeFill = True
        '
        'ButtonAnalisiDocumentale
        '
        Me.ButtonAnalisiDocumentale.Location = New System.Drawing.Point(77, 246)
        Me.ButtonAnalisiDocumentale.Name = "ButtonAnalisiDocumentale"
        Me.ButtonAnalisiDocumentale.Size = New System.Drawing.Size(196, 61)
        Me.ButtonAnalisiDocumentale.TabIndex = 7
        Me.ButtonAnalisiDocumentale.Text = "Analisi Documentale"
        Me.ButtonAnalisiDocumentale.UseVisualStyleBackColor = True
        '
        'ButtonIntervistaDirigenteScolastico
        '
        Me.ButtonIntervistaDirigenteScolastico.Location = New System.Drawing.Point(77, 338)
        Me.ButtonIntervistaDirigenteScolastico.Name = "ButtonIntervistaDirigenteScolastico"
        Me.ButtonIntervistaDirigenteScolastico.Size = New System.Drawing.Size(196, 61)
        Me.ButtonIntervistaDirigenteScolastico.TabIndex = 8
        Me.ButtonIntervistaDirigenteScolastico.Text = "Intervista Dirigente Scolastico"
        Me.ButtonIntervistaDirigenteScolastico.UseVisualStyleBackColor = True
        '
        'ButtonFocusGroupStudenti
        '
        Me.ButtonFocusGroupStudenti.Location = New System.Drawing.Point(377, 246)
        Me.ButtonFocusGroupStudenti.Name = "ButtonFocusGroupStudenti"
        Me.ButtonFocusGroupStudenti.Size = New System.Drawing.Size(196, 61)
        Me.ButtonFocusGroupStudenti.TabIndex = 9
        Me.ButtonFocusGroupStudenti.Text = "Focus group Studenti"
        Me.ButtonFocusGroupStudenti.UseVisualStyleBackColor = True
        '
        'ButtonFocusGroupDocenti
        '
        Me.ButtonFocusGroupDocenti.Location = New System.Drawing.Point(377, 338)
        Me.ButtonFocusGroupDocenti.Name = "ButtonFocusGroupDocenti"
        Me.ButtonFocusGroupDocenti.Size = New System.Drawing.Size(196, 61)
        Me.ButtonFocusGroupDocenti.TabIndex = 10
        Me.ButtonFocusGroupDocenti.Text = "Focus group Docenti"
        Me.ButtonFocusGroupDocenti.UseVisualStyleBackColor = True
        '
        'ButtonIntervistaFunzioneStrumentale
        '
        Me.ButtonIntervistaFunzioneStrumentale.Location = New System.Drawing.Point(77, 430)
        Me.ButtonIntervistaFunzioneStrumentale.Name = "ButtonIntervistaFunzioneStrumentale"
        Me.ButtonIntervistaFunzioneStrumentale.Size = New System.Drawing.Size(196, 61)
        Me.ButtonIntervistaFunzioneStrumentale.TabIndex = 11
        Me.ButtonIntervistaFunzioneStrumentale.Text = "Intervista Funzione Strumentale"
        Me.ButtonIntervistaFunzioneStrumentale.UseVisualStyleBackColor = True
        '
        'ButtonIntervistaDSGA
        '
        Me.ButtonIntervistaDSGA.Location = New System.Drawing.Point(377, 430)
        Me.ButtonIntervistaDSGA.Name = "ButtonIntervistaDSGA"
        Me.ButtonIntervistaDSGA.Size = New System.Drawing.Size(196, 61)
        Me.ButtonIntervistaDSGA.TabIndex = 12
        Me.ButtonIntervistaDSGA.Text = "Intervista DSGA"
        Me.ButtonIntervistaDSGA.UseVisualStyleBackColor = True
        '
        'ButtonQuestionarioPersonaleSegreteria
        '
        Me.ButtonQuestionarioPersonaleSegreteria.Location = New System.Drawing.Point(676, 246)
        Me.ButtonQuestionarioPersonaleSegreteria.Name = "ButtonQuestionarioPersonaleSegreteria"
        Me.ButtonQuestionarioPersonaleSegreteria.Size = New System.Drawing.Size(196, 61)
        Me.ButtonQuestionarioPersonaleSegreteria.TabIndex = 13
        Me.ButtonQuestionarioPersonaleSegreteria.Text = "Questionario Personale Segreteria"
        Me.ButtonQuestionarioPersonaleSegreteria.UseVisualStyleBackColor = True
        '
        'FormInserisciDatiIstituto
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(944, 681)
        Me.Controls.Add(Me.ButtonQuestionarioPersonaleSegreteria)
        Me.Controls.Add(Me.ButtonIntervistaDSGA)
        Me.Controls.Add(Me.ButtonIntervistaFunzioneStrumentale)
        Me.Controls.Add(Me.ButtonFocusGroupDocenti)
        Me.Controls.Add(Me.ButtonFocusGroupStudenti)
        Me.Controls.Add(Me.ButtonIntervistaDirigenteScolastico)
        Me.Controls.Add(Me.ButtonAnalisiDocumentale)
        Me.Controls.Add(Me.ProvinciaLabel1)
        Me.Controls.Add(Me.ComuneLabel1)
        Me.Controls.Add(Me.IndirizzoLabel1)
        Me.Controls.Add(Me.NomeIstitutoLabel1)
        Me.Controls.Add(Me.TipologiaIstitutoLabel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormInserisciDatiIstituto"
        Me.Text = "VELROTIA - Inserimento Dati - Dati Istituto"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.IstitutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelezioneIstitutoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinatariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelezioneIstitutoDataSet As DorriVex.SelezioneIstitutoDataSet
    Friend WithEvents IstitutoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IstitutoTableAdapter As DorriVex.SelezioneIstitutoDataSetTableAdapters.IstitutoTableAdapter
    Friend WithEvents TableAdapterManager As DorriVex.SelezioneIstitutoDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TipologiaIstitutoLabel1 As System.Windows.Forms.Label
    Friend WithEvents NomeIstitutoLabel1 As System.Windows.Forms.Label
    Friend WithEvents IndirizzoLabel1 As System.Windows.Forms.Label
    Friend WithEvents ComuneLabel1 As System.Windows.Forms.Label
    Friend WithEvents ProvinciaLabel1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ChiudiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Friend WithEvents DestinatariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DestinatariTableAdapter As DorriVex.SelezioneIstitutoDataSetTableAdapters.DestinatariTableAdapter
    Friend WithEvents ButtonAnalisiDocumentale As System.Windows.Forms.Button
    Friend WithEvents ButtonIntervistaDirigenteScolastico As System.Windows.Forms.Button
    Friend WithEvents ButtonFocusGroupDocenti As System.Windows.Forms.Button
    Friend WithEvents ButtonFocusGroupStudenti As System.Windows.Forms.Button
    Friend WithEvents ButtonIntervistaFunzioneStrumentale As System.Windows.Forms.Button
    Friend WithEvents ButtonQuestionarioPersonaleSegreteria As System.Windows.Forms.Button
    Friend WithEvents ButtonIntervistaDSGA As System.Windows.Forms.Button
End Class
