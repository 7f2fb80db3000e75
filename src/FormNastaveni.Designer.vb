<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNastaveni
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
        Me.TextBox_Popis = New System.Windows.Forms.TextBox
        Me.Button_Ulozit = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.CheckBoxTiket_DO = New System.Windows.Forms.CheckBox
        Me.CheckBoxTiket_MP = New System.Windows.Forms.CheckBox
        Me.CheckBoxTiket_Serie = New System.Windows.Forms.CheckBox
        Me.CheckBoxTiket_Sazkovka = New System.Windows.Forms.CheckBox
        Me.CheckBoxTiket_Sberna = New System.Windows.Forms.CheckBox
        Me.CheckBoxTiket_Typ = New System.Windows.Forms.CheckBox
        Me.CheckBoxTiket_Poznamka = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_Popis
        '
        Me.TextBox_Popis.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_Popis.MaxLength = 20
        Me.TextBox_Popis.Name = "TextBox_Popis"
        Me.TextBox_Popis.Size = New System.Drawing.Size(167, 20)
        Me.TextBox_Popis.TabIndex = 1
        '
        'Button_Ulozit
        '
        Me.Button_Ulozit.Location = New System.Drawing.Point(3, 181)
        Me.Button_Ulozit.Name = "Button_Ulozit"
        Me.Button_Ulozit.Size = New System.Drawing.Size(85, 23)
        Me.Button_Ulozit.TabIndex = 2
        Me.Button_Ulozit.Text = "OK"
        Me.Button_Ulozit.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxTiket_DO)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxTiket_MP)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxTiket_Serie)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxTiket_Sazkovka)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxTiket_Sberna)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxTiket_Typ)
        Me.FlowLayoutPanel1.Controls.Add(Me.CheckBoxTiket_Poznamka)
        Me.FlowLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(6, 19)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(167, 92)
        Me.FlowLayoutPanel1.TabIndex = 4
        '
        'CheckBoxTiket_DO
        '
        Me.CheckBoxTiket_DO.AutoSize = True
        Me.CheckBoxTiket_DO.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxTiket_DO.Name = "CheckBoxTiket_DO"
        Me.CheckBoxTiket_DO.Size = New System.Drawing.Size(45, 17)
        Me.CheckBoxTiket_DO.TabIndex = 0
        Me.CheckBoxTiket_DO.Text = " DO"
        Me.CheckBoxTiket_DO.UseVisualStyleBackColor = True
        '
        'CheckBoxTiket_MP
        '
        Me.CheckBoxTiket_MP.AutoSize = True
        Me.CheckBoxTiket_MP.Location = New System.Drawing.Point(54, 3)
        Me.CheckBoxTiket_MP.Name = "CheckBoxTiket_MP"
        Me.CheckBoxTiket_MP.Size = New System.Drawing.Size(42, 17)
        Me.CheckBoxTiket_MP.TabIndex = 6
        Me.CheckBoxTiket_MP.Text = "MP"
        Me.CheckBoxTiket_MP.UseVisualStyleBackColor = True
        '
        'CheckBoxTiket_Serie
        '
        Me.CheckBoxTiket_Serie.AutoSize = True
        Me.CheckBoxTiket_Serie.Location = New System.Drawing.Point(102, 3)
        Me.CheckBoxTiket_Serie.Name = "CheckBoxTiket_Serie"
        Me.CheckBoxTiket_Serie.Size = New System.Drawing.Size(50, 17)
        Me.CheckBoxTiket_Serie.TabIndex = 1
        Me.CheckBoxTiket_Serie.Text = "Série"
        Me.CheckBoxTiket_Serie.UseVisualStyleBackColor = True
        '
        'CheckBoxTiket_Sazkovka
        '
        Me.CheckBoxTiket_Sazkovka.AutoSize = True
        Me.CheckBoxTiket_Sazkovka.Location = New System.Drawing.Point(3, 26)
        Me.CheckBoxTiket_Sazkovka.Name = "CheckBoxTiket_Sazkovka"
        Me.CheckBoxTiket_Sazkovka.Size = New System.Drawing.Size(113, 17)
        Me.CheckBoxTiket_Sazkovka.TabIndex = 2
        Me.CheckBoxTiket_Sazkovka.Text = "Sázková kancelář"
        Me.CheckBoxTiket_Sazkovka.UseVisualStyleBackColor = True
        '
        'CheckBoxTiket_Sberna
        '
        Me.CheckBoxTiket_Sberna.AutoSize = True
        Me.CheckBoxTiket_Sberna.Location = New System.Drawing.Point(3, 49)
        Me.CheckBoxTiket_Sberna.Name = "CheckBoxTiket_Sberna"
        Me.CheckBoxTiket_Sberna.Size = New System.Drawing.Size(60, 17)
        Me.CheckBoxTiket_Sberna.TabIndex = 3
        Me.CheckBoxTiket_Sberna.Text = "Sběrna"
        Me.CheckBoxTiket_Sberna.UseVisualStyleBackColor = True
        '
        'CheckBoxTiket_Typ
        '
        Me.CheckBoxTiket_Typ.AutoSize = True
        Me.CheckBoxTiket_Typ.Location = New System.Drawing.Point(69, 49)
        Me.CheckBoxTiket_Typ.Name = "CheckBoxTiket_Typ"
        Me.CheckBoxTiket_Typ.Size = New System.Drawing.Size(44, 17)
        Me.CheckBoxTiket_Typ.TabIndex = 4
        Me.CheckBoxTiket_Typ.Text = "Typ"
        Me.CheckBoxTiket_Typ.UseVisualStyleBackColor = True
        '
        'CheckBoxTiket_Poznamka
        '
        Me.CheckBoxTiket_Poznamka.AutoSize = True
        Me.CheckBoxTiket_Poznamka.Location = New System.Drawing.Point(3, 72)
        Me.CheckBoxTiket_Poznamka.Name = "CheckBoxTiket_Poznamka"
        Me.CheckBoxTiket_Poznamka.Size = New System.Drawing.Size(76, 17)
        Me.CheckBoxTiket_Poznamka.TabIndex = 5
        Me.CheckBoxTiket_Poznamka.Text = "Poznámka"
        Me.CheckBoxTiket_Poznamka.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zobrazit sloupec v TIKETU"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(192, 215)
        Me.Panel1.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button_Ulozit)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(188, 211)
        Me.Panel2.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_Popis)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 49)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Text popisu v TIKETU"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(94, 181)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Zrušit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormNastaveni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(192, 215)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormNastaveni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Nastavení"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox_Popis As System.Windows.Forms.TextBox
    Friend WithEvents Button_Ulozit As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBoxTiket_DO As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTiket_Serie As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxTiket_Sazkovka As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTiket_Sberna As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTiket_Typ As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTiket_Poznamka As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTiket_MP As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
