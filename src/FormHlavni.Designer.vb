<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHlavni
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabTiketDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTiket_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTiket_Sazkovka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTiket_Sberna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTiket_Typ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTiket_Poznamka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenu_Tiket = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContexMenuTiket_NovyTiket = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabTiketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEvidenceTiketu = New Evidence_tiketu.DataSetEvidenceTiketu()
        Me.TabTiketZaznamDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenu_Zaznam = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContexMenuZaznam_NovyZaznam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContexMenuZaznam_Vyhra = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContexMenuZaznam_Prohra = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContexMenuZaznam_ZatimSeHraje = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabTiketZaznamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip_PocetTiketuAZaznamu = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatus_PocetZaznamu = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatus_FiltrJaky = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatus_FiltrPopis = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PanelTiket = New System.Windows.Forms.Panel()
        Me.ToolStripTiket = New System.Windows.Forms.ToolStrip()
        Me.ToolStripTiket_MoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTiket_MovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTiket_AktualniTiket = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripTiket_SoucetTiketu = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTiket_MoveNext = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTiket_MoveLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTiket_Soucet = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSoucetVProcentech = New System.Windows.Forms.ToolStripLabel()
        Me.PanelZaznam = New System.Windows.Forms.Panel()
        Me.ToolStripTiketZaznam = New System.Windows.Forms.ToolStrip()
        Me.ToolStripZaznam_MoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripZaznam_MovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripZaznam_AktualniZaznam = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripZaznam_SoucetZaznamu = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripZaznam_DalsiZaznam = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripZaznam_MoveLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip_NovyTiket = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip_NovyZaznam = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip_Report = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip_Nastaveni = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.VerzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.TabTiketTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
        Me.TabTiketZaznamTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter()
        CType(Me.TabTiketDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu_Tiket.SuspendLayout()
        CType(Me.TabTiketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTiketZaznamDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu_Zaznam.SuspendLayout()
        CType(Me.TabTiketZaznamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip_PocetTiketuAZaznamu.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.PanelTiket.SuspendLayout()
        Me.ToolStripTiket.SuspendLayout()
        Me.PanelZaznam.SuspendLayout()
        Me.ToolStripTiketZaznam.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabTiketDataGridView
        '
        Me.TabTiketDataGridView.AllowUserToAddRows = False
        Me.TabTiketDataGridView.AllowUserToDeleteRows = False
        Me.TabTiketDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TabTiketDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.TabTiketDataGridView.AutoGenerateColumns = False
        Me.TabTiketDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TabTiketDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TabTiketDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TabTiketDataGridView.ColumnHeadersHeight = 20
        Me.TabTiketDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTiket_ID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTiket_Sazkovka, Me.DataGridViewTiket_Sberna, Me.DataGridViewTiket_Typ, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTiket_Poznamka})
        Me.TabTiketDataGridView.ContextMenuStrip = Me.ContextMenu_Tiket
        Me.TabTiketDataGridView.DataSource = Me.TabTiketBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TabTiketDataGridView.DefaultCellStyle = DataGridViewCellStyle17
        Me.TabTiketDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabTiketDataGridView.EnableHeadersVisualStyles = False
        Me.TabTiketDataGridView.GridColor = System.Drawing.SystemColors.Window
        Me.TabTiketDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TabTiketDataGridView.MultiSelect = False
        Me.TabTiketDataGridView.Name = "TabTiketDataGridView"
        Me.TabTiketDataGridView.ReadOnly = True
        Me.TabTiketDataGridView.RowHeadersVisible = False
        Me.TabTiketDataGridView.RowHeadersWidth = 10
        Me.TabTiketDataGridView.RowTemplate.Height = 19
        Me.TabTiketDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabTiketDataGridView.Size = New System.Drawing.Size(686, 200)
        Me.TabTiketDataGridView.TabIndex = 1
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
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Datum"
        DataGridViewCellStyle13.Format = "d"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn2.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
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
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Celkový kurz"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn4.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Kurz"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Celkový kurz"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Vklad"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn5.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Vklad"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Vklad na tiket"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Zisk"
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn6.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Zisk"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Zisk"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Možná výhra"
        DataGridViewCellStyle12.Format = "N2"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn7.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "M. Výhra"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Možná výhra"
        Me.DataGridViewTextBoxColumn7.Width = 50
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
        'DataGridViewTiket_Poznamka
        '
        Me.DataGridViewTiket_Poznamka.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTiket_Poznamka.DataPropertyName = "Poznámka"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTiket_Poznamka.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTiket_Poznamka.HeaderText = "Poznámka"
        Me.DataGridViewTiket_Poznamka.Name = "DataGridViewTiket_Poznamka"
        Me.DataGridViewTiket_Poznamka.ReadOnly = True
        Me.DataGridViewTiket_Poznamka.ToolTipText = "Poznámka"
        '
        'ContextMenu_Tiket
        '
        Me.ContextMenu_Tiket.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContexMenuTiket_NovyTiket})
        Me.ContextMenu_Tiket.Name = "ContextMenu_Tiket"
        Me.ContextMenu_Tiket.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenu_Tiket.Size = New System.Drawing.Size(135, 26)
        '
        'ContexMenuTiket_NovyTiket
        '
        Me.ContexMenuTiket_NovyTiket.Image = My.Resources.Resources.tiket
        Me.ContexMenuTiket_NovyTiket.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ContexMenuTiket_NovyTiket.Name = "ContexMenuTiket_NovyTiket"
        Me.ContexMenuTiket_NovyTiket.Size = New System.Drawing.Size(134, 22)
        Me.ContexMenuTiket_NovyTiket.Text = "&Nový tiket"
        '
        'TabTiketBindingSource
        '
        Me.TabTiketBindingSource.DataMember = "tabTiket"
        Me.TabTiketBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'DataSetEvidenceTiketu
        '
        Me.DataSetEvidenceTiketu.DataSetName = "DataSetEvidenceTiketu"
        Me.DataSetEvidenceTiketu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabTiketZaznamDataGridView
        '
        Me.TabTiketZaznamDataGridView.AllowUserToAddRows = False
        Me.TabTiketZaznamDataGridView.AllowUserToDeleteRows = False
        Me.TabTiketZaznamDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TabTiketZaznamDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.TabTiketZaznamDataGridView.AutoGenerateColumns = False
        Me.TabTiketZaznamDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TabTiketZaznamDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TabTiketZaznamDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.TabTiketZaznamDataGridView.ColumnHeadersHeight = 20
        Me.TabTiketZaznamDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn25})
        Me.TabTiketZaznamDataGridView.ContextMenuStrip = Me.ContextMenu_Zaznam
        Me.TabTiketZaznamDataGridView.DataSource = Me.TabTiketZaznamBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TabTiketZaznamDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.TabTiketZaznamDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabTiketZaznamDataGridView.EnableHeadersVisualStyles = False
        Me.TabTiketZaznamDataGridView.GridColor = System.Drawing.SystemColors.Window
        Me.TabTiketZaznamDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TabTiketZaznamDataGridView.MultiSelect = False
        Me.TabTiketZaznamDataGridView.Name = "TabTiketZaznamDataGridView"
        Me.TabTiketZaznamDataGridView.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TabTiketZaznamDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.TabTiketZaznamDataGridView.RowHeadersVisible = False
        Me.TabTiketZaznamDataGridView.RowHeadersWidth = 10
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TabTiketZaznamDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.TabTiketZaznamDataGridView.RowTemplate.Height = 19
        Me.TabTiketZaznamDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabTiketZaznamDataGridView.Size = New System.Drawing.Size(686, 152)
        Me.TabTiketZaznamDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ID tiketu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ID tiketu"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Datum"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn15.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn15.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.ToolTipText = "Datum události"
        Me.DataGridViewTextBoxColumn15.Width = 50
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Domácí"
        Me.DataGridViewTextBoxColumn16.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn16.HeaderText = "Domácí"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.ToolTipText = "Domácí"
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Hosté"
        Me.DataGridViewTextBoxColumn17.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn17.HeaderText = "Hosté"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.ToolTipText = "Hosté"
        Me.DataGridViewTextBoxColumn17.Width = 50
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Skóre"
        Me.DataGridViewTextBoxColumn18.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn18.HeaderText = "Skóre"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.ToolTipText = "Skóre"
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Tip"
        Me.DataGridViewTextBoxColumn19.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn19.HeaderText = "Tip"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.ToolTipText = "Tip"
        Me.DataGridViewTextBoxColumn19.Width = 40
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Kurz"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn20.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn20.HeaderText = "Kurz"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.ToolTipText = "Kurz"
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Hra"
        Me.DataGridViewTextBoxColumn21.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "Hra"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.ToolTipText = "Hra"
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Země"
        Me.DataGridViewTextBoxColumn22.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn22.HeaderText = "Stát"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.ToolTipText = "Stát"
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Liga"
        Me.DataGridViewTextBoxColumn23.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn23.HeaderText = "Liga"
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.ToolTipText = "Liga"
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Kolo"
        Me.DataGridViewTextBoxColumn24.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn24.HeaderText = "Kolo"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.ToolTipText = "Kolo"
        Me.DataGridViewTextBoxColumn24.Width = 40
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Výhra"
        Me.DataGridViewCheckBoxColumn4.FillWeight = 25.0!
        Me.DataGridViewCheckBoxColumn4.HeaderText = "VY"
        Me.DataGridViewCheckBoxColumn4.MinimumWidth = 25
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.ToolTipText = "Výhra"
        Me.DataGridViewCheckBoxColumn4.Width = 25
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Prohra"
        Me.DataGridViewCheckBoxColumn5.FillWeight = 25.0!
        Me.DataGridViewCheckBoxColumn5.HeaderText = "PR"
        Me.DataGridViewCheckBoxColumn5.MinimumWidth = 25
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        Me.DataGridViewCheckBoxColumn5.ToolTipText = "Prohra"
        Me.DataGridViewCheckBoxColumn5.Width = 25
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Poznámka"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn25.HeaderText = "Poznámka"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.ToolTipText = "Poznámka"
        '
        'ContextMenu_Zaznam
        '
        Me.ContextMenu_Zaznam.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContexMenuZaznam_NovyZaznam, Me.ContexMenuZaznam_Vyhra, Me.ContexMenuZaznam_Prohra, Me.ContexMenuZaznam_ZatimSeHraje})
        Me.ContextMenu_Zaznam.Name = "ContextMenu_Zaznam"
        Me.ContextMenu_Zaznam.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenu_Zaznam.Size = New System.Drawing.Size(154, 92)
        '
        'ContexMenuZaznam_NovyZaznam
        '
        Me.ContexMenuZaznam_NovyZaznam.Image = My.Resources.Resources.zaznam
        Me.ContexMenuZaznam_NovyZaznam.Name = "ContexMenuZaznam_NovyZaznam"
        Me.ContexMenuZaznam_NovyZaznam.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_NovyZaznam.Text = "&Nový záznam"
        '
        'ContexMenuZaznam_Vyhra
        '
        Me.ContexMenuZaznam_Vyhra.Image = My.Resources.Resources.Check
        Me.ContexMenuZaznam_Vyhra.Name = "ContexMenuZaznam_Vyhra"
        Me.ContexMenuZaznam_Vyhra.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_Vyhra.Text = "Výhra"
        '
        'ContexMenuZaznam_Prohra
        '
        Me.ContexMenuZaznam_Prohra.Image = My.Resources.Resources.Error16
        Me.ContexMenuZaznam_Prohra.Name = "ContexMenuZaznam_Prohra"
        Me.ContexMenuZaznam_Prohra.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_Prohra.Text = "Prohra"
        '
        'ContexMenuZaznam_ZatimSeHraje
        '
        Me.ContexMenuZaznam_ZatimSeHraje.Image = My.Resources.Resources.Edit16
        Me.ContexMenuZaznam_ZatimSeHraje.Name = "ContexMenuZaznam_ZatimSeHraje"
        Me.ContexMenuZaznam_ZatimSeHraje.Size = New System.Drawing.Size(153, 22)
        Me.ContexMenuZaznam_ZatimSeHraje.Text = "Zatim se hraje"
        '
        'TabTiketZaznamBindingSource
        '
        Me.TabTiketZaznamBindingSource.DataMember = "tabTikettabTiketZaznam"
        Me.TabTiketZaznamBindingSource.DataSource = Me.TabTiketBindingSource
        '
        'StatusStrip_PocetTiketuAZaznamu
        '
        Me.StatusStrip_PocetTiketuAZaznamu.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip_PocetTiketuAZaznamu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatus_PocetZaznamu, Me.ToolStripStatus_FiltrJaky, Me.ToolStripStatus_FiltrPopis})
        Me.StatusStrip_PocetTiketuAZaznamu.Location = New System.Drawing.Point(0, 464)
        Me.StatusStrip_PocetTiketuAZaznamu.Name = "StatusStrip_PocetTiketuAZaznamu"
        Me.StatusStrip_PocetTiketuAZaznamu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusStrip_PocetTiketuAZaznamu.ShowItemToolTips = True
        Me.StatusStrip_PocetTiketuAZaznamu.Size = New System.Drawing.Size(692, 22)
        Me.StatusStrip_PocetTiketuAZaznamu.SizingGrip = False
        Me.StatusStrip_PocetTiketuAZaznamu.TabIndex = 2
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 52)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.PanelTiket)
        Me.SplitContainer1.Panel1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 0)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelZaznam)
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(2, 0, 2, 2)
        Me.SplitContainer1.Size = New System.Drawing.Size(692, 412)
        Me.SplitContainer1.SplitterDistance = 229
        Me.SplitContainer1.SplitterIncrement = 2
        Me.SplitContainer1.SplitterWidth = 2
        Me.SplitContainer1.TabIndex = 3
        '
        'PanelTiket
        '
        Me.PanelTiket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTiket.Controls.Add(Me.TabTiketDataGridView)
        Me.PanelTiket.Controls.Add(Me.ToolStripTiket)
        Me.PanelTiket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTiket.Location = New System.Drawing.Point(2, 2)
        Me.PanelTiket.Name = "PanelTiket"
        Me.PanelTiket.Size = New System.Drawing.Size(688, 227)
        Me.PanelTiket.TabIndex = 3
        '
        'ToolStripTiket
        '
        Me.ToolStripTiket.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripTiket.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripTiket.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripTiket.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTiket_MoveFirst, Me.ToolStripTiket_MovePrevious, Me.ToolStripSeparator2, Me.ToolStripTiket_AktualniTiket, Me.ToolStripTiket_SoucetTiketu, Me.ToolStripSeparator3, Me.ToolStripTiket_MoveNext, Me.ToolStripTiket_MoveLast, Me.ToolStripSeparator4, Me.ToolStripTiket_Soucet, Me.ToolStripSeparator7, Me.ToolStripSoucetVProcentech})
        Me.ToolStripTiket.Location = New System.Drawing.Point(0, 200)
        Me.ToolStripTiket.Name = "ToolStripTiket"
        Me.ToolStripTiket.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripTiket.Size = New System.Drawing.Size(686, 25)
        Me.ToolStripTiket.TabIndex = 2
        Me.ToolStripTiket.Text = "ToolStrip1"
        '
        'ToolStripTiket_MoveFirst
        '
        Me.ToolStripTiket_MoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripTiket_MoveFirst.Image = My.Resources.Resources._02prvni
        Me.ToolStripTiket_MoveFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripTiket_MoveFirst.Name = "ToolStripTiket_MoveFirst"
        Me.ToolStripTiket_MoveFirst.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripTiket_MoveFirst.Text = "ToolStripButton2"
        Me.ToolStripTiket_MoveFirst.ToolTipText = "První tiket"
        '
        'ToolStripTiket_MovePrevious
        '
        Me.ToolStripTiket_MovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripTiket_MovePrevious.Image = My.Resources.Resources._04predchozi
        Me.ToolStripTiket_MovePrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripTiket_MovePrevious.Name = "ToolStripTiket_MovePrevious"
        Me.ToolStripTiket_MovePrevious.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripTiket_MovePrevious.Text = "ToolStripButton1"
        Me.ToolStripTiket_MovePrevious.ToolTipText = "Předchozí tiket"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTiket_AktualniTiket
        '
        Me.ToolStripTiket_AktualniTiket.Name = "ToolStripTiket_AktualniTiket"
        Me.ToolStripTiket_AktualniTiket.Size = New System.Drawing.Size(40, 25)
        Me.ToolStripTiket_AktualniTiket.Text = "10"
        Me.ToolStripTiket_AktualniTiket.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripTiket_SoucetTiketu
        '
        Me.ToolStripTiket_SoucetTiketu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripTiket_SoucetTiketu.Name = "ToolStripTiket_SoucetTiketu"
        Me.ToolStripTiket_SoucetTiketu.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripTiket_SoucetTiketu.Text = "z 1050"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTiket_MoveNext
        '
        Me.ToolStripTiket_MoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripTiket_MoveNext.Image = My.Resources.Resources._03dalsi
        Me.ToolStripTiket_MoveNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripTiket_MoveNext.Name = "ToolStripTiket_MoveNext"
        Me.ToolStripTiket_MoveNext.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripTiket_MoveNext.Text = "ToolStripButton3"
        Me.ToolStripTiket_MoveNext.ToolTipText = "Další tiket"
        '
        'ToolStripTiket_MoveLast
        '
        Me.ToolStripTiket_MoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripTiket_MoveLast.Image = My.Resources.Resources._01posledni
        Me.ToolStripTiket_MoveLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripTiket_MoveLast.Name = "ToolStripTiket_MoveLast"
        Me.ToolStripTiket_MoveLast.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripTiket_MoveLast.Text = "ToolStripButton4"
        Me.ToolStripTiket_MoveLast.ToolTipText = "Poslední tiket"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTiket_Soucet
        '
        Me.ToolStripTiket_Soucet.BackColor = System.Drawing.Color.PaleGreen
        Me.ToolStripTiket_Soucet.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripTiket_Soucet.Name = "ToolStripTiket_Soucet"
        Me.ToolStripTiket_Soucet.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripTiket_Soucet.Text = "1.000.125,-"
        Me.ToolStripTiket_Soucet.ToolTipText = "Součet ze zobrazených dat"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSoucetVProcentech
        '
        Me.ToolStripSoucetVProcentech.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ToolStripSoucetVProcentech.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripSoucetVProcentech.Name = "ToolStripSoucetVProcentech"
        Me.ToolStripSoucetVProcentech.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripSoucetVProcentech.Text = "1.000.125,-"
        Me.ToolStripSoucetVProcentech.ToolTipText = "Součet ze zobrazených dat v %"
        '
        'PanelZaznam
        '
        Me.PanelZaznam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelZaznam.Controls.Add(Me.TabTiketZaznamDataGridView)
        Me.PanelZaznam.Controls.Add(Me.ToolStripTiketZaznam)
        Me.PanelZaznam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelZaznam.Location = New System.Drawing.Point(2, 0)
        Me.PanelZaznam.Name = "PanelZaznam"
        Me.PanelZaznam.Size = New System.Drawing.Size(688, 179)
        Me.PanelZaznam.TabIndex = 3
        '
        'ToolStripTiketZaznam
        '
        Me.ToolStripTiketZaznam.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripTiketZaznam.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripTiketZaznam.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripTiketZaznam.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripZaznam_MoveFirst, Me.ToolStripZaznam_MovePrevious, Me.ToolStripSeparator5, Me.ToolStripZaznam_AktualniZaznam, Me.ToolStripZaznam_SoucetZaznamu, Me.ToolStripSeparator6, Me.ToolStripZaznam_DalsiZaznam, Me.ToolStripZaznam_MoveLast})
        Me.ToolStripTiketZaznam.Location = New System.Drawing.Point(0, 152)
        Me.ToolStripTiketZaznam.Name = "ToolStripTiketZaznam"
        Me.ToolStripTiketZaznam.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripTiketZaznam.Size = New System.Drawing.Size(686, 25)
        Me.ToolStripTiketZaznam.TabIndex = 2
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_NovyTiket, Me.ToolStrip_NovyZaznam, Me.ToolStripSeparator1, Me.ToolStrip_Report, Me.ToolStripButton1, Me.ToolStripSeparator9, Me.ToolStrip_Nastaveni, Me.ToolStripDropDownButton1, Me.ToolStripSeparator8, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(692, 52)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStrip_NovyTiket
        '
        Me.ToolStrip_NovyTiket.Image = My.Resources.Resources.tiket
        Me.ToolStrip_NovyTiket.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_NovyTiket.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip_NovyTiket.Name = "ToolStrip_NovyTiket"
        Me.ToolStrip_NovyTiket.Size = New System.Drawing.Size(60, 49)
        Me.ToolStrip_NovyTiket.Text = "Nový tiket"
        Me.ToolStrip_NovyTiket.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStrip_NovyZaznam
        '
        Me.ToolStrip_NovyZaznam.Image = My.Resources.Resources.zaznam
        Me.ToolStrip_NovyZaznam.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_NovyZaznam.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip_NovyZaznam.Name = "ToolStrip_NovyZaznam"
        Me.ToolStrip_NovyZaznam.Size = New System.Drawing.Size(75, 49)
        Me.ToolStrip_NovyZaznam.Text = "Nový záznam"
        Me.ToolStrip_NovyZaznam.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStrip_Report
        '
        Me.ToolStrip_Report.Enabled = False
        Me.ToolStrip_Report.Image = My.Resources.Resources.Printer
        Me.ToolStrip_Report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_Report.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip_Report.Name = "ToolStrip_Report"
        Me.ToolStrip_Report.Size = New System.Drawing.Size(44, 49)
        Me.ToolStrip_Report.Text = "Report"
        Me.ToolStrip_Report.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Find
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 49)
        Me.ToolStripButton1.Text = "Filtr"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStrip_Nastaveni
        '
        Me.ToolStrip_Nastaveni.Image = My.Resources.Resources._09Option
        Me.ToolStrip_Nastaveni.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_Nastaveni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip_Nastaveni.Name = "ToolStrip_Nastaveni"
        Me.ToolStrip_Nastaveni.Size = New System.Drawing.Size(59, 49)
        Me.ToolStrip_Nastaveni.Text = "Nastavení"
        Me.ToolStrip_Nastaveni.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerzeToolStripMenuItem, Me.ToolStrip_About})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.Help
        Me.ToolStripDropDownButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.ShowDropDownArrow = False
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(36, 49)
        Me.ToolStripDropDownButton1.Text = "Help"
        Me.ToolStripDropDownButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'VerzeToolStripMenuItem
        '
        Me.VerzeToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.VerzeToolStripMenuItem.Name = "VerzeToolStripMenuItem"
        Me.VerzeToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.VerzeToolStripMenuItem.Text = "Verze"
        '
        'ToolStrip_About
        '
        Me.ToolStrip_About.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip_About.Name = "ToolStrip_About"
        Me.ToolStrip_About.Size = New System.Drawing.Size(114, 22)
        Me.ToolStrip_About.Text = "About"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources._Exit
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(40, 49)
        Me.ToolStripButton2.Text = "Konec"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TabTiketTableAdapter
        '
        Me.TabTiketTableAdapter.ClearBeforeFill = True
        '
        'TabTiketZaznamTableAdapter
        '
        Me.TabTiketZaznamTableAdapter.ClearBeforeFill = True
        '
        'FormHlavni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(692, 486)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip_PocetTiketuAZaznamu)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("WindowState", My.MySettings.Default, "FormHlavniWindowsState", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormHlavni"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evidence tiketu 0.90"
        Me.WindowState = My.MySettings.Default.FormHlavniWindowsState
        CType(Me.TabTiketDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_Tiket.ResumeLayout(False)
        CType(Me.TabTiketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTiketZaznamDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_Zaznam.ResumeLayout(False)
        CType(Me.TabTiketZaznamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip_PocetTiketuAZaznamu.ResumeLayout(False)
        Me.StatusStrip_PocetTiketuAZaznamu.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.PanelTiket.ResumeLayout(False)
        Me.PanelTiket.PerformLayout()
        Me.ToolStripTiket.ResumeLayout(False)
        Me.ToolStripTiket.PerformLayout()
        Me.PanelZaznam.ResumeLayout(False)
        Me.PanelZaznam.PerformLayout()
        Me.ToolStripTiketZaznam.ResumeLayout(False)
        Me.ToolStripTiketZaznam.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSetEvidenceTiketu As Evidence_tiketu.DataSetEvidenceTiketu
    Friend WithEvents TabTiketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTiketTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter
    Friend WithEvents TabTiketDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabTiketZaznamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTiketZaznamTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter
    Friend WithEvents TabTiketZaznamDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip_PocetTiketuAZaznamu As System.Windows.Forms.StatusStrip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripTiket As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripTiketZaznam As System.Windows.Forms.ToolStrip
    Friend WithEvents PanelTiket As System.Windows.Forms.Panel
    Friend WithEvents PanelZaznam As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStrip_NovyTiket As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTiket_Soucet As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip_Nastaveni As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTiket_MovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTiket_MoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTiket_AktualniTiket As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTiket_SoucetTiketu As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTiket_MoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTiket_MoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripZaznam_MoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripZaznam_MovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripZaznam_AktualniZaznam As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripZaznam_SoucetZaznamu As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripZaznam_DalsiZaznam As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripZaznam_MoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip_NovyZaznam As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenu_Zaznam As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContexMenuZaznam_Vyhra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContexMenuZaznam_Prohra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSoucetVProcentech As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ContexMenuZaznam_ZatimSeHraje As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContexMenuZaznam_NovyZaznam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenu_Tiket As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContexMenuTiket_NovyTiket As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTiket_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTiket_Sazkovka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTiket_Sberna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTiket_Typ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTiket_Poznamka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripStatus_PocetZaznamu As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatus_FiltrJaky As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatus_FiltrPopis As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip_Report As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents VerzeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip_About As System.Windows.Forms.ToolStripMenuItem

End Class
