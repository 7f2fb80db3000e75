<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNovyZaznam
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
        Me.DateTimePicker_Datum = New System.Windows.Forms.DateTimePicker()
        Me.TextBox_Domaci = New System.Windows.Forms.TextBox()
        Me.TextBox_Hoste = New System.Windows.Forms.TextBox()
        Me.TextBox_Skore = New System.Windows.Forms.TextBox()
        Me.ComboBox_Tip = New System.Windows.Forms.ComboBox()
        Me.TabTipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetEvidenceTiketu = New Evidence_tiketu.DataSetEvidenceTiketu()
        Me.NumericUpDown_Kurz = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Hra = New System.Windows.Forms.ComboBox()
        Me.TabHraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_Zeme = New System.Windows.Forms.ComboBox()
        Me.TabHratabHraStátBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox_Liga = New System.Windows.Forms.ComboBox()
        Me.TabHraStáttabHraStátLigaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumericUpDown_Kolo = New System.Windows.Forms.NumericUpDown()
        Me.TextBox_Poznámka = New System.Windows.Forms.TextBox()
        Me.TabTipTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTipTableAdapter()
        Me.TabHraTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraTableAdapter()
        Me.TabHraStátTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátTableAdapter()
        Me.TabHraStátLigaTableAdapter = New Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátLigaTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button_EditaceHra = New System.Windows.Forms.Button()
        Me.Button_EditaceTip = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.TabTipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Kurz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabHraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabHratabHraStátBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabHraStáttabHraStátLigaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Kolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTimePicker_Datum
        '
        Me.DateTimePicker_Datum.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker_Datum.Location = New System.Drawing.Point(6, 19)
        Me.DateTimePicker_Datum.Name = "DateTimePicker_Datum"
        Me.DateTimePicker_Datum.Size = New System.Drawing.Size(134, 20)
        Me.DateTimePicker_Datum.TabIndex = 0
        '
        'TextBox_Domaci
        '
        Me.TextBox_Domaci.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Domaci.MaxLength = 30
        Me.TextBox_Domaci.Name = "TextBox_Domaci"
        Me.TextBox_Domaci.Size = New System.Drawing.Size(134, 20)
        Me.TextBox_Domaci.TabIndex = 0
        '
        'TextBox_Hoste
        '
        Me.TextBox_Hoste.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Hoste.MaxLength = 30
        Me.TextBox_Hoste.Name = "TextBox_Hoste"
        Me.TextBox_Hoste.Size = New System.Drawing.Size(134, 20)
        Me.TextBox_Hoste.TabIndex = 0
        '
        'TextBox_Skore
        '
        Me.TextBox_Skore.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Skore.MaxLength = 10
        Me.TextBox_Skore.Name = "TextBox_Skore"
        Me.TextBox_Skore.Size = New System.Drawing.Size(134, 20)
        Me.TextBox_Skore.TabIndex = 0
        '
        'ComboBox_Tip
        '
        Me.ComboBox_Tip.DataSource = Me.TabTipBindingSource
        Me.ComboBox_Tip.DisplayMember = "Tip"
        Me.ComboBox_Tip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Tip.FormattingEnabled = True
        Me.ComboBox_Tip.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_Tip.Name = "ComboBox_Tip"
        Me.ComboBox_Tip.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_Tip.TabIndex = 0
        Me.ComboBox_Tip.ValueMember = "Tip"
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
        'NumericUpDown_Kurz
        '
        Me.NumericUpDown_Kurz.DecimalPlaces = 2
        Me.NumericUpDown_Kurz.Location = New System.Drawing.Point(6, 19)
        Me.NumericUpDown_Kurz.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Kurz.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Kurz.Name = "NumericUpDown_Kurz"
        Me.NumericUpDown_Kurz.Size = New System.Drawing.Size(134, 20)
        Me.NumericUpDown_Kurz.TabIndex = 0
        Me.NumericUpDown_Kurz.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox_Hra
        '
        Me.ComboBox_Hra.DataSource = Me.TabHraBindingSource
        Me.ComboBox_Hra.DisplayMember = "Soutěž"
        Me.ComboBox_Hra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Hra.FormattingEnabled = True
        Me.ComboBox_Hra.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_Hra.Name = "ComboBox_Hra"
        Me.ComboBox_Hra.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_Hra.TabIndex = 0
        Me.ComboBox_Hra.ValueMember = "Soutěž"
        '
        'TabHraBindingSource
        '
        Me.TabHraBindingSource.DataMember = "tabHra"
        Me.TabHraBindingSource.DataSource = Me.DataSetEvidenceTiketu
        '
        'ComboBox_Zeme
        '
        Me.ComboBox_Zeme.DataSource = Me.TabHratabHraStátBindingSource
        Me.ComboBox_Zeme.DisplayMember = "Stát"
        Me.ComboBox_Zeme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Zeme.FormattingEnabled = True
        Me.ComboBox_Zeme.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_Zeme.Name = "ComboBox_Zeme"
        Me.ComboBox_Zeme.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_Zeme.TabIndex = 0
        Me.ComboBox_Zeme.ValueMember = "Stát"
        '
        'TabHratabHraStátBindingSource
        '
        Me.TabHratabHraStátBindingSource.DataMember = "tabHratabHraStát"
        Me.TabHratabHraStátBindingSource.DataSource = Me.TabHraBindingSource
        '
        'ComboBox_Liga
        '
        Me.ComboBox_Liga.DataSource = Me.TabHraStáttabHraStátLigaBindingSource
        Me.ComboBox_Liga.DisplayMember = "Liga"
        Me.ComboBox_Liga.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Liga.FormattingEnabled = True
        Me.ComboBox_Liga.Location = New System.Drawing.Point(6, 19)
        Me.ComboBox_Liga.Name = "ComboBox_Liga"
        Me.ComboBox_Liga.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox_Liga.TabIndex = 0
        Me.ComboBox_Liga.ValueMember = "Liga"
        '
        'TabHraStáttabHraStátLigaBindingSource
        '
        Me.TabHraStáttabHraStátLigaBindingSource.DataMember = "tabHraStáttabHraStátLiga"
        Me.TabHraStáttabHraStátLigaBindingSource.DataSource = Me.TabHratabHraStátBindingSource
        '
        'NumericUpDown_Kolo
        '
        Me.NumericUpDown_Kolo.Location = New System.Drawing.Point(6, 19)
        Me.NumericUpDown_Kolo.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Kolo.Name = "NumericUpDown_Kolo"
        Me.NumericUpDown_Kolo.Size = New System.Drawing.Size(134, 20)
        Me.NumericUpDown_Kolo.TabIndex = 0
        '
        'TextBox_Poznámka
        '
        Me.TextBox_Poznámka.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Poznámka.Multiline = True
        Me.TextBox_Poznámka.Name = "TextBox_Poznámka"
        Me.TextBox_Poznámka.Size = New System.Drawing.Size(134, 94)
        Me.TextBox_Poznámka.TabIndex = 0
        '
        'TabTipTableAdapter
        '
        Me.TabTipTableAdapter.ClearBeforeFill = True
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
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(6, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(82, 250)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Zrušit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button_EditaceHra
        '
        Me.Button_EditaceHra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EditaceHra.Location = New System.Drawing.Point(6, 45)
        Me.Button_EditaceHra.Name = "Button_EditaceHra"
        Me.Button_EditaceHra.Size = New System.Drawing.Size(134, 21)
        Me.Button_EditaceHra.TabIndex = 1
        Me.Button_EditaceHra.Text = "Edit"
        Me.Button_EditaceHra.UseVisualStyleBackColor = True
        '
        'Button_EditaceTip
        '
        Me.Button_EditaceTip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_EditaceTip.Location = New System.Drawing.Point(6, 45)
        Me.Button_EditaceTip.Name = "Button_EditaceTip"
        Me.Button_EditaceTip.Size = New System.Drawing.Size(134, 21)
        Me.Button_EditaceTip.TabIndex = 1
        Me.Button_EditaceTip.Text = "Edit"
        Me.Button_EditaceTip.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker_Datum)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datum"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_Domaci)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 51)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Domácí"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_Hoste)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 98)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Hosté"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox_Skore)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Skóre"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox_Hra)
        Me.GroupBox5.Controls.Add(Me.Button_EditaceHra)
        Me.GroupBox5.Location = New System.Drawing.Point(158, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(146, 73)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Hra"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox_Zeme)
        Me.GroupBox6.Location = New System.Drawing.Point(158, 78)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Země"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox_Liga)
        Me.GroupBox7.Location = New System.Drawing.Point(158, 125)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Liga"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NumericUpDown_Kolo)
        Me.GroupBox8.Location = New System.Drawing.Point(158, 172)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Kolo"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox_Tip)
        Me.GroupBox9.Controls.Add(Me.Button_EditaceTip)
        Me.GroupBox9.Location = New System.Drawing.Point(310, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(146, 73)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tip"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.NumericUpDown_Kurz)
        Me.GroupBox10.Location = New System.Drawing.Point(310, 78)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(146, 46)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Kurz"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox_Poznámka)
        Me.GroupBox11.Location = New System.Drawing.Point(310, 125)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(146, 119)
        Me.GroupBox11.TabIndex = 10
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Poznámka"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.GroupBox5)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.GroupBox7)
        Me.Panel2.Controls.Add(Me.GroupBox8)
        Me.Panel2.Controls.Add(Me.GroupBox9)
        Me.Panel2.Controls.Add(Me.GroupBox10)
        Me.Panel2.Controls.Add(Me.GroupBox11)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(464, 281)
        Me.Panel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(468, 285)
        Me.Panel1.TabIndex = 0
        '
        'FormNovyZaznam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(468, 285)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormNovyZaznam"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Nový záznam"
        CType(Me.TabTipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetEvidenceTiketu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Kurz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabHraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabHratabHraStátBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabHraStáttabHraStátLigaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Kolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DateTimePicker_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox_Domaci As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Hoste As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Skore As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Tip As System.Windows.Forms.ComboBox
    Friend WithEvents DataSetEvidenceTiketu As Evidence_tiketu.DataSetEvidenceTiketu
    Friend WithEvents TabTipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTipTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabTipTableAdapter
    Friend WithEvents NumericUpDown_Kurz As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Hra As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Zeme As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Liga As System.Windows.Forms.ComboBox
    Friend WithEvents TabHraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabHraTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraTableAdapter
    Friend WithEvents TabHratabHraStátBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabHraStátTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátTableAdapter
    Friend WithEvents TabHraStáttabHraStátLigaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabHraStátLigaTableAdapter As Evidence_tiketu.DataSetEvidenceTiketuTableAdapters.tabHraStátLigaTableAdapter
    Friend WithEvents NumericUpDown_Kolo As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_Poznámka As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button_EditaceHra As System.Windows.Forms.Button
    Friend WithEvents Button_EditaceTip As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
