<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSplashScreen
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
        Me.Label_Titul = New System.Windows.Forms.Label
        Me.Label_Verze = New System.Windows.Forms.Label
        Me.Label_Copyright = New System.Windows.Forms.Label
        Me.Button_OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label_Titul
        '
        Me.Label_Titul.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Titul.Location = New System.Drawing.Point(12, 12)
        Me.Label_Titul.Name = "Label_Titul"
        Me.Label_Titul.Size = New System.Drawing.Size(236, 23)
        Me.Label_Titul.TabIndex = 0
        '
        'Label_Verze
        '
        Me.Label_Verze.Location = New System.Drawing.Point(12, 42)
        Me.Label_Verze.Name = "Label_Verze"
        Me.Label_Verze.Size = New System.Drawing.Size(236, 13)
        Me.Label_Verze.TabIndex = 1
        '
        'Label_Copyright
        '
        Me.Label_Copyright.Location = New System.Drawing.Point(12, 62)
        Me.Label_Copyright.Name = "Label_Copyright"
        Me.Label_Copyright.Size = New System.Drawing.Size(236, 13)
        Me.Label_Copyright.TabIndex = 2
        '
        'Button_OK
        '
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.Location = New System.Drawing.Point(163, 88)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(85, 23)
        Me.Button_OK.TabIndex = 3
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'FormSplashScreen
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 123)
        Me.Controls.Add(Me.Label_Titul)
        Me.Controls.Add(Me.Label_Verze)
        Me.Controls.Add(Me.Label_Copyright)
        Me.Controls.Add(Me.Button_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSplashScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " O programu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Titul As System.Windows.Forms.Label
    Friend WithEvents Label_Verze As System.Windows.Forms.Label
    Friend WithEvents Label_Copyright As System.Windows.Forms.Label
    Friend WithEvents Button_OK As System.Windows.Forms.Button
End Class
