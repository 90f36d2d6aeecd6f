<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.VDBShelvesDataSet = New VDBShelves.VDBShelvesDataSet()
        Me.BookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BookTableAdapter = New VDBShelves.VDBShelvesDataSetTableAdapters.BookTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenereDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CasaEditriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalvaButton = New System.Windows.Forms.Button()
        Me.NuovoButton = New System.Windows.Forms.Button()
        CType(Me.VDBShelvesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VDBShelvesDataSet
        '
        Me.VDBShelvesDataSet.DataSetName = "VDBShelvesDataSet"
        Me.VDBShelvesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BookBindingSource
        '
        Me.BookBindingSource.DataMember = "Book"
        Me.BookBindingSource.DataSource = Me.VDBShelvesDataSet
        '
        'BookTableAdapter
        '
        Me.BookTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.TitoloDataGridViewTextBoxColumn, Me.AutoreDataGridViewTextBoxColumn, Me.GenereDataGridViewTextBoxColumn, Me.CasaEditriceDataGridViewTextBoxColumn, Me.PosizioneDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BookBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(760, 408)
        Me.DataGridView1.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TitoloDataGridViewTextBoxColumn
        '
        Me.TitoloDataGridViewTextBoxColumn.DataPropertyName = "Titolo"
        Me.TitoloDataGridViewTextBoxColumn.HeaderText = "Titolo"
        Me.TitoloDataGridViewTextBoxColumn.Name = "TitoloDataGridViewTextBoxColumn"
        '
        'AutoreDataGridViewTextBoxColumn
        '
        Me.AutoreDataGridViewTextBoxColumn.DataPropertyName = "Autore"
        Me.AutoreDataGridViewTextBoxColumn.HeaderText = "Autore"
        Me.AutoreDataGridViewTextBoxColumn.Name = "AutoreDataGridViewTextBoxColumn"
        '
        'GenereDataGridViewTextBoxColumn
        '
        Me.GenereDataGridViewTextBoxColumn.DataPropertyName = "Genere"
        Me.GenereDataGridViewTextBoxColumn.HeaderText = "Genere"
        Me.GenereDataGridViewTextBoxColumn.Name = "GenereDataGridViewTextBoxColumn"
        '
        'CasaEditriceDataGridViewTextBoxColumn
        '
        Me.CasaEditriceDataGridViewTextBoxColumn.DataPropertyName = "Casa Editrice"
        Me.CasaEditriceDataGridViewTextBoxColumn.HeaderText = "Casa Editrice"
        Me.CasaEditriceDataGridViewTextBoxColumn.Name = "CasaEditriceDataGridViewTextBoxColumn"
        '
        'PosizioneDataGridViewTextBoxColumn
        '
        Me.PosizioneDataGridViewTextBoxColumn.DataPropertyName = "Posizione"
        Me.PosizioneDataGridViewTextBoxColumn.HeaderText = "Posizione"
        Me.PosizioneDataGridViewTextBoxColumn.Name = "PosizioneDataGridViewTextBoxColumn"
        '
        'SalvaButton
        '
        Me.SalvaButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalvaButton.Location = New System.Drawing.Point(697, 426)
        Me.SalvaButton.Name = "SalvaButton"
        Me.SalvaButton.Size = New System.Drawing.Size(75, 23)
        Me.SalvaButton.TabIndex = 1
        Me.SalvaButton.Text = "Salva"
        Me.SalvaButton.UseVisualStyleBackColor = True
        '
        'NuovoButton
        '
        Me.NuovoButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NuovoButton.Location = New System.Drawing.Point(616, 426)
        Me.NuovoButton.Name = "NuovoButton"
        Me.NuovoButton.Size = New System.Drawing.Size(75, 23)
        Me.NuovoButton.TabIndex = 2
        Me.NuovoButton.Text = "Nuovo"
        Me.NuovoButton.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.NuovoButton)
        Me.Controls.Add(Me.SalvaButton)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form2"
        Me.Text = "Gestione Libri"
        CType(Me.VDBShelvesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VDBShelvesDataSet As VDBShelvesDataSet
    Friend WithEvents BookBindingSource As BindingSource
    Friend WithEvents BookTableAdapter As VDBShelvesDataSetTableAdapters.BookTableAdapter
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TitoloDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AutoreDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GenereDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CasaEditriceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PosizioneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SalvaButton As Button
    Friend WithEvents NuovoButton As Button
End Class
