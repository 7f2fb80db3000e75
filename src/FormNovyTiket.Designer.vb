<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNovyTiket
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
        Dim MPLabel As System.Windows.Forms.Label
        Me.TextBox_Popis = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_Vklad = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_MP = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Serie = New System.Windows.Forms.ComboBox()
        Me.TabSerieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEvidenceTiketu = New Evidence_tiketu.DataSetEvidenceTiketu()
        Me.ComboBox_TypSazky = New System.Windows.Forms.ComboBox()
        Me.TabTypSazkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabSerieTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter()
        Me.ComboBox_SazkovaKancelar = New System.Windows.Forms.ComboBox()
        Me.TabSazkovaKancelarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_Sberna = New System.Windows.Forms.ComboBox()
        Me.TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabSazkovaKancelarTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarTableAdapter()
        Me.TabSazkovaKancelarSbernaTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarSbernaTableAdapter()
        Me.TabTypSazkyTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTypSazkyTableAdapter()
        Me.TextBox_Poznámka = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_EditaceSazkovky = New System.Windows.Forms.Button()
        Me.Button_EditaceSberna = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        MPLabel = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown_Vklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSerieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTypSazkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSazkovaKancelarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MPLabel
        '
        MPLabel.AutoSize = True
        MPLabel.Location = New System.Drawing.Point(7, 73)
        MPLabel.Name = "MPLabel"
        MPLabel.Size = New System.Drawing.Size(113, 13)
        MPLabel.TabIndex = 17
        MPLabel.Text = "Manipulační poplatek:"
        '
        'TextBox_Popis
        '
        Me.TextBox_Popis.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Popis.MaxLength = 20
        Me.TextBox_Popis.Name = "TextBox_Popis"
        Me.TextBox_Popis.Size = New System.Drawing.Size(134, 20)
        Me.TextBox_Popis.TabIndex = 6
        '
        'NumericUpDown_Vklad
        '
        Me.NumericUpDown_Vklad.DecimalPlaces = 2
        Me.NumericUpDown_Vklad.Location = New System.Drawing.Point(6, 46)
        Me.NumericUpDown_Vklad.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown_Vklad.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericUpDown_Vklad.Name = "NumericUpDown_Vklad"
        Me.NumericUpDown_Vklad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_Vklad.Size = New System.Drawing.Size(134, 20)
        Me.NumericUpDown_Vklad.TabIndex = 10
        Me.NumericUpDown_Vklad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Vklad.ThousandsSeparator = True
        Me.NumericUpDown_Vklad.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'CheckBox_MP
        '
        Me.CheckBox_MP.Location = New System.Drawing.Point(120, 69)
        Me.CheckBox_MP.Name = "CheckBox_MP"
        Me.CheckBox_MP.Size = New System.Drawing.Size(21, 24)
        Me.CheckBox_MP.TabIndex = 18
        '
        'ComboBox_Serie
        '
        Me.ComboBox_Serie.DataSource = Me.TabSerieBindingSource
        Me.ComboBox_Serie.DisplayMember = "Série"
        Me.ComboBox_Serie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Serie.FormattingEnabled = True
        Me.ComboBox_Serie.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_Serie.Name = "ComboBox_Serie"
        Me.ComboBox_Serie.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_Serie.TabIndex = 20
        Me.ComboBox_Serie.ValueMember = "Série"
        '
        'TabSerieBindingSource
        '
        Me.TabSerieBindingSource.DataMember = "tabSerie"
        Me.TabSerieBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'DataSetEvidenceTiketu
        '
        Me.DataSetEvidenceTiketu.DataSetName = "DataSetEvidenceTiketu"
        Me.DataSetEvidenceTiketu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox_TypSazky
        '
        Me.ComboBox_TypSazky.DataSource = Me.TabTypSazkyBindingSource
        Me.ComboBox_TypSazky.DisplayMember = "Typ sázky"
        Me.ComboBox_TypSazky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_TypSazky.FormattingEnabled = True
        Me.ComboBox_TypSazky.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_TypSazky.Name = "ComboBox_TypSazky"
        Me.ComboBox_TypSazky.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_TypSazky.TabIndex = 26
        Me.ComboBox_TypSazky.ValueMember = "Typ sázky"
        '
        'TabTypSazkyBindingSource
        '
        Me.TabTypSazkyBindingSource.DataMember = "tabTypSazky"
        Me.TabTypSazkyBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'TabSerieTableAdapter
        '
        Me.TabSerieTableAdapter.ClearBeforeFill = True
        '
        'ComboBox_SazkovaKancelar
        '
        Me.ComboBox_SazkovaKancelar.DataSource = Me.TabSazkovaKancelarBindingSource
        Me.ComboBox_SazkovaKancelar.DisplayMember = "Sázková kancelář"
        Me.ComboBox_SazkovaKancelar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_SazkovaKancelar.FormattingEnabled = True
        Me.ComboBox_SazkovaKancelar.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_SazkovaKancelar.Name = "ComboBox_SazkovaKancelar"
        Me.ComboBox_SazkovaKancelar.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_SazkovaKancelar.TabIndex = 31
        Me.ComboBox_SazkovaKancelar.ValueMember = "Sázková kancelář"
        '
        'TabSazkovaKancelarBindingSource
        '
        Me.TabSazkovaKancelarBindingSource.DataMember = "tabSazkovaKancelar"
        Me.TabSazkovaKancelarBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'ComboBox_Sberna
        '
        Me.ComboBox_Sberna.DataSource = Me.TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource
        Me.ComboBox_Sberna.DisplayMember = "Sběrna"
        Me.ComboBox_Sberna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Sberna.FormattingEnabled = True
        Me.ComboBox_Sberna.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_Sberna.Name = "ComboBox_Sberna"
        Me.ComboBox_Sberna.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_Sberna.TabIndex = 32
        Me.ComboBox_Sberna.ValueMember = "Sběrna"
        '
        'TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource
        '
        Me.TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource.DataMember = "tabSazkovaKancelartabSazkovaKancelarSberna"
        Me.TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource.DataSource = Me.TabSazkovaKancelarBindingSource
        '
        'TabSazkovaKancelarTableAdapter
        '
        Me.TabSazkovaKancelarTableAdapter.ClearBeforeFill = True
        '
        'TabSazkovaKancelarSbernaTableAdapter
        '
        Me.TabSazkovaKancelarSbernaTableAdapter.ClearBeforeFill = True
        '
        'TabTypSazkyTableAdapter
        '
        Me.TabTypSazkyTableAdapter.ClearBeforeFill = True
        '
        'TextBox_Poznámka
        '
        Me.TextBox_Poznámka.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Poznámka.Multiline = True
        Me.TextBox_Poznámka.Name = "TextBox_Poznámka"
        Me.TextBox_Poznámka.Size = New System.Drawing.Size(134, 92)
        Me.TextBox_Poznámka.TabIndex = 30
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(6, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 23)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(6, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(134, 21)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "Edit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox_TypSazky)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(MPLabel)
        Me.GroupBox4.Controls.Add(Me.CheckBox_MP)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 78)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(146, 92)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Typ sázky"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_Popis)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_Vklad)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(146, 73)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Popis a vklad"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox_Serie)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 171)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(146, 73)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Série"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(6, 44)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(134, 21)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "Edit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_EditaceSazkovky)
        Me.GroupBox1.Controls.Add(Me.ComboBox_SazkovaKancelar)
        Me.GroupBox1.Location = New System.Drawing.Point(158, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(146, 73)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sázková kancelář"
        '
        'Button_EditaceSazkovky
        '
        Me.Button_EditaceSazkovky.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EditaceSazkovky.Location = New System.Drawing.Point(6, 45)
        Me.Button_EditaceSazkovky.Name = "Button_EditaceSazkovky"
        Me.Button_EditaceSazkovky.Size = New System.Drawing.Size(134, 21)
        Me.Button_EditaceSazkovky.TabIndex = 34
        Me.Button_EditaceSazkovky.Text = "Edit"
        Me.Button_EditaceSazkovky.UseVisualStyleBackColor = True
        '
        'Button_EditaceSberna
        '
        Me.Button_EditaceSberna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EditaceSberna.Location = New System.Drawing.Point(6, 45)
        Me.Button_EditaceSberna.Name = "Button_EditaceSberna"
        Me.Button_EditaceSberna.Size = New System.Drawing.Size(134, 21)
        Me.Button_EditaceSberna.TabIndex = 34
        Me.Button_EditaceSberna.Text = "Edit"
        Me.Button_EditaceSberna.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.Location = New System.Drawing.Point(82, 250)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 23)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Zrušit"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox_Sberna)
        Me.GroupBox5.Controls.Add(Me.Button_EditaceSberna)
        Me.GroupBox5.Location = New System.Drawing.Point(158, 78)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(146, 73)
        Me.GroupBox5.TabIndex = 37
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sběrna"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox_Poznámka)
        Me.GroupBox6.Location = New System.Drawing.Point(158, 156)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(146, 117)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Poznámka"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.GroupBox5)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(312, 281)
        Me.Panel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(316, 285)
        Me.Panel1.TabIndex = 39
        '
        'FormNovyTiket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(316, 285)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormNovyTiket"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Nový tiket"
        CType(Me.NumericUpDown_Vklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSerieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTypSazkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSazkovaKancelarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox_Popis As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown_Vklad As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_MP As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Serie As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_TypSazky As System.Windows.Forms.ComboBox
    Friend WithEvents DataSetEvidenceTiketu As Evidence_tiketu.DataSetEvidenceTiketu
    Friend WithEvents TabSerieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabSerieTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter
    Friend WithEvents ComboBox_SazkovaKancelar As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Sberna As System.Windows.Forms.ComboBox
    Friend WithEvents TabSazkovaKancelarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabSazkovaKancelarTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarTableAdapter
    Friend WithEvents TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabSazkovaKancelarSbernaTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarSbernaTableAdapter
    Friend WithEvents TabTypSazkyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTypSazkyTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTypSazkyTableAdapter
    Friend WithEvents TextBox_Poznámka As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_EditaceSberna As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button_EditaceSazkovky As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
