<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditaceSazkovky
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
        Me.components = New System.ComponentModel.Container
        Dim ZobrazitLabel As System.Windows.Forms.Label
        Dim PoznámkaLabel As System.Windows.Forms.Label
        Dim Sázková_kancelářLabel As System.Windows.Forms.Label
        Dim WwwLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.WwwTextBox = New System.Windows.Forms.TextBox
        Me.TabSazkovaKancelarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEvidenceTiketu = New Evidence_tiketu.DataSetEvidenceTiketu
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabSazkovaKancelarSbernaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sázková_kancelářTextBox = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_Zobrazit = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox_Poznamka = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDSazkovéKancelářeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SběrnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZobrazitDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PoznámkaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabSazkovaKancelarDataGridView = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SázkováKancelářDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WwwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZobrazitDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PoznámkaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStripTiketZaznam = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_Novy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_Delete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSberna_Novy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSberna_Delete = New System.Windows.Forms.ToolStripButton
        Me.TabSazkovaKancelarTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarTableAdapter
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabSazkovaKancelarSbernaTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarSbernaTableAdapter
        ZobrazitLabel = New System.Windows.Forms.Label
        PoznámkaLabel = New System.Windows.Forms.Label
        Sázková_kancelářLabel = New System.Windows.Forms.Label
        WwwLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TabSazkovaKancelarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSazkovaKancelarSbernaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSazkovaKancelarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripTiketZaznam.SuspendLayout()
        Me.SuspendLayout()
        '
        'ZobrazitLabel
        '
        ZobrazitLabel.AutoSize = True
        ZobrazitLabel.Location = New System.Drawing.Point(184, 89)
        ZobrazitLabel.Name = "ZobrazitLabel"
        ZobrazitLabel.Size = New System.Drawing.Size(48, 13)
        ZobrazitLabel.TabIndex = 6
        ZobrazitLabel.Text = "Zobrazit:"
        '
        'PoznámkaLabel
        '
        PoznámkaLabel.AutoSize = True
        PoznámkaLabel.Location = New System.Drawing.Point(184, 112)
        PoznámkaLabel.Name = "PoznámkaLabel"
        PoznámkaLabel.Size = New System.Drawing.Size(60, 13)
        PoznámkaLabel.TabIndex = 8
        PoznámkaLabel.Text = "Poznámka:"
        '
        'Sázková_kancelářLabel
        '
        Sázková_kancelářLabel.AutoSize = True
        Sázková_kancelářLabel.Location = New System.Drawing.Point(184, 7)
        Sázková_kancelářLabel.Name = "Sázková_kancelářLabel"
        Sázková_kancelářLabel.Size = New System.Drawing.Size(97, 13)
        Sázková_kancelářLabel.TabIndex = 35
        Sázková_kancelářLabel.Text = "Sázková kancelář:"
        '
        'WwwLabel
        '
        WwwLabel.AutoSize = True
        WwwLabel.Location = New System.Drawing.Point(184, 46)
        WwwLabel.Name = "WwwLabel"
        WwwLabel.Size = New System.Drawing.Size(34, 13)
        WwwLabel.TabIndex = 36
        WwwLabel.Text = "www:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(184, 262)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(60, 13)
        Label2.TabIndex = 8
        Label2.Text = "Poznámka:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(184, 241)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(48, 13)
        Label3.TabIndex = 6
        Label3.Text = "Zobrazit:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(184, 198)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(44, 13)
        Label4.TabIndex = 35
        Label4.Text = "Sběrna:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(324, 361)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(WwwLabel)
        Me.Panel2.Controls.Add(Me.WwwTextBox)
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Sázková_kancelářLabel)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Me.Sázková_kancelářTextBox)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(ZobrazitLabel)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.CheckBox_Zobrazit)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(PoznámkaLabel)
        Me.Panel2.Controls.Add(Me.TextBox_Poznamka)
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.TabSazkovaKancelarDataGridView)
        Me.Panel2.Controls.Add(Me.ToolStripTiketZaznam)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 357)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(-2, 327)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 2)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label7"
        '
        'WwwTextBox
        '
        Me.WwwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabSazkovaKancelarBindingSource, "www", True))
        Me.WwwTextBox.Location = New System.Drawing.Point(181, 61)
        Me.WwwTextBox.MaxLength = 20
        Me.WwwTextBox.Name = "WwwTextBox"
        Me.WwwTextBox.Size = New System.Drawing.Size(130, 20)
        Me.WwwTextBox.TabIndex = 37
        '
        'TabSazkovaKancelarBindingSource
        '
        Me.TabSazkovaKancelarBindingSource.DataMember = "tabSazkovaKancelar"
        Me.TabSazkovaKancelarBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'DataSetEvidenceTiketu
        '
        Me.DataSetEvidenceTiketu.DataSetName = "DataSetEvidenceTiketu"
        Me.DataSetEvidenceTiketu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabSazkovaKancelarSbernaBindingSource, "Sběrna", True))
        Me.TextBox2.Location = New System.Drawing.Point(181, 213)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(132, 20)
        Me.TextBox2.TabIndex = 36
        '
        'TabSazkovaKancelarSbernaBindingSource
        '
        Me.TabSazkovaKancelarSbernaBindingSource.DataMember = "tabSazkovaKancelartabSazkovaKancelarSberna"
        Me.TabSazkovaKancelarSbernaBindingSource.DataSource = Me.TabSazkovaKancelarBindingSource
        '
        'Sázková_kancelářTextBox
        '
        Me.Sázková_kancelářTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabSazkovaKancelarBindingSource, "Sázková kancelář", True))
        Me.Sázková_kancelářTextBox.Location = New System.Drawing.Point(181, 22)
        Me.Sázková_kancelářTextBox.MaxLength = 20
        Me.Sázková_kancelářTextBox.Name = "Sázková_kancelářTextBox"
        Me.Sázková_kancelářTextBox.Size = New System.Drawing.Size(132, 20)
        Me.Sázková_kancelářTextBox.TabIndex = 36
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TabSazkovaKancelarSbernaBindingSource, "Zobrazit", True))
        Me.CheckBox1.Location = New System.Drawing.Point(238, 236)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(20, 24)
        Me.CheckBox1.TabIndex = 7
        '
        'CheckBox_Zobrazit
        '
        Me.CheckBox_Zobrazit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TabSazkovaKancelarBindingSource, "Zobrazit", True))
        Me.CheckBox_Zobrazit.Location = New System.Drawing.Point(238, 84)
        Me.CheckBox_Zobrazit.Name = "CheckBox_Zobrazit"
        Me.CheckBox_Zobrazit.Size = New System.Drawing.Size(20, 24)
        Me.CheckBox_Zobrazit.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabSazkovaKancelarSbernaBindingSource, "Poznámka", True))
        Me.TextBox1.Location = New System.Drawing.Point(181, 277)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(132, 47)
        Me.TextBox1.TabIndex = 9
        '
        'TextBox_Poznamka
        '
        Me.TextBox_Poznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabSazkovaKancelarBindingSource, "Poznámka", True))
        Me.TextBox_Poznamka.Location = New System.Drawing.Point(181, 127)
        Me.TextBox_Poznamka.Multiline = True
        Me.TextBox_Poznamka.Name = "TextBox_Poznamka"
        Me.TextBox_Poznamka.Size = New System.Drawing.Size(132, 61)
        Me.TextBox_Poznamka.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.ColumnHeadersHeight = 20
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.IDSazkovéKancelářeDataGridViewTextBoxColumn, Me.SběrnaDataGridViewTextBoxColumn, Me.ZobrazitDataGridViewCheckBoxColumn1, Me.PoznámkaDataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.TabSazkovaKancelarSbernaBindingSource
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.Window
        Me.DataGridView1.Location = New System.Drawing.Point(-1, 191)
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
        'IDSazkovéKancelářeDataGridViewTextBoxColumn
        '
        Me.IDSazkovéKancelářeDataGridViewTextBoxColumn.DataPropertyName = "ID Sazkové kanceláře"
        Me.IDSazkovéKancelářeDataGridViewTextBoxColumn.HeaderText = "ID Sazkové kanceláře"
        Me.IDSazkovéKancelářeDataGridViewTextBoxColumn.Name = "IDSazkovéKancelářeDataGridViewTextBoxColumn"
        Me.IDSazkovéKancelářeDataGridViewTextBoxColumn.Visible = False
        '
        'SběrnaDataGridViewTextBoxColumn
        '
        Me.SběrnaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SběrnaDataGridViewTextBoxColumn.DataPropertyName = "Sběrna"
        Me.SběrnaDataGridViewTextBoxColumn.HeaderText = "Sběrna"
        Me.SběrnaDataGridViewTextBoxColumn.Name = "SběrnaDataGridViewTextBoxColumn"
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
        'TabSazkovaKancelarDataGridView
        '
        Me.TabSazkovaKancelarDataGridView.AllowUserToAddRows = False
        Me.TabSazkovaKancelarDataGridView.AllowUserToDeleteRows = False
        Me.TabSazkovaKancelarDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TabSazkovaKancelarDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TabSazkovaKancelarDataGridView.AutoGenerateColumns = False
        Me.TabSazkovaKancelarDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TabSazkovaKancelarDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TabSazkovaKancelarDataGridView.ColumnHeadersHeight = 20
        Me.TabSazkovaKancelarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SázkováKancelářDataGridViewTextBoxColumn, Me.WwwDataGridViewTextBoxColumn, Me.ZobrazitDataGridViewCheckBoxColumn, Me.PoznámkaDataGridViewTextBoxColumn})
        Me.TabSazkovaKancelarDataGridView.DataSource = Me.TabSazkovaKancelarBindingSource
        Me.TabSazkovaKancelarDataGridView.EnableHeadersVisualStyles = False
        Me.TabSazkovaKancelarDataGridView.GridColor = System.Drawing.SystemColors.Window
        Me.TabSazkovaKancelarDataGridView.Location = New System.Drawing.Point(-1, -1)
        Me.TabSazkovaKancelarDataGridView.MultiSelect = False
        Me.TabSazkovaKancelarDataGridView.Name = "TabSazkovaKancelarDataGridView"
        Me.TabSazkovaKancelarDataGridView.RowHeadersVisible = False
        Me.TabSazkovaKancelarDataGridView.RowHeadersWidth = 10
        Me.TabSazkovaKancelarDataGridView.RowTemplate.Height = 19
        Me.TabSazkovaKancelarDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabSazkovaKancelarDataGridView.Size = New System.Drawing.Size(175, 193)
        Me.TabSazkovaKancelarDataGridView.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'SázkováKancelářDataGridViewTextBoxColumn
        '
        Me.SázkováKancelářDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SázkováKancelářDataGridViewTextBoxColumn.DataPropertyName = "Sázková kancelář"
        Me.SázkováKancelářDataGridViewTextBoxColumn.HeaderText = "Sázková kancelář"
        Me.SázkováKancelářDataGridViewTextBoxColumn.Name = "SázkováKancelářDataGridViewTextBoxColumn"
        '
        'WwwDataGridViewTextBoxColumn
        '
        Me.WwwDataGridViewTextBoxColumn.DataPropertyName = "www"
        Me.WwwDataGridViewTextBoxColumn.HeaderText = "www"
        Me.WwwDataGridViewTextBoxColumn.Name = "WwwDataGridViewTextBoxColumn"
        Me.WwwDataGridViewTextBoxColumn.Visible = False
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
        Me.ToolStripTiketZaznam.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.ToolStripButton_Novy, Me.ToolStripButton_Delete, Me.ToolStripSeparator2, Me.ToolStripSberna_Novy, Me.ToolStripSberna_Delete})
        Me.ToolStripTiketZaznam.Location = New System.Drawing.Point(0, 330)
        Me.ToolStripTiketZaznam.Name = "ToolStripTiketZaznam"
        Me.ToolStripTiketZaznam.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripTiketZaznam.Size = New System.Drawing.Size(318, 25)
        Me.ToolStripTiketZaznam.TabIndex = 10
        Me.ToolStripTiketZaznam.Text = "ToolStrip2"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Novy
        '
        Me.ToolStripButton_Novy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Novy.Image = My.Resources.Resources._05Novy
        Me.ToolStripButton_Novy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Novy.Name = "ToolStripButton_Novy"
        Me.ToolStripButton_Novy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Novy.Text = "Nový záznam"
        Me.ToolStripButton_Novy.ToolTipText = "Nová sázková kancelář"
        '
        'ToolStripButton_Delete
        '
        Me.ToolStripButton_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Delete.Image = My.Resources.Resources._06Delete
        Me.ToolStripButton_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Delete.Name = "ToolStripButton_Delete"
        Me.ToolStripButton_Delete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Delete.Text = "ToolStripButton1"
        Me.ToolStripButton_Delete.ToolTipText = "Smazat sázkovou kancelář"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSberna_Novy
        '
        Me.ToolStripSberna_Novy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSberna_Novy.Image = My.Resources.Resources._05Novy
        Me.ToolStripSberna_Novy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSberna_Novy.Name = "ToolStripSberna_Novy"
        Me.ToolStripSberna_Novy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripSberna_Novy.Text = "Nový záznam"
        Me.ToolStripSberna_Novy.ToolTipText = "Nová sběrna"
        '
        'ToolStripSberna_Delete
        '
        Me.ToolStripSberna_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSberna_Delete.Image = My.Resources.Resources._06Delete
        Me.ToolStripSberna_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSberna_Delete.Name = "ToolStripSberna_Delete"
        Me.ToolStripSberna_Delete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripSberna_Delete.Text = "ToolStripButton1"
        Me.ToolStripSberna_Delete.ToolTipText = "Smazat sběrnu"
        '
        'TabSazkovaKancelarTableAdapter
        '
        Me.TabSazkovaKancelarTableAdapter.ClearBeforeFill = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(4, 196)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(320, 2)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Label7"
        '
        'TabSazkovaKancelarSbernaTableAdapter
        '
        Me.TabSazkovaKancelarSbernaTableAdapter.ClearBeforeFill = True
        '
        'FormEditaceSazkovky
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(324, 361)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEditaceSazkovky"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Editace sázkové kanceláře"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TabSazkovaKancelarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSazkovaKancelarSbernaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSazkovaKancelarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripTiketZaznam.ResumeLayout(False)
        Me.ToolStripTiketZaznam.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Zobrazit As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Poznamka As System.Windows.Forms.TextBox
    Friend WithEvents TabSazkovaKancelarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripTiketZaznam As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Novy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Delete As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataSetEvidenceTiketu As Evidence_tiketu.DataSetEvidenceTiketu
    Friend WithEvents TabSazkovaKancelarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabSazkovaKancelarTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarTableAdapter
    Friend WithEvents WwwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sázková_kancelářTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SázkováKancelářDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WwwDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZobrazitDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoznámkaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabSazkovaKancelarSbernaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabSazkovaKancelarSbernaTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarSbernaTableAdapter
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDSazkovéKancelářeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SběrnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZobrazitDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoznámkaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSberna_Novy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSberna_Delete As System.Windows.Forms.ToolStripButton
End Class
