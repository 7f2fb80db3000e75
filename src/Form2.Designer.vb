<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim IDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.DataSetEvidenceTiketu = New Evidence_tiketu.DataSetEvidenceTiketu
        Me.TabTiketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabTiketTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.StatusStrip_PocetTiketuAZaznamu = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatus_PocetZaznamu = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatus_FiltrJaky = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatus_FiltrPopis = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabSerieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabSerieTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter
        Me.DataGridViewTiket_Poznamka = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTiket_Typ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTiket_Sberna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTiket_Sazkovka = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTiket_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabTiketDataGridView = New System.Windows.Forms.DataGridView
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripTiketZaznam = New System.Windows.Forms.ToolStrip
        Me.ToolStripZaznam_MoveFirst = New System.Windows.Forms.ToolStripButton
        Me.ToolStripZaznam_MovePrevious = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripZaznam_AktualniZaznam = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripZaznam_SoucetZaznamu = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripZaznam_DalsiZaznam = New System.Windows.Forms.ToolStripButton
        Me.ToolStripZaznam_MoveLast = New System.Windows.Forms.ToolStripButton
        Me.ContextMenu_Zaznam = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContexMenuZaznam_NovyZaznam = New System.Windows.Forms.ToolStripMenuItem
        Me.ContexMenuZaznam_Vyhra = New System.Windows.Forms.ToolStripMenuItem
        Me.ContexMenuZaznam_Prohra = New System.Windows.Forms.ToolStripMenuItem
        Me.ContexMenuZaznam_ZatimSeHraje = New System.Windows.Forms.ToolStripMenuItem
        IDLabel = New System.Windows.Forms.Label
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTiketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip_PocetTiketuAZaznamu.SuspendLayout()
        CType(Me.TabSerieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTiketDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStripTiketZaznam.SuspendLayout()
        Me.ContextMenu_Zaznam.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(87, 88)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'DataSetEvidenceTiketu
        '
        Me.DataSetEvidenceTiketu.DataSetName = "DataSetEvidenceTiketu"
        Me.DataSetEvidenceTiketu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabTiketBindingSource
        '
        Me.TabTiketBindingSource.DataMember = "tabTiket"
        Me.TabTiketBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'TabTiketTableAdapter
        '
        Me.TabTiketTableAdapter.ClearBeforeFill = True
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabTiketBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(114, 85)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 2
        '
        'StatusStrip_PocetTiketuAZaznamu
        '
        Me.StatusStrip_PocetTiketuAZaznamu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusStrip_PocetTiketuAZaznamu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatus_PocetZaznamu, Me.ToolStripStatus_FiltrJaky, Me.ToolStripStatus_FiltrPopis})
        Me.StatusStrip_PocetTiketuAZaznamu.Location = New System.Drawing.Point(0, 339)
        Me.StatusStrip_PocetTiketuAZaznamu.Name = "StatusStrip_PocetTiketuAZaznamu"
        Me.StatusStrip_PocetTiketuAZaznamu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusStrip_PocetTiketuAZaznamu.ShowItemToolTips = True
        Me.StatusStrip_PocetTiketuAZaznamu.Size = New System.Drawing.Size(562, 22)
        Me.StatusStrip_PocetTiketuAZaznamu.SizingGrip = False
        Me.StatusStrip_PocetTiketuAZaznamu.TabIndex = 12
        Me.StatusStrip_PocetTiketuAZaznamu.Text = "StatusStrip1"
        '
        'ToolStripStatus_PocetZaznamu
        '
        Me.ToolStripStatus_PocetZaznamu.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatus_PocetZaznamu.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatus_PocetZaznamu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripStatus_PocetZaznamu.Name = "ToolStripStatus_PocetZaznamu"
        Me.ToolStripStatus_PocetZaznamu.Size = New System.Drawing.Size(27, 17)
        Me.ToolStripStatus_PocetZaznamu.Text = "1/1"
        Me.ToolStripStatus_PocetZaznamu.ToolTipText = "Celkový počet tiketů/Celkový počet záznamů"
        '
        'ToolStripStatus_FiltrJaky
        '
        Me.ToolStripStatus_FiltrJaky.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatus_FiltrJaky.Name = "ToolStripStatus_FiltrJaky"
        Me.ToolStripStatus_FiltrJaky.Size = New System.Drawing.Size(79, 17)
        Me.ToolStripStatus_FiltrJaky.Text = "Filtr neaktivní:"
        '
        'ToolStripStatus_FiltrPopis
        '
        Me.ToolStripStatus_FiltrPopis.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatus_FiltrPopis.Name = "ToolStripStatus_FiltrPopis"
        Me.ToolStripStatus_FiltrPopis.Size = New System.Drawing.Size(36, 17)
        Me.ToolStripStatus_FiltrPopis.Text = "Popis"
        Me.ToolStripStatus_FiltrPopis.ToolTipText = "Popis"
        '
        'TabSerieBindingSource
        '
        Me.TabSerieBindingSource.DataMember = "tabSerie"
        Me.TabSerieBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'TabSerieTableAdapter
        '
        Me.TabSerieTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTiket_Poznamka
        '
        Me.DataGridViewTiket_Poznamka.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTiket_Poznamka.DataPropertyName = "Poznámka"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTiket_Poznamka.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTiket_Poznamka.HeaderText = "Poznámka"
        Me.DataGridViewTiket_Poznamka.Name = "DataGridViewTiket_Poznamka"
        Me.DataGridViewTiket_Poznamka.ReadOnly = True
        Me.DataGridViewTiket_Poznamka.ToolTipText = "Poznámka"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Sortace"
        Me.DataGridViewCheckBoxColumn3.FillWeight = 35.0!
        Me.DataGridViewCheckBoxColumn3.HeaderText = "SO"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.ToolTipText = "Sortace"
        Me.DataGridViewCheckBoxColumn3.Visible = False
        Me.DataGridViewCheckBoxColumn3.Width = 35
        '
        'DataGridViewTiket_Typ
        '
        Me.DataGridViewTiket_Typ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTiket_Typ.DataPropertyName = "Typ sázky"
        Me.DataGridViewTiket_Typ.FillWeight = 40.0!
        Me.DataGridViewTiket_Typ.HeaderText = "Typ"
        Me.DataGridViewTiket_Typ.MinimumWidth = 50
        Me.DataGridViewTiket_Typ.Name = "DataGridViewTiket_Typ"
        Me.DataGridViewTiket_Typ.ReadOnly = True
        Me.DataGridViewTiket_Typ.ToolTipText = "Typ sázky"
        Me.DataGridViewTiket_Typ.Width = 50
        '
        'DataGridViewTiket_Sberna
        '
        Me.DataGridViewTiket_Sberna.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTiket_Sberna.DataPropertyName = "Sběrna"
        Me.DataGridViewTiket_Sberna.FillWeight = 40.0!
        Me.DataGridViewTiket_Sberna.HeaderText = "Sběrna"
        Me.DataGridViewTiket_Sberna.MinimumWidth = 50
        Me.DataGridViewTiket_Sberna.Name = "DataGridViewTiket_Sberna"
        Me.DataGridViewTiket_Sberna.ReadOnly = True
        Me.DataGridViewTiket_Sberna.ToolTipText = "Sběrna"
        Me.DataGridViewTiket_Sberna.Width = 50
        '
        'DataGridViewTiket_Sazkovka
        '
        Me.DataGridViewTiket_Sazkovka.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTiket_Sazkovka.DataPropertyName = "Sázková kancelář"
        Me.DataGridViewTiket_Sazkovka.FillWeight = 40.0!
        Me.DataGridViewTiket_Sazkovka.HeaderText = "Sázk. kanc."
        Me.DataGridViewTiket_Sazkovka.MinimumWidth = 50
        Me.DataGridViewTiket_Sazkovka.Name = "DataGridViewTiket_Sazkovka"
        Me.DataGridViewTiket_Sazkovka.ReadOnly = True
        Me.DataGridViewTiket_Sazkovka.ToolTipText = "Sázková kancelář"
        Me.DataGridViewTiket_Sazkovka.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Série"
        Me.DataGridViewTextBoxColumn8.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Série"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Označení série tiketu"
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "MP"
        Me.DataGridViewCheckBoxColumn2.FillWeight = 25.0!
        Me.DataGridViewCheckBoxColumn2.HeaderText = "MP"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.ToolTipText = "Manipulační poplatek"
        Me.DataGridViewCheckBoxColumn2.Width = 25
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Dohráno"
        Me.DataGridViewCheckBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "DO"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.ToolTipText = "Dohráno"
        Me.DataGridViewCheckBoxColumn1.Width = 25
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Možná výhra"
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "M. Výhra"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Možná výhra"
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Zisk"
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Zisk"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Zisk"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Vklad"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Vklad"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Vklad na tiket"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Celkový kurz"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn4.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Kurz"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Celkový kurz"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Popis"
        Me.DataGridViewTextBoxColumn3.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Popis"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.ToolTipText = "Popis tiketu"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Datum"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTiket_ID
        '
        Me.DataGridViewTiket_ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTiket_ID.DataPropertyName = "ID"
        Me.DataGridViewTiket_ID.HeaderText = "ID"
        Me.DataGridViewTiket_ID.Name = "DataGridViewTiket_ID"
        Me.DataGridViewTiket_ID.ReadOnly = True
        Me.DataGridViewTiket_ID.Visible = False
        Me.DataGridViewTiket_ID.Width = 5
        '
        'TabTiketDataGridView
        '
        Me.TabTiketDataGridView.AllowUserToAddRows = False
        Me.TabTiketDataGridView.AllowUserToDeleteRows = False
        Me.TabTiketDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TabTiketDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TabTiketDataGridView.AutoGenerateColumns = False
        Me.TabTiketDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TabTiketDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TabTiketDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.TabTiketDataGridView.ColumnHeadersHeight = 20
        Me.TabTiketDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTiket_ID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTiket_Sazkovka, Me.DataGridViewTiket_Sberna, Me.DataGridViewTiket_Typ, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTiket_Poznamka})
        Me.TabTiketDataGridView.DataSource = Me.TabTiketBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TabTiketDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.TabTiketDataGridView.EnableHeadersVisualStyles = False
        Me.TabTiketDataGridView.GridColor = System.Drawing.SystemColors.Window
        Me.TabTiketDataGridView.Location = New System.Drawing.Point(2, 55)
        Me.TabTiketDataGridView.MultiSelect = False
        Me.TabTiketDataGridView.Name = "TabTiketDataGridView"
        Me.TabTiketDataGridView.ReadOnly = True
        Me.TabTiketDataGridView.RowHeadersVisible = False
        Me.TabTiketDataGridView.RowHeadersWidth = 10
        Me.TabTiketDataGridView.RowTemplate.Height = 19
        Me.TabTiketDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabTiketDataGridView.Size = New System.Drawing.Size(556, 265)
        Me.TabTiketDataGridView.TabIndex = 14
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.tiket
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(60, 49)
        Me.ToolStripButton2.Text = "Nový tiket"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.zaznam
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(75, 49)
        Me.ToolStripButton5.Text = "Nový záznam"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.Printer
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(44, 49)
        Me.ToolStripButton6.Text = "Report"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.Find
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 49)
        Me.ToolStripButton7.Text = "Filtr"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources._09Option
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(59, 49)
        Me.ToolStripButton8.Text = "Nastavení"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.Help
        Me.ToolStripDropDownButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.ShowDropDownArrow = False
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(36, 49)
        Me.ToolStripDropDownButton1.Text = "Help"
        Me.ToolStripDropDownButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem1.Text = "Verze"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem2.Text = "About"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources._Exit
        Me.ToolStripButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(40, 49)
        Me.ToolStripButton9.Text = "Konec"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator3, Me.ToolStripButton8, Me.ToolStripDropDownButton1, Me.ToolStripSeparator4, Me.ToolStripButton9})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(562, 52)
        Me.ToolStrip2.TabIndex = 17
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripTiketZaznam
        '
        Me.ToolStripTiketZaznam.AutoSize = False
        Me.ToolStripTiketZaznam.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripTiketZaznam.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripTiketZaznam.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripTiketZaznam.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripZaznam_MoveFirst, Me.ToolStripZaznam_MovePrevious, Me.ToolStripSeparator5, Me.ToolStripZaznam_AktualniZaznam, Me.ToolStripZaznam_SoucetZaznamu, Me.ToolStripSeparator6, Me.ToolStripZaznam_DalsiZaznam, Me.ToolStripZaznam_MoveLast})
        Me.ToolStripTiketZaznam.Location = New System.Drawing.Point(0, 310)
        Me.ToolStripTiketZaznam.Name = "ToolStripTiketZaznam"
        Me.ToolStripTiketZaznam.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripTiketZaznam.Size = New System.Drawing.Size(558, 25)
        Me.ToolStripTiketZaznam.TabIndex = 18
        Me.ToolStripTiketZaznam.Text = "ToolStrip2"
        '
        'ToolStripZaznam_MoveFirst
        '
        Me.ToolStripZaznam_MoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripZaznam_MoveFirst.Image = My.Resources.Resources._02prvni
        Me.ToolStripZaznam_MoveFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripZaznam_MoveFirst.Name = "ToolStripZaznam_MoveFirst"
        Me.ToolStripZaznam_MoveFirst.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripZaznam_MoveFirst.Text = "ToolStripButton1"
        Me.ToolStripZaznam_MoveFirst.ToolTipText = "První záznam"
        '
        'ToolStripZaznam_MovePrevious
        '
        Me.ToolStripZaznam_MovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripZaznam_MovePrevious.Image = My.Resources.Resources._04predchozi
        Me.ToolStripZaznam_MovePrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripZaznam_MovePrevious.Name = "ToolStripZaznam_MovePrevious"
        Me.ToolStripZaznam_MovePrevious.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripZaznam_MovePrevious.Text = "ToolStripButton2"
        Me.ToolStripZaznam_MovePrevious.ToolTipText = "Předchozí záznam"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripZaznam_AktualniZaznam
        '
        Me.ToolStripZaznam_AktualniZaznam.Name = "ToolStripZaznam_AktualniZaznam"
        Me.ToolStripZaznam_AktualniZaznam.Size = New System.Drawing.Size(40, 25)
        '
        'ToolStripZaznam_SoucetZaznamu
        '
        Me.ToolStripZaznam_SoucetZaznamu.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripZaznam_SoucetZaznamu.Name = "ToolStripZaznam_SoucetZaznamu"
        Me.ToolStripZaznam_SoucetZaznamu.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripZaznam_SoucetZaznamu.Text = "z 1050"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripZaznam_DalsiZaznam
        '
        Me.ToolStripZaznam_DalsiZaznam.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripZaznam_DalsiZaznam.Image = My.Resources.Resources._03dalsi
        Me.ToolStripZaznam_DalsiZaznam.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripZaznam_DalsiZaznam.Name = "ToolStripZaznam_DalsiZaznam"
        Me.ToolStripZaznam_DalsiZaznam.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripZaznam_DalsiZaznam.Text = "ToolStripButton3"
        Me.ToolStripZaznam_DalsiZaznam.ToolTipText = "Další záznam"
        '
        'ToolStripZaznam_MoveLast
        '
        Me.ToolStripZaznam_MoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripZaznam_MoveLast.Image = My.Resources.Resources._01posledni
        Me.ToolStripZaznam_MoveLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripZaznam_MoveLast.Name = "ToolStripZaznam_MoveLast"
        Me.ToolStripZaznam_MoveLast.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripZaznam_MoveLast.Text = "ToolStripButton4"
        Me.ToolStripZaznam_MoveLast.ToolTipText = "Poslední záznam"
        '
        'ContextMenu_Zaznam
        '
        Me.ContextMenu_Zaznam.AllowDrop = True
        Me.ContextMenu_Zaznam.AllowMerge = False
        Me.ContextMenu_Zaznam.AutoClose = False
        Me.ContextMenu_Zaznam.BackColor = System.Drawing.SystemColors.Control
        Me.ContextMenu_Zaznam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenu_Zaznam.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContexMenuZaznam_NovyZaznam, Me.ContexMenuZaznam_Vyhra, Me.ContexMenuZaznam_Prohra, Me.ContexMenuZaznam_ZatimSeHraje})
        Me.ContextMenu_Zaznam.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ContextMenu_Zaznam.Name = "ContextMenu_Zaznam"
        Me.ContextMenu_Zaznam.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenu_Zaznam.Size = New System.Drawing.Size(154, 114)
        '
        'ContexMenuZaznam_NovyZaznam
        '
        Me.ContexMenuZaznam_NovyZaznam.AutoSize = False
        Me.ContexMenuZaznam_NovyZaznam.AutoToolTip = True
        Me.ContexMenuZaznam_NovyZaznam.CheckOnClick = True
        Me.ContexMenuZaznam_NovyZaznam.Image = My.Resources.Resources.tiket
        Me.ContexMenuZaznam_NovyZaznam.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ContexMenuZaznam_NovyZaznam.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ContexMenuZaznam_NovyZaznam.Margin = New System.Windows.Forms.Padding(-1, 0, 0, 0)
        Me.ContexMenuZaznam_NovyZaznam.Name = "ContexMenuZaznam_NovyZaznam"
        Me.ContexMenuZaznam_NovyZaznam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContexMenuZaznam_NovyZaznam.RightToLeftAutoMirrorImage = True
        Me.ContexMenuZaznam_NovyZaznam.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_NovyZaznam.Text = "&Nový záznam"
        Me.ContexMenuZaznam_NovyZaznam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ContexMenuZaznam_NovyZaznam.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ContexMenuZaznam_Vyhra
        '
        Me.ContexMenuZaznam_Vyhra.Image = CType(resources.GetObject("ContexMenuZaznam_Vyhra.Image"), System.Drawing.Image)
        Me.ContexMenuZaznam_Vyhra.Name = "ContexMenuZaznam_Vyhra"
        Me.ContexMenuZaznam_Vyhra.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_Vyhra.Text = "Výhra"
        '
        'ContexMenuZaznam_Prohra
        '
        Me.ContexMenuZaznam_Prohra.Image = CType(resources.GetObject("ContexMenuZaznam_Prohra.Image"), System.Drawing.Image)
        Me.ContexMenuZaznam_Prohra.Name = "ContexMenuZaznam_Prohra"
        Me.ContexMenuZaznam_Prohra.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_Prohra.Text = "Prohra"
        '
        'ContexMenuZaznam_ZatimSeHraje
        '
        Me.ContexMenuZaznam_ZatimSeHraje.Image = CType(resources.GetObject("ContexMenuZaznam_ZatimSeHraje.Image"), System.Drawing.Image)
        Me.ContexMenuZaznam_ZatimSeHraje.Name = "ContexMenuZaznam_ZatimSeHraje"
        Me.ContexMenuZaznam_ZatimSeHraje.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_ZatimSeHraje.Text = "Zatim se hraje"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(562, 361)
        Me.Controls.Add(Me.ToolStripTiketZaznam)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.TabTiketDataGridView)
        Me.Controls.Add(Me.StatusStrip_PocetTiketuAZaznamu)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTiketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip_PocetTiketuAZaznamu.ResumeLayout(False)
        Me.StatusStrip_PocetTiketuAZaznamu.PerformLayout()
        CType(Me.TabSerieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTiketDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStripTiketZaznam.ResumeLayout(False)
        Me.ToolStripTiketZaznam.PerformLayout()
        Me.ContextMenu_Zaznam.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSetEvidenceTiketu As Evidence_tiketu.DataSetEvidenceTiketu
    Friend WithEvents TabTiketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTiketTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip_PocetTiketuAZaznamu As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatus_PocetZaznamu As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatus_FiltrJaky As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatus_FiltrPopis As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabSerieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabSerieTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter
    Friend WithEvents DataGridViewTiket_Poznamka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTiket_Typ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTiket_Sberna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTiket_Sazkovka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTiket_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabTiketDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripTiketZaznam As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripZaznam_MoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripZaznam_MovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripZaznam_AktualniZaznam As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripZaznam_SoucetZaznamu As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripZaznam_DalsiZaznam As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripZaznam_MoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenu_Zaznam As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContexMenuZaznam_NovyZaznam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContexMenuZaznam_Vyhra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContexMenuZaznam_Prohra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContexMenuZaznam_ZatimSeHraje As System.Windows.Forms.ToolStripMenuItem
End Class
