''' <summary>
''' Keeps a description filter value and mirrors it in the main form's status-bar label, which is
''' hidden on reset and shown when filled.
''' </summary>
Public Class Filtr1

    Private m_popis As String
#Region "Vlastnosti"
    Property popis()
        Get
            Return m_popis
        End Get
        Set(ByVal value)
            m_popis = value
        End Set
    End Property
#End Region
    Public Sub vymazDoPuvodnichHodnot()
        vymazDoPuvodnichHodnotPopis()
    End Sub
    Sub vymazDoPuvodnichHodnotPopis()
        ' The reset value "%" goes with hiding the label, so a cleared filter shows no status
        ' text.
        Me.m_popis = "%"
        FormHlavni.ToolStripStatus_FiltrPopis.Visible = False
    End Sub

    Sub vyplnPopis()
        FormHlavni.ToolStripStatus_FiltrPopis.Visible = True
        ' Reads Deklarace.filtr rather than this instance, unlike DoplnPopis.
        FormHlavni.ToolStripStatus_FiltrPopis.Text = Deklarace.filtr.popis
    End Sub
    Sub DoplnPopis(ByVal popisT As Boolean)
        FormHlavni.ToolStripStatus_FiltrPopis.Visible = True
        FormHlavni.ToolStripStatus_FiltrPopis.Text = Me.m_popis


    End Sub


End Class
