<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAvvio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAvvio))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.IstitutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScuoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IstitutoToolStripMenuItem, Me.ScuoleToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'IstitutoToolStripMenuItem
        '
        Me.IstitutoToolStripMenuItem.Name = "IstitutoToolStripMenuItem"
        Me.IstitutoToolStripMenuItem.Size = New System.Drawing.Size(150, 20)
        Me.IstitutoToolStripMenuItem.Text = "Strumenti dell'Istituto"
        '
        'ScuoleToolStripMenuItem
        '
        Me.ScuoleToolStripMenuItem.Name = "ScuoleToolStripMenuItem"
        Me.ScuoleToolStripMenuItem.Size = New System.Drawing.Size(150, 20)
        Me.ScuoleToolStripMenuItem.Text = "Strumenti delle Scuole"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'FormAvvio
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(942, 675)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormAvvio"
        Me.Text = "VELROTIA - Inserimento Dati"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents IstitutoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScuoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
