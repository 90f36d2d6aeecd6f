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
        Me.VDBShelvesDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VDBShelvesDataSet = New VDBShelves.VDBShelvesDataSet()
        Me.BookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BookTableAdapter = New VDBShelves.VDBShelvesDataSetTableAdapters.BookTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferenzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneLibriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneUtentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LibriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrestitiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenereDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CasaEditriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New VDBShelves.VDBShelvesDataSetTableAdapters.UsersTableAdapter()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CognomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndirizzoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceFiscaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTel1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NTel2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.VDBShelvesDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDBShelvesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VDBShelvesDataSetBindingSource
        '
        Me.VDBShelvesDataSetBindingSource.DataSource = Me.VDBShelvesDataSet
        Me.VDBShelvesDataSetBindingSource.Position = 0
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.GestioneLibriToolStripMenuItem, Me.GestioneUtentiToolStripMenuItem, Me.ReportsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(1077, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvaDatabaseToolStripMenuItem, Me.ChiudiToolStripMenuItem, Me.PreferenzeToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SalvaDatabaseToolStripMenuItem
        '
        Me.SalvaDatabaseToolStripMenuItem.Name = "SalvaDatabaseToolStripMenuItem"
        Me.SalvaDatabaseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SalvaDatabaseToolStripMenuItem.Text = "Salva Database"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'PreferenzeToolStripMenuItem
        '
        Me.PreferenzeToolStripMenuItem.Name = "PreferenzeToolStripMenuItem"
        Me.PreferenzeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PreferenzeToolStripMenuItem.Text = "Preferenze"
        '
        'GestioneLibriToolStripMenuItem
        '
        Me.GestioneLibriToolStripMenuItem.Name = "GestioneLibriToolStripMenuItem"
        Me.GestioneLibriToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.GestioneLibriToolStripMenuItem.Text = "Gestione Libri"
        '
        'GestioneUtentiToolStripMenuItem
        '
        Me.GestioneUtentiToolStripMenuItem.Name = "GestioneUtentiToolStripMenuItem"
        Me.GestioneUtentiToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.GestioneUtentiToolStripMenuItem.Text = "Gestione Utenti"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LibriToolStripMenuItem, Me.UtentiToolStripMenuItem, Me.PrestitiToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'LibriToolStripMenuItem
        '
        Me.LibriToolStripMenuItem.Name = "LibriToolStripMenuItem"
        Me.LibriToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.LibriToolStripMenuItem.Text = "Libri"
        '
        'UtentiToolStripMenuItem
        '
        Me.UtentiToolStripMenuItem.Name = "UtentiToolStripMenuItem"
        Me.UtentiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UtentiToolStripMenuItem.Text = "Utenti"
        '
        'PrestitiToolStripMenuItem
        '
        Me.PrestitiToolStripMenuItem.Name = "PrestitiToolStripMenuItem"
        Me.PrestitiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PrestitiToolStripMenuItem.Text = "Prestiti"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1077, 549)
        Me.SplitContainer1.SplitterDistance = 359
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer2.Size = New System.Drawing.Size(359, 549)
        Me.SplitContainer2.SplitterDistance = 119
        Me.SplitContainer2.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.TitoloDataGridViewTextBoxColumn, Me.AutoreDataGridViewTextBoxColumn, Me.GenereDataGridViewTextBoxColumn, Me.CasaEditriceDataGridViewTextBoxColumn, Me.PosizioneDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BookBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(714, 549)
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
        Me.TitoloDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AutoreDataGridViewTextBoxColumn
        '
        Me.AutoreDataGridViewTextBoxColumn.DataPropertyName = "Autore"
        Me.AutoreDataGridViewTextBoxColumn.HeaderText = "Autore"
        Me.AutoreDataGridViewTextBoxColumn.Name = "AutoreDataGridViewTextBoxColumn"
        Me.AutoreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GenereDataGridViewTextBoxColumn
        '
        Me.GenereDataGridViewTextBoxColumn.DataPropertyName = "Genere"
        Me.GenereDataGridViewTextBoxColumn.HeaderText = "Genere"
        Me.GenereDataGridViewTextBoxColumn.Name = "GenereDataGridViewTextBoxColumn"
        Me.GenereDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CasaEditriceDataGridViewTextBoxColumn
        '
        Me.CasaEditriceDataGridViewTextBoxColumn.DataPropertyName = "Casa Editrice"
        Me.CasaEditriceDataGridViewTextBoxColumn.HeaderText = "Casa Editrice"
        Me.CasaEditriceDataGridViewTextBoxColumn.Name = "CasaEditriceDataGridViewTextBoxColumn"
        Me.CasaEditriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PosizioneDataGridViewTextBoxColumn
        '
        Me.PosizioneDataGridViewTextBoxColumn.DataPropertyName = "Posizione"
        Me.PosizioneDataGridViewTextBoxColumn.HeaderText = "Posizione"
        Me.PosizioneDataGridViewTextBoxColumn.Name = "PosizioneDataGridViewTextBoxColumn"
        Me.PosizioneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(353, 113)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dati Biblioteca"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.CognomeDataGridViewTextBoxColumn, Me.NomeDataGridViewTextBoxColumn, Me.IndirizzoDataGridViewTextBoxColumn, Me.CodiceFiscaleDataGridViewTextBoxColumn, Me.NTel1DataGridViewTextBoxColumn, Me.NTel2DataGridViewTextBoxColumn, Me.EMailDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.UsersBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(359, 426)
        Me.DataGridView2.TabIndex = 0
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.VDBShelvesDataSet
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CognomeDataGridViewTextBoxColumn
        '
        Me.CognomeDataGridViewTextBoxColumn.DataPropertyName = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.HeaderText = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.Name = "CognomeDataGridViewTextBoxColumn"
        Me.CognomeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomeDataGridViewTextBoxColumn
        '
        Me.NomeDataGridViewTextBoxColumn.DataPropertyName = "Nome"
        Me.NomeDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NomeDataGridViewTextBoxColumn.Name = "NomeDataGridViewTextBoxColumn"
        Me.NomeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IndirizzoDataGridViewTextBoxColumn
        '
        Me.IndirizzoDataGridViewTextBoxColumn.DataPropertyName = "Indirizzo"
        Me.IndirizzoDataGridViewTextBoxColumn.HeaderText = "Indirizzo"
        Me.IndirizzoDataGridViewTextBoxColumn.Name = "IndirizzoDataGridViewTextBoxColumn"
        Me.IndirizzoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodiceFiscaleDataGridViewTextBoxColumn
        '
        Me.CodiceFiscaleDataGridViewTextBoxColumn.DataPropertyName = "CodiceFiscale"
        Me.CodiceFiscaleDataGridViewTextBoxColumn.HeaderText = "CodiceFiscale"
        Me.CodiceFiscaleDataGridViewTextBoxColumn.Name = "CodiceFiscaleDataGridViewTextBoxColumn"
        Me.CodiceFiscaleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NTel1DataGridViewTextBoxColumn
        '
        Me.NTel1DataGridViewTextBoxColumn.DataPropertyName = "nTel1"
        Me.NTel1DataGridViewTextBoxColumn.HeaderText = "nTel1"
        Me.NTel1DataGridViewTextBoxColumn.Name = "NTel1DataGridViewTextBoxColumn"
        Me.NTel1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'NTel2DataGridViewTextBoxColumn
        '
        Me.NTel2DataGridViewTextBoxColumn.DataPropertyName = "nTel2"
        Me.NTel2DataGridViewTextBoxColumn.HeaderText = "nTel2"
        Me.NTel2DataGridViewTextBoxColumn.Name = "NTel2DataGridViewTextBoxColumn"
        Me.NTel2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'EMailDataGridViewTextBoxColumn
        '
        Me.EMailDataGridViewTextBoxColumn.DataPropertyName = "eMail"
        Me.EMailDataGridViewTextBoxColumn.HeaderText = "eMail"
        Me.EMailDataGridViewTextBoxColumn.Name = "EMailDataGridViewTextBoxColumn"
        Me.EMailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1077, 573)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.VDBShelvesDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDBShelvesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VDBShelvesDataSetBindingSource As BindingSource
    Friend WithEvents VDBShelvesDataSet As VDBShelvesDataSet
    Friend WithEvents BookBindingSource As BindingSource
    Friend WithEvents BookTableAdapter As VDBShelvesDataSetTableAdapters.BookTableAdapter
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalvaDatabaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChiudiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PreferenzeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GestioneLibriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GestioneUtentiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LibriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UtentiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrestitiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TitoloDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AutoreDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GenereDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CasaEditriceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PosizioneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents UsersBindingSource As BindingSource
    Friend WithEvents UsersTableAdapter As VDBShelvesDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CognomeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IndirizzoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodiceFiscaleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NTel1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NTel2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EMailDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
