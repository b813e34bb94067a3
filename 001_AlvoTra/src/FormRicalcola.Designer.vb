<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRicalcola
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RicalcolaDataSet = New AlvoTra.RicalcolaDataSet()
        Me.CompilazioniDatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompilazioniDatiTableAdapter = New AlvoTra.RicalcolaDataSetTableAdapters.CompilazioniDatiTableAdapter()
        Me.TableAdapterManager = New AlvoTra.RicalcolaDataSetTableAdapters.TableAdapterManager()
        Me.DatiElaboratiTableAdapter = New AlvoTra.RicalcolaDataSetTableAdapters.DatiElaboratiTableAdapter()
        Me.DatiElaboratiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.RicalcolaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompilazioniDatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(65, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 182)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Attendi mentre completo l'operazione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RicalcolaDataSet
        '
        Me.RicalcolaDataSet.DataSetName = "RicalcolaDataSet"
        Me.RicalcolaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompilazioniDatiBindingSource
        '
        Me.CompilazioniDatiBindingSource.DataMember = "CompilazioniDati"
        Me.CompilazioniDatiBindingSource.DataSource = Me.RicalcolaDataSet
        '
        'CompilazioniDatiTableAdapter
        '
        Me.CompilazioniDatiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompilazioniDatiTableAdapter = Me.CompilazioniDatiTableAdapter
        Me.TableAdapterManager.DatiElaboratiTableAdapter = Me.DatiElaboratiTableAdapter
        Me.TableAdapterManager.UpdateOrder = AlvoTra.RicalcolaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DatiElaboratiTableAdapter
        '
        Me.DatiElaboratiTableAdapter.ClearBeforeFill = True
        '
        'DatiElaboratiBindingSource
        '
        Me.DatiElaboratiBindingSource.DataMember = "DatiElaborati"
        Me.DatiElaboratiBindingSource.DataSource = Me.RicalcolaDataSet
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(52, 189)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(303, 70)
        Me.Label2.TabIndex = 1
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormRicalcola
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(436, 268)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormRicalcola"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormRicalcola"
        Me.TopMost = True
        CType(Me.RicalcolaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompilazioniDatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatiElaboratiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RicalcolaDataSet As AlvoTra.RicalcolaDataSet
    Friend WithEvents CompilazioniDatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompilazioniDatiTableAdapter As AlvoTra.RicalcolaDataSetTableAdapters.CompilazioniDatiTableAdapter
    Friend WithEvents TableAdapterManager As AlvoTra.RicalcolaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DatiElaboratiTableAdapter As AlvoTra.RicalcolaDataSetTableAdapters.DatiElaboratiTableAdapter
    Friend WithEvents DatiElaboratiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
