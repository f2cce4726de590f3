<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Vs_testDataSet = New WindowsApplication1.vs_testDataSet
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenAufträgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenDataGridView = New System.Windows.Forms.DataGridView
        Me.AuftragsdatenDataGridView = New System.Windows.Forms.DataGridView
        Me.AuftragsNrColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KundenNrColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnzahlColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProduktColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Vs_testDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenAufträgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuftragsdatenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.Vs_testDataSet
        '
        'KundenAufträgeBindingSource
        '
        'DataSource before DataMember: Mono drops a DataMember that the data source doesn't hold yet.
        Me.KundenAufträgeBindingSource.DataSource = Me.KundenBindingSource
        Me.KundenAufträgeBindingSource.DataMember = "KundenAufträge"
        '
        'KundenDataGridView
        '
        Me.KundenDataGridView.DataSource = Me.KundenBindingSource
        Me.KundenDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.KundenDataGridView.Name = "KundenDataGridView"
        Me.KundenDataGridView.Size = New System.Drawing.Size(584, 200)
        Me.KundenDataGridView.TabIndex = 0
        '
        'AuftragsdatenDataGridView
        '
        'Fixed columns: while no customer is selected, Mono's BindingSource holds a list without the order columns.
        Me.AuftragsdatenDataGridView.AutoGenerateColumns = False
        Me.AuftragsdatenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AuftragsNrColumn, Me.KundenNrColumn, Me.NameColumn, Me.AnzahlColumn, Me.ProduktColumn})
        Me.AuftragsdatenDataGridView.DataSource = Me.KundenAufträgeBindingSource
        Me.AuftragsdatenDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AuftragsdatenDataGridView.Name = "AuftragsdatenDataGridView"
        Me.AuftragsdatenDataGridView.TabIndex = 1
        '
        'AuftragsNrColumn
        '
        Me.AuftragsNrColumn.DataPropertyName = "Auftrags-Nr"
        Me.AuftragsNrColumn.HeaderText = "Auftrags-Nr"
        Me.AuftragsNrColumn.Name = "AuftragsNrColumn"
        '
        'KundenNrColumn
        '
        Me.KundenNrColumn.DataPropertyName = "Kunden-Nr"
        Me.KundenNrColumn.HeaderText = "Kunden-Nr"
        Me.KundenNrColumn.Name = "KundenNrColumn"
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "Name"
        Me.NameColumn.HeaderText = "Name"
        Me.NameColumn.Name = "NameColumn"
        '
        'AnzahlColumn
        '
        Me.AnzahlColumn.DataPropertyName = "Anzahl"
        Me.AnzahlColumn.HeaderText = "Anzahl"
        Me.AnzahlColumn.Name = "AnzahlColumn"
        '
        'ProduktColumn
        '
        Me.ProduktColumn.DataPropertyName = "Produkt"
        Me.ProduktColumn.HeaderText = "Produkt"
        Me.ProduktColumn.Name = "ProduktColumn"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(584, 400)
        Me.Controls.Add(Me.AuftragsdatenDataGridView)
        Me.Controls.Add(Me.KundenDataGridView)
        Me.Name = "Form1"
        Me.Text = "Kunden und Aufträge"
        CType(Me.Vs_testDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenAufträgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuftragsdatenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Vs_testDataSet As WindowsApplication1.vs_testDataSet
    Friend WithEvents KundenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KundenAufträgeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KundenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AuftragsdatenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AuftragsNrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundenNrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnzahlColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProduktColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
