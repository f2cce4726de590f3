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
        Me.KundenFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.NachnameLabel = New System.Windows.Forms.Label
        Me.NachnameTextBox = New System.Windows.Forms.TextBox
        Me.VornameLabel = New System.Windows.Forms.Label
        Me.VornameTextBox = New System.Windows.Forms.TextBox
        Me.OrtLabel = New System.Windows.Forms.Label
        Me.OrtTextBox = New System.Windows.Forms.TextBox
        Me.KundeHinzufügenButton = New System.Windows.Forms.Button
        Me.AuftragsdatenFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.AuftragsNrLabel = New System.Windows.Forms.Label
        Me.AuftragsNrTextBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.AnzahlLabel = New System.Windows.Forms.Label
        Me.AnzahlTextBox = New System.Windows.Forms.TextBox
        Me.ProduktLabel = New System.Windows.Forms.Label
        Me.ProduktTextBox = New System.Windows.Forms.TextBox
        Me.AuftragHinzufügenButton = New System.Windows.Forms.Button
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
        'Show and select only: Mono's DataGridView adds two rows when its new row is entered.
        Me.KundenDataGridView.AllowUserToAddRows = False
        Me.KundenDataGridView.DataSource = Me.KundenBindingSource
        Me.KundenDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.KundenDataGridView.Name = "KundenDataGridView"
        Me.KundenDataGridView.ReadOnly = True
        Me.KundenDataGridView.Size = New System.Drawing.Size(720, 200)
        Me.KundenDataGridView.TabIndex = 0
        '
        'AuftragsdatenDataGridView
        '
        'Fixed columns: while no customer is selected, Mono's BindingSource holds a list without the order columns.
        Me.AuftragsdatenDataGridView.AutoGenerateColumns = False
        Me.AuftragsdatenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AuftragsNrColumn, Me.KundenNrColumn, Me.NameColumn, Me.AnzahlColumn, Me.ProduktColumn})
        Me.AuftragsdatenDataGridView.AllowUserToAddRows = False
        Me.AuftragsdatenDataGridView.DataSource = Me.KundenAufträgeBindingSource
        Me.AuftragsdatenDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AuftragsdatenDataGridView.Name = "AuftragsdatenDataGridView"
        Me.AuftragsdatenDataGridView.ReadOnly = True
        Me.AuftragsdatenDataGridView.TabIndex = 3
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
        'KundenFlowLayoutPanel
        '
        Me.KundenFlowLayoutPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.NachnameLabel, Me.NachnameTextBox, Me.VornameLabel, Me.VornameTextBox, Me.OrtLabel, Me.OrtTextBox, Me.KundeHinzufügenButton})
        Me.KundenFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.KundenFlowLayoutPanel.Name = "KundenFlowLayoutPanel"
        Me.KundenFlowLayoutPanel.Size = New System.Drawing.Size(720, 30)
        Me.KundenFlowLayoutPanel.TabIndex = 2
        '
        'NachnameLabel
        '
        Me.NachnameLabel.AutoSize = True
        Me.NachnameLabel.Name = "NachnameLabel"
        Me.NachnameLabel.Text = "Nachname"
        '
        'NachnameTextBox
        '
        Me.NachnameTextBox.Name = "NachnameTextBox"
        Me.NachnameTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'VornameLabel
        '
        Me.VornameLabel.AutoSize = True
        Me.VornameLabel.Name = "VornameLabel"
        Me.VornameLabel.Text = "Vorname"
        '
        'VornameTextBox
        '
        Me.VornameTextBox.Name = "VornameTextBox"
        Me.VornameTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'OrtLabel
        '
        Me.OrtLabel.AutoSize = True
        Me.OrtLabel.Name = "OrtLabel"
        Me.OrtLabel.Text = "Ort"
        '
        'OrtTextBox
        '
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'KundeHinzufügenButton
        '
        Me.KundeHinzufügenButton.AutoSize = True
        Me.KundeHinzufügenButton.Name = "KundeHinzufügenButton"
        Me.KundeHinzufügenButton.Text = "Kunde hinzufügen"
        '
        'AuftragsdatenFlowLayoutPanel
        '
        Me.AuftragsdatenFlowLayoutPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.AuftragsNrLabel, Me.AuftragsNrTextBox, Me.NameLabel, Me.NameTextBox, Me.AnzahlLabel, Me.AnzahlTextBox, Me.ProduktLabel, Me.ProduktTextBox, Me.AuftragHinzufügenButton})
        Me.AuftragsdatenFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AuftragsdatenFlowLayoutPanel.Name = "AuftragsdatenFlowLayoutPanel"
        Me.AuftragsdatenFlowLayoutPanel.Size = New System.Drawing.Size(720, 30)
        Me.AuftragsdatenFlowLayoutPanel.TabIndex = 4
        '
        'AuftragsNrLabel
        '
        Me.AuftragsNrLabel.AutoSize = True
        Me.AuftragsNrLabel.Name = "AuftragsNrLabel"
        Me.AuftragsNrLabel.Text = "Auftrags-Nr"
        '
        'AuftragsNrTextBox
        '
        Me.AuftragsNrTextBox.Name = "AuftragsNrTextBox"
        Me.AuftragsNrTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Text = "Name"
        '
        'NameTextBox
        '
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'AnzahlLabel
        '
        Me.AnzahlLabel.AutoSize = True
        Me.AnzahlLabel.Name = "AnzahlLabel"
        Me.AnzahlLabel.Text = "Anzahl"
        '
        'AnzahlTextBox
        '
        Me.AnzahlTextBox.Name = "AnzahlTextBox"
        Me.AnzahlTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'ProduktLabel
        '
        Me.ProduktLabel.AutoSize = True
        Me.ProduktLabel.Name = "ProduktLabel"
        Me.ProduktLabel.Text = "Produkt"
        '
        'ProduktTextBox
        '
        Me.ProduktTextBox.Name = "ProduktTextBox"
        Me.ProduktTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'AuftragHinzufügenButton
        '
        Me.AuftragHinzufügenButton.AutoSize = True
        Me.AuftragHinzufügenButton.Name = "AuftragHinzufügenButton"
        Me.AuftragHinzufügenButton.Text = "Auftrag hinzufügen"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(720, 400)
        Me.Controls.Add(Me.AuftragsdatenDataGridView)
        Me.Controls.Add(Me.AuftragsdatenFlowLayoutPanel)
        Me.Controls.Add(Me.KundenFlowLayoutPanel)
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
    Friend WithEvents KundenFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents NachnameLabel As System.Windows.Forms.Label
    Friend WithEvents NachnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VornameLabel As System.Windows.Forms.Label
    Friend WithEvents VornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrtLabel As System.Windows.Forms.Label
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeHinzufügenButton As System.Windows.Forms.Button
    Friend WithEvents AuftragsdatenFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents AuftragsNrLabel As System.Windows.Forms.Label
    Friend WithEvents AuftragsNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnzahlLabel As System.Windows.Forms.Label
    Friend WithEvents AnzahlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProduktLabel As System.Windows.Forms.Label
    Friend WithEvents ProduktTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AuftragHinzufügenButton As System.Windows.Forms.Button

End Class
