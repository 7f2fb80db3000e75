<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditaceHra
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents SoutěžTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents CheckBox_Zobrazit As System.Windows.Forms.CheckBox
	Friend WithEvents TextBox_Poznamka As System.Windows.Forms.TextBox
	Friend WithEvents TabHraDataGridView As System.Windows.Forms.DataGridView
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
	Friend WithEvents ToolStripTiketZaznam As System.Windows.Forms.ToolStrip
	Friend WithEvents ToolStripSoutez_Novy As System.Windows.Forms.ToolStripButton
	Friend WithEvents ToolStripSoutez_Delete As System.Windows.Forms.ToolStripButton
	Friend WithEvents DataSetEvidenceTiketu As Evidence_tiketu.DataSetEvidenceTiketu
	Friend WithEvents TabHraBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents TabHraTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TabHraStátBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabHraStátTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátTableAdapter
    Friend WithEvents TabHraStátLigaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabHraStátLigaTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátLigaTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDHraDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StátDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZobrazitDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoznámkaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoutěžDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZobrazitDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoznámkaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStat_Novy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStat_Delete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLiga_Novy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLiga_Delete As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDStátDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LigaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZobrazitDataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoznámkaDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SoutěžLabel As System.Windows.Forms.Label
        Dim ZobrazitLabel As System.Windows.Forms.Label
        Dim PoznámkaLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SoutěžTextBox = New System.Windows.Forms.TextBox
        Me.TabHraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEvidenceTiketu = New Evidence_tiketu.DataSetEvidenceTiketu
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TabHraStátLigaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabHraStátBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Zobrazit = New System.Windows.Forms.CheckBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox_Poznamka = New System.Windows.Forms.TextBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDStátDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LigaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZobrazitDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PoznámkaDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDHraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StátDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZobrazitDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PoznámkaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabHraDataGridView = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SoutěžDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZobrazitDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PoznámkaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStripTiketZaznam = New System.Windows.Forms.ToolStrip
        Me.ToolStripSoutez_Novy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSoutez_Delete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripStat_Novy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripStat_Delete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLiga_Novy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLiga_Delete = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TabHraTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraTableAdapter
        Me.TabHraStátTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátTableAdapter
        Me.TabHraStátLigaTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátLigaTableAdapter
        SoutěžLabel = New System.Windows.Forms.Label
        ZobrazitLabel = New System.Windows.Forms.Label
        PoznámkaLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        CType(Me.TabHraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TabHraStátLigaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabHraStátBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabHraDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripTiketZaznam.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SoutěžLabel
        '
        SoutěžLabel.AutoSize = True
        SoutěžLabel.Location = New System.Drawing.Point(184, 3)
        SoutěžLabel.Name = "SoutěžLabel"
        SoutěžLabel.Size = New System.Drawing.Size(43, 13)
        SoutěžLabel.TabIndex = 35
        SoutěžLabel.Text = "Soutěž:"
        '
        'ZobrazitLabel
        '
        ZobrazitLabel.AutoSize = True
        ZobrazitLabel.Location = New System.Drawing.Point(184, 48)
        ZobrazitLabel.Name = "ZobrazitLabel"
        ZobrazitLabel.Size = New System.Drawing.Size(48, 13)
        ZobrazitLabel.TabIndex = 6
        ZobrazitLabel.Text = "Zobrazit:"
        '
        'PoznámkaLabel
        '
        PoznámkaLabel.AutoSize = True
        PoznámkaLabel.Location = New System.Drawing.Point(184, 69)
        PoznámkaLabel.Name = "PoznámkaLabel"
        PoznámkaLabel.Size = New System.Drawing.Size(60, 13)
        PoznámkaLabel.TabIndex = 8
        PoznámkaLabel.Text = "Poznámka:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(184, 204)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(60, 13)
        Label1.TabIndex = 8
        Label1.Text = "Poznámka:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(184, 183)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(48, 13)
        Label2.TabIndex = 6
        Label2.Text = "Zobrazit:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(184, 138)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(29, 13)
        Label3.TabIndex = 35
        Label3.Text = "Stát:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(184, 340)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(60, 13)
        Label4.TabIndex = 8
        Label4.Text = "Poznámka:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(184, 319)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(48, 13)
        Label5.TabIndex = 6
        Label5.Text = "Zobrazit:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(184, 275)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(30, 13)
        Label6.TabIndex = 35
        Label6.Text = "Liga:"
        '
        'SoutěžTextBox
        '
        Me.SoutěžTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabHraBindingSource, "Soutěž", True))
        Me.SoutěžTextBox.Location = New System.Drawing.Point(181, 18)
        Me.SoutěžTextBox.MaxLength = 20
        Me.SoutěžTextBox.Name = "SoutěžTextBox"
        Me.SoutěžTextBox.Size = New System.Drawing.Size(132, 20)
        Me.SoutěžTextBox.TabIndex = 36
        '
        'TabHraBindingSource
        '
        Me.TabHraBindingSource.DataMember = "tabHra"
        Me.TabHraBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'DataSetEvidenceTiketu
        '
        Me.DataSetEvidenceTiketu.DataSetName = "DataSetEvidenceTiketu"
        Me.DataSetEvidenceTiketu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(SoutěžLabel)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.SoutěžTextBox)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(ZobrazitLabel)
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Me.CheckBox_Zobrazit)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(PoznámkaLabel)
        Me.Panel2.Controls.Add(Me.TextBox_Poznamka)
        Me.Panel2.Controls.Add(Me.DataGridView2)
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.TabHraDataGridView)
        Me.Panel2.Controls.Add(Me.ToolStripTiketZaznam)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 436)
        Me.Panel2.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(-2, 406)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(320, 2)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(-2, 270)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(320, 2)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Label7"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(-2, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(320, 2)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Label7"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabHraStátLigaBindingSource, "Liga", True))
        Me.TextBox4.Location = New System.Drawing.Point(181, 289)
        Me.TextBox4.MaxLength = 20
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(132, 20)
        Me.TextBox4.TabIndex = 36
        '
        'TabHraStátLigaBindingSource
        '
        Me.TabHraStátLigaBindingSource.DataMember = "tabHraStáttabHraStátLiga"
        Me.TabHraStátLigaBindingSource.DataSource = Me.TabHraStátBindingSource
        '
        'TabHraStátBindingSource
        '
        Me.TabHraStátBindingSource.DataMember = "tabHratabHraStát"
        Me.TabHraStátBindingSource.DataSource = Me.TabHraBindingSource
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabHraStátBindingSource, "Stát", True))
        Me.TextBox2.Location = New System.Drawing.Point(181, 153)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(132, 20)
        Me.TextBox2.TabIndex = 36
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TabHraStátLigaBindingSource, "Zobrazit", True))
        Me.CheckBox2.Location = New System.Drawing.Point(238, 314)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(20, 24)
        Me.CheckBox2.TabIndex = 7
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TabHraStátBindingSource, "Zobrazit", True))
        Me.CheckBox1.Location = New System.Drawing.Point(238, 178)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(20, 24)
        Me.CheckBox1.TabIndex = 7
        '
        'CheckBox_Zobrazit
        '
        Me.CheckBox_Zobrazit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TabHraBindingSource, "Zobrazit", True))
        Me.CheckBox_Zobrazit.Location = New System.Drawing.Point(238, 43)
        Me.CheckBox_Zobrazit.Name = "CheckBox_Zobrazit"
        Me.CheckBox_Zobrazit.Size = New System.Drawing.Size(20, 24)
        Me.CheckBox_Zobrazit.TabIndex = 7
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabHraStátLigaBindingSource, "Poznámka", True))
        Me.TextBox3.Location = New System.Drawing.Point(181, 355)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(132, 48)
        Me.TextBox3.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabHraStátBindingSource, "Poznámka", True))
        Me.TextBox1.Location = New System.Drawing.Point(181, 219)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(132, 48)
        Me.TextBox1.TabIndex = 9
        '
        'TextBox_Poznamka
        '
        Me.TextBox_Poznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabHraBindingSource, "Poznámka", True))
        Me.TextBox_Poznamka.Location = New System.Drawing.Point(181, 84)
        Me.TextBox_Poznamka.Multiline = True
        Me.TextBox_Poznamka.Name = "TextBox_Poznamka"
        Me.TextBox_Poznamka.Size = New System.Drawing.Size(132, 47)
        Me.TextBox_Poznamka.TabIndex = 9
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView2.ColumnHeadersHeight = 20
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.IDStátDataGridViewTextBoxColumn, Me.LigaDataGridViewTextBoxColumn, Me.ZobrazitDataGridViewCheckBoxColumn2, Me.PoznámkaDataGridViewTextBoxColumn2})
        Me.DataGridView2.DataSource = Me.TabHraStátLigaBindingSource
        Me.DataGridView2.EnableHeadersVisualStyles = False
        Me.DataGridView2.GridColor = System.Drawing.SystemColors.Window
        Me.DataGridView2.Location = New System.Drawing.Point(-1, 270)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 10
        Me.DataGridView2.RowTemplate.Height = 19
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(175, 137)
        Me.DataGridView2.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.Visible = False
        '
        'IDStátDataGridViewTextBoxColumn
        '
        Me.IDStátDataGridViewTextBoxColumn.DataPropertyName = "ID stát"
        Me.IDStátDataGridViewTextBoxColumn.HeaderText = "ID stát"
        Me.IDStátDataGridViewTextBoxColumn.Name = "IDStátDataGridViewTextBoxColumn"
        Me.IDStátDataGridViewTextBoxColumn.Visible = False
        '
        'LigaDataGridViewTextBoxColumn
        '
        Me.LigaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LigaDataGridViewTextBoxColumn.DataPropertyName = "Liga"
        Me.LigaDataGridViewTextBoxColumn.HeaderText = "Liga"
        Me.LigaDataGridViewTextBoxColumn.Name = "LigaDataGridViewTextBoxColumn"
        Me.LigaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZobrazitDataGridViewCheckBoxColumn2
        '
        Me.ZobrazitDataGridViewCheckBoxColumn2.DataPropertyName = "Zobrazit"
        Me.ZobrazitDataGridViewCheckBoxColumn2.FillWeight = 25.0!
        Me.ZobrazitDataGridViewCheckBoxColumn2.HeaderText = "ZO"
        Me.ZobrazitDataGridViewCheckBoxColumn2.MinimumWidth = 25
        Me.ZobrazitDataGridViewCheckBoxColumn2.Name = "ZobrazitDataGridViewCheckBoxColumn2"
        Me.ZobrazitDataGridViewCheckBoxColumn2.ToolTipText = "Zobrazit"
        Me.ZobrazitDataGridViewCheckBoxColumn2.Width = 25
        '
        'PoznámkaDataGridViewTextBoxColumn2
        '
        Me.PoznámkaDataGridViewTextBoxColumn2.DataPropertyName = "Poznámka"
        Me.PoznámkaDataGridViewTextBoxColumn2.HeaderText = "Poznámka"
        Me.PoznámkaDataGridViewTextBoxColumn2.Name = "PoznámkaDataGridViewTextBoxColumn2"
        Me.PoznámkaDataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.IDHraDataGridViewTextBoxColumn, Me.StátDataGridViewTextBoxColumn, Me.ZobrazitDataGridViewCheckBoxColumn1, Me.PoznámkaDataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.TabHraStátBindingSource
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.Window
        Me.DataGridView1.Location = New System.Drawing.Point(-1, 134)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.RowTemplate.Height = 19
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(175, 137)
        Me.DataGridView1.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        '
        'IDHraDataGridViewTextBoxColumn
        '
        Me.IDHraDataGridViewTextBoxColumn.DataPropertyName = "ID hra"
        Me.IDHraDataGridViewTextBoxColumn.HeaderText = "ID hra"
        Me.IDHraDataGridViewTextBoxColumn.Name = "IDHraDataGridViewTextBoxColumn"
        Me.IDHraDataGridViewTextBoxColumn.Visible = False
        '
        'StátDataGridViewTextBoxColumn
        '
        Me.StátDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StátDataGridViewTextBoxColumn.DataPropertyName = "Stát"
        Me.StátDataGridViewTextBoxColumn.HeaderText = "Stát"
        Me.StátDataGridViewTextBoxColumn.Name = "StátDataGridViewTextBoxColumn"
        Me.StátDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZobrazitDataGridViewCheckBoxColumn1
        '
        Me.ZobrazitDataGridViewCheckBoxColumn1.DataPropertyName = "Zobrazit"
        Me.ZobrazitDataGridViewCheckBoxColumn1.FillWeight = 25.0!
        Me.ZobrazitDataGridViewCheckBoxColumn1.HeaderText = "ZO"
        Me.ZobrazitDataGridViewCheckBoxColumn1.MinimumWidth = 25
        Me.ZobrazitDataGridViewCheckBoxColumn1.Name = "ZobrazitDataGridViewCheckBoxColumn1"
        Me.ZobrazitDataGridViewCheckBoxColumn1.ToolTipText = "Zobrazit"
        Me.ZobrazitDataGridViewCheckBoxColumn1.Width = 25
        '
        'PoznámkaDataGridViewTextBoxColumn1
        '
        Me.PoznámkaDataGridViewTextBoxColumn1.DataPropertyName = "Poznámka"
        Me.PoznámkaDataGridViewTextBoxColumn1.HeaderText = "Poznámka"
        Me.PoznámkaDataGridViewTextBoxColumn1.Name = "PoznámkaDataGridViewTextBoxColumn1"
        Me.PoznámkaDataGridViewTextBoxColumn1.Visible = False
        '
        'TabHraDataGridView
        '
        Me.TabHraDataGridView.AllowUserToAddRows = False
        Me.TabHraDataGridView.AllowUserToDeleteRows = False
        Me.TabHraDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TabHraDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.TabHraDataGridView.AutoGenerateColumns = False
        Me.TabHraDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TabHraDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.TabHraDataGridView.ColumnHeadersHeight = 20
        Me.TabHraDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SoutěžDataGridViewTextBoxColumn, Me.ZobrazitDataGridViewCheckBoxColumn, Me.PoznámkaDataGridViewTextBoxColumn})
        Me.TabHraDataGridView.DataSource = Me.TabHraBindingSource
        Me.TabHraDataGridView.EnableHeadersVisualStyles = False
        Me.TabHraDataGridView.GridColor = System.Drawing.SystemColors.Window
        Me.TabHraDataGridView.Location = New System.Drawing.Point(-1, -1)
        Me.TabHraDataGridView.MultiSelect = False
        Me.TabHraDataGridView.Name = "TabHraDataGridView"
        Me.TabHraDataGridView.RowHeadersVisible = False
        Me.TabHraDataGridView.RowHeadersWidth = 10
        Me.TabHraDataGridView.RowTemplate.Height = 19
        Me.TabHraDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabHraDataGridView.Size = New System.Drawing.Size(175, 137)
        Me.TabHraDataGridView.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'SoutěžDataGridViewTextBoxColumn
        '
        Me.SoutěžDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SoutěžDataGridViewTextBoxColumn.DataPropertyName = "Soutěž"
        Me.SoutěžDataGridViewTextBoxColumn.HeaderText = "Soutěž"
        Me.SoutěžDataGridViewTextBoxColumn.Name = "SoutěžDataGridViewTextBoxColumn"
        Me.SoutěžDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZobrazitDataGridViewCheckBoxColumn
        '
        Me.ZobrazitDataGridViewCheckBoxColumn.DataPropertyName = "Zobrazit"
        Me.ZobrazitDataGridViewCheckBoxColumn.FillWeight = 25.0!
        Me.ZobrazitDataGridViewCheckBoxColumn.HeaderText = "ZO"
        Me.ZobrazitDataGridViewCheckBoxColumn.MinimumWidth = 25
        Me.ZobrazitDataGridViewCheckBoxColumn.Name = "ZobrazitDataGridViewCheckBoxColumn"
        Me.ZobrazitDataGridViewCheckBoxColumn.ToolTipText = "Zobrazit"
        Me.ZobrazitDataGridViewCheckBoxColumn.Width = 25
        '
        'PoznámkaDataGridViewTextBoxColumn
        '
        Me.PoznámkaDataGridViewTextBoxColumn.DataPropertyName = "Poznámka"
        Me.PoznámkaDataGridViewTextBoxColumn.HeaderText = "Poznámka"
        Me.PoznámkaDataGridViewTextBoxColumn.Name = "PoznámkaDataGridViewTextBoxColumn"
        Me.PoznámkaDataGridViewTextBoxColumn.Visible = False
        '
        'ToolStripTiketZaznam
        '
        Me.ToolStripTiketZaznam.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripTiketZaznam.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripTiketZaznam.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripTiketZaznam.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSoutez_Novy, Me.ToolStripSoutez_Delete, Me.ToolStripSeparator2, Me.ToolStripStat_Novy, Me.ToolStripStat_Delete, Me.ToolStripSeparator3, Me.ToolStripLiga_Novy, Me.ToolStripLiga_Delete})
        Me.ToolStripTiketZaznam.Location = New System.Drawing.Point(0, 409)
        Me.ToolStripTiketZaznam.Name = "ToolStripTiketZaznam"
        Me.ToolStripTiketZaznam.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripTiketZaznam.Size = New System.Drawing.Size(318, 25)
        Me.ToolStripTiketZaznam.TabIndex = 10
        Me.ToolStripTiketZaznam.Text = "ToolStrip2"
        '
        'ToolStripSoutez_Novy
        '
        Me.ToolStripSoutez_Novy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSoutez_Novy.Image = My.Resources.Resources._05Novy
        Me.ToolStripSoutez_Novy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSoutez_Novy.Name = "ToolStripSoutez_Novy"
        Me.ToolStripSoutez_Novy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripSoutez_Novy.Text = "Nová soutěž"
        Me.ToolStripSoutez_Novy.ToolTipText = "Nový záznam"
        '
        'ToolStripSoutez_Delete
        '
        Me.ToolStripSoutez_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSoutez_Delete.Image = My.Resources.Resources._06Delete
        Me.ToolStripSoutez_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSoutez_Delete.Name = "ToolStripSoutez_Delete"
        Me.ToolStripSoutez_Delete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripSoutez_Delete.Text = "Smazat soutěž"
        Me.ToolStripSoutez_Delete.ToolTipText = "Smazat záznam"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripStat_Novy
        '
        Me.ToolStripStat_Novy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripStat_Novy.Image = My.Resources.Resources._05Novy
        Me.ToolStripStat_Novy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripStat_Novy.Name = "ToolStripStat_Novy"
        Me.ToolStripStat_Novy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripStat_Novy.Text = "Nový stát"
        Me.ToolStripStat_Novy.ToolTipText = "Nový záznam"
        '
        'ToolStripStat_Delete
        '
        Me.ToolStripStat_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripStat_Delete.Image = My.Resources.Resources._06Delete
        Me.ToolStripStat_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripStat_Delete.Name = "ToolStripStat_Delete"
        Me.ToolStripStat_Delete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripStat_Delete.Text = "Smazat stát"
        Me.ToolStripStat_Delete.ToolTipText = "Smazat záznam"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLiga_Novy
        '
        Me.ToolStripLiga_Novy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLiga_Novy.Image = My.Resources.Resources._05Novy
        Me.ToolStripLiga_Novy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLiga_Novy.Name = "ToolStripLiga_Novy"
        Me.ToolStripLiga_Novy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripLiga_Novy.Text = "Nová liga"
        Me.ToolStripLiga_Novy.ToolTipText = "Nový záznam"
        '
        'ToolStripLiga_Delete
        '
        Me.ToolStripLiga_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLiga_Delete.Image = My.Resources.Resources._06Delete
        Me.ToolStripLiga_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLiga_Delete.Name = "ToolStripLiga_Delete"
        Me.ToolStripLiga_Delete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripLiga_Delete.Text = "Smazat ligu"
        Me.ToolStripLiga_Delete.ToolTipText = "Smazat záznam"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(324, 440)
        Me.Panel1.TabIndex = 2
        '
        'TabHraTableAdapter
        '
        Me.TabHraTableAdapter.ClearBeforeFill = True
        '
        'TabHraStátTableAdapter
        '
        Me.TabHraStátTableAdapter.ClearBeforeFill = True
        '
        'TabHraStátLigaTableAdapter
        '
        Me.TabHraStátLigaTableAdapter.ClearBeforeFill = True
        '
        'FormEditaceHra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(324, 440)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEditaceHra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Editace hry, státu a ligy"
        CType(Me.TabHraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TabHraStátLigaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabHraStátBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabHraDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripTiketZaznam.ResumeLayout(False)
        Me.ToolStripTiketZaznam.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
