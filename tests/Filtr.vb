Public Class Filtr

    <Fact>
    Public Sub FiltrPodlePopisuAJehoZruseni()
        VProgramu(Sub()
                      Dim tikety As New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
                      For Each popis In {"Tiket č. 1", "Jiný", "Tiket č. 2"}
                          tikety.Insert(Now.Date, popis, 2.0, 100, 0, 100, False, False, Nothing, Nothing, Nothing, "SOLO", False, "")
                      Next
                      Dim okno = Hlavni()
                      Filtrovat(okno, "Tiket%")
                      Assert.Equal({"Tiket č. 1", "Tiket č. 2"}, Popisy(okno))
                      Assert.True(okno.ToolStripStatus_FiltrPopis.Visible)
                      Assert.Equal("Tiket%", okno.ToolStripStatus_FiltrPopis.Text)

                      ' The program keeps the closed dialog, so this is its second showing.
                      Filtrovat(okno, Nothing)
                      Assert.Equal({"Tiket č. 1", "Jiný", "Tiket č. 2"}, Popisy(okno))
                      Assert.False(okno.ToolStripStatus_FiltrPopis.Visible)
                  End Sub)
    End Sub

    <Fact>
    Public Sub FiltrBezTiketuNeukazujeZadneZaznamy()
        VProgramu(Sub()
                      VlozitTiket()
                      Call New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter().Insert(1, Now.Date, "Sparta", "Slavia", "", "1", 1.5, "", "", "", 1, False, False, "")
                      Dim okno = Hlavni()
                      Filtrovat(okno, "xyz")
                      Assert.Empty(Bunky(okno.TabTiketZaznamDataGridView))

                      Filtrovat(okno, Nothing)
                      Assert.Equal({"Tiket č. 1"}, Popisy(okno))
                      Assert.StartsWith(Now.ToShortDateString() & "|Sparta|Slavia|", Bunky(okno.TabTiketZaznamDataGridView).Single())
                  End Sub)
    End Sub

    <Fact>
    Public Sub StartZrusiFiltrZanechanyVProgramu()
        VProgramu(Sub()
                      Dim tikety As New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
                      For Each popis In {"Tiket č. 1", "Jiný"}
                          tikety.Insert(Now.Date, popis, 2.0, 100, 0, 100, False, False, Nothing, Nothing, Nothing, "SOLO", False, "")
                      Next
                      Global.Evidence_tiketu.Deklarace.filtr.popis = "Tiket%"

                      Dim okno = Hlavni()
                      Assert.Equal({"Tiket č. 1", "Jiný"}, Popisy(okno))
                      Assert.Equal("%", Global.Evidence_tiketu.Deklarace.filtr.popis)
                      Assert.False(okno.ToolStripStatus_FiltrPopis.Visible)
                  End Sub)
    End Sub

    Private Function Popisy(ByVal okno As FormHlavni) As String()
        Return okno.TabTiketBindingSource.Cast(Of DataRowView).Select(Function(radek) CStr(radek("Popis"))).ToArray()
    End Function

    ''' <summary>Filters the main window's tickets by a pattern through the Filtr dialog, or cancels the filter without one.</summary>
    Private Sub Filtrovat(ByVal okno As FormHlavni, ByVal vzor As String)
        Dim dialog = Global.Evidence_tiketu.My.MyProject.Forms.FormFiltr
        PriOtevreni(dialog, Sub()
                                If vzor Is Nothing Then
                                    dialog.Button_ZrusitFiltr.PerformClick()
                                Else
                                    dialog.TextBox_Popis.Text = vzor
                                    dialog.Button_Filtr.PerformClick()
                                End If
                            End Sub)
        okno.ToolStripButton1.PerformClick()
    End Sub

    ''' <summary>
    ''' Like PriZobrazeni, also for a dialog shown again: its Shown event comes only at the first
    ''' showing, so this acts at the first idle moment once the dialog is visible.
    ''' </summary>
    Private Sub PriOtevreni(ByVal formular As Form, ByVal akce As Action)
        Dim obsluha As EventHandler = Nothing
        obsluha = Sub(s, e)
                      If Not formular.Visible Then Return
                      RemoveHandler Application.Idle, obsluha
                      akce()
                  End Sub
        AddHandler Application.Idle, obsluha
    End Sub
End Class
