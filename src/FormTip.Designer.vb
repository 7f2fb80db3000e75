<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTip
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TipLabel As System.Windows.Forms.Label
        Dim ZobrazitLabel As System.Windows.Forms.Label
        Dim PoznámkaLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_Tip = New System.Windows.Forms.TextBox()
        Me.TabTipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEvidenceTiketu = New Evidence_tiketu.DataSetEvidenceTiketu()
        Me.CheckBox_Zobrazit = New System.Windows.Forms.CheckBox()
        Me.TextBox_Poznamka = New System.Windows.Forms.TextBox()
        Me.TabTipDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZobrazitDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PoznámkaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStripTiketZaznam = New System.Windows.Forms.ToolStrip()
        Me.ToolStripZaznam_MoveFirst = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripZaznam_MovePrevious = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripZaznam_Aktualni = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripZaznam_Soucet = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripZaznam_DalsiZaznam = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripZaznam_MoveLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Novy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Delete = New System.Windows.Forms.ToolStripButton()
        Me.TabTipTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTipTableAdapter()
        TipLabel = New System.Windows.Forms.Label()
        ZobrazitLabel = New System.Windows.Forms.Label()
        PoznámkaLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TabTipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTipDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripTiketZaznam.SuspendLayout()
        Me.SuspendLayout()
        '
        'TipLabel
        '
        TipLabel.AutoSize = True
        TipLabel.Location = New System.Drawing.Point(184, 7)
        TipLabel.Name = "TipLabel"
        TipLabel.Size = New System.Drawing.Size(25, 13)
        TipLabel.TabIndex = 4
        TipLabel.Text = "Tip:"
        '
        'ZobrazitLabel
        '
        ZobrazitLabel.AutoSize = True
        ZobrazitLabel.Location = New System.Drawing.Point(184, 55)
        ZobrazitLabel.Name = "ZobrazitLabel"
        ZobrazitLabel.Size = New System.Drawing.Size(48, 13)
        ZobrazitLabel.TabIndex = 6
        ZobrazitLabel.Text = "Zobrazit:"
        '
        'PoznámkaLabel
        '
        PoznámkaLabel.AutoSize = True
        PoznámkaLabel.Location = New System.Drawing.Point(184, 80)
        PoznámkaLabel.Name = "PoznámkaLabel"
        PoznámkaLabel.Size = New System.Drawing.Size(60, 13)
        PoznámkaLabel.TabIndex = 8
        PoznámkaLabel.Text = "Poznámka:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(324, 223)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(TipLabel)
        Me.Panel2.Controls.Add(Me.TextBox_Tip)
        Me.Panel2.Controls.Add(ZobrazitLabel)
        Me.Panel2.Controls.Add(Me.CheckBox_Zobrazit)
        Me.Panel2.Controls.Add(PoznámkaLabel)
        Me.Panel2.Controls.Add(Me.TextBox_Poznamka)
        Me.Panel2.Controls.Add(Me.TabTipDataGridView)
        Me.Panel2.Controls.Add(Me.ToolStripTiketZaznam)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 219)
        Me.Panel2.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(-2, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(320, 2)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Label7"
        '
        'TextBox_Tip
        '
        Me.TextBox_Tip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabTipBindingSource, "Tip", True))
        Me.TextBox_Tip.Location = New System.Drawing.Point(181, 22)
        Me.TextBox_Tip.MaxLength = 20
        Me.TextBox_Tip.Name = "TextBox_Tip"
        Me.TextBox_Tip.Size = New System.Drawing.Size(132, 20)
        Me.TextBox_Tip.TabIndex = 5
        '
        'TabTipBindingSource
        '
        Me.TabTipBindingSource.DataMember = "tabTip"
        Me.TabTipBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'DataSetEvidenceTiketu
        '
        Me.DataSetEvidenceTiketu.DataSetName = "DataSetEvidenceTiketu"
        Me.DataSetEvidenceTiketu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBox_Zobrazit
        '
        Me.CheckBox_Zobrazit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TabTipBindingSource, "Zobrazit", True))
        Me.CheckBox_Zobrazit.Location = New System.Drawing.Point(238, 50)
        Me.CheckBox_Zobrazit.Name = "CheckBox_Zobrazit"
        Me.CheckBox_Zobrazit.Size = New System.Drawing.Size(20, 24)
        Me.CheckBox_Zobrazit.TabIndex = 7
        '
        'TextBox_Poznamka
        '
        Me.TextBox_Poznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabTipBindingSource, "Poznámka", True))
        Me.TextBox_Poznamka.Location = New System.Drawing.Point(181, 95)
        Me.TextBox_Poznamka.Multiline = True
        Me.TextBox_Poznamka.Name = "TextBox_Poznamka"
        Me.TextBox_Poznamka.Size = New System.Drawing.Size(132, 92)
        Me.TextBox_Poznamka.TabIndex = 9
        '
        'TabTipDataGridView
        '
        Me.TabTipDataGridView.AllowUserToAddRows = False
        Me.TabTipDataGridView.AllowUserToDeleteRows = False
        Me.TabTipDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TabTipDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TabTipDataGridView.AutoGenerateColumns = False
        Me.TabTipDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TabTipDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TabTipDataGridView.ColumnHeadersHeight = 20
        Me.TabTipDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.TipDataGridViewTextBoxColumn, Me.ZobrazitDataGridViewCheckBoxColumn, Me.PoznámkaDataGridViewTextBoxColumn})
        Me.TabTipDataGridView.DataSource = Me.TabTipBindingSource
        Me.TabTipDataGridView.EnableHeadersVisualStyles = False
        Me.TabTipDataGridView.GridColor = System.Drawing.SystemColors.Window
        Me.TabTipDataGridView.Location = New System.Drawing.Point(-1, -1)
        Me.TabTipDataGridView.MultiSelect = False
        Me.TabTipDataGridView.Name = "TabTipDataGridView"
        Me.TabTipDataGridView.RowHeadersVisible = False
        Me.TabTipDataGridView.RowHeadersWidth = 10
        Me.TabTipDataGridView.RowTemplate.Height = 19
        Me.TabTipDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabTipDataGridView.Size = New System.Drawing.Size(175, 193)
        Me.TabTipDataGridView.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'TipDataGridViewTextBoxColumn
        '
        Me.TipDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TipDataGridViewTextBoxColumn.DataPropertyName = "Tip"
        Me.TipDataGridViewTextBoxColumn.HeaderText = "Tip"
        Me.TipDataGridViewTextBoxColumn.Name = "TipDataGridViewTextBoxColumn"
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
        Me.ToolStripTiketZaznam.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripZaznam_MoveFirst, Me.ToolStripZaznam_MovePrevious, Me.ToolStripSeparator5, Me.ToolStripZaznam_Aktualni, Me.ToolStripZaznam_Soucet, Me.ToolStripSeparator6, Me.ToolStripZaznam_DalsiZaznam, Me.ToolStripZaznam_MoveLast, Me.ToolStripSeparator1, Me.ToolStripButton_Novy, Me.ToolStripButton_Delete})
        Me.ToolStripTiketZaznam.Location = New System.Drawing.Point(0, 192)
        Me.ToolStripTiketZaznam.Name = "ToolStripTiketZaznam"
        Me.ToolStripTiketZaznam.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripTiketZaznam.Size = New System.Drawing.Size(318, 25)
        Me.ToolStripTiketZaznam.TabIndex = 10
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
        'ToolStripZaznam_Aktualni
        '
        Me.ToolStripZaznam_Aktualni.Name = "ToolStripZaznam_Aktualni"
        Me.ToolStripZaznam_Aktualni.Size = New System.Drawing.Size(40, 25)
        '
        'ToolStripZaznam_Soucet
        '
        Me.ToolStripZaznam_Soucet.Name = "ToolStripZaznam_Soucet"
        Me.ToolStripZaznam_Soucet.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripZaznam_Soucet.Text = "z 1050"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Novy
        '
        Me.ToolStripButton_Novy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Novy.Image = My.Resources.Resources._05Novy
        Me.ToolStripButton_Novy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Novy.Name = "ToolStripButton_Novy"
        Me.ToolStripButton_Novy.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Novy.Text = "Nový záznam"
        Me.ToolStripButton_Novy.ToolTipText = "Nový záznam"
        '
        'ToolStripButton_Delete
        '
        Me.ToolStripButton_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Delete.Image = My.Resources.Resources._06Delete
        Me.ToolStripButton_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Delete.Name = "ToolStripButton_Delete"
        Me.ToolStripButton_Delete.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Delete.Text = "ToolStripButton1"
        Me.ToolStripButton_Delete.ToolTipText = "Smazat záznam"
        '
        'TabTipTableAdapter
        '
        Me.TabTipTableAdapter.ClearBeforeFill = True
        '
        'FormTip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(324, 223)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormTip"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Editace Tip"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TabTipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTipDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripTiketZaznam.ResumeLayout(False)
        Me.ToolStripTiketZaznam.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tip As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Zobrazit As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Poznamka As System.Windows.Forms.TextBox
    Friend WithEvents TabTipDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripTiketZaznam As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripZaznam_MoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripZaznam_MovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripZaznam_Aktualni As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripZaznam_Soucet As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripZaznam_DalsiZaznam As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripZaznam_MoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Novy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Delete As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataSetEvidenceTiketu As Evidence_tiketu.DataSetEvidenceTiketu
    Friend WithEvents TabTipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTipTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTipTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZobrazitDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PoznámkaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
