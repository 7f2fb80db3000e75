' The tests share the program's settings, its database directory and its display.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's body as the program runs: on a thread of its own (the forms' default instances
''' belong to their thread), with a new, empty database and the default settings.
''' </summary>
Public Module Prostredi

    Public Sub VProgramu(ByVal telo As Action)
        Dim adresar As String = Path.Combine(Path.GetTempPath(), "evidence-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(adresar)
        AppDomain.CurrentDomain.SetData("DataDirectory", adresar)
        Global.Evidence_tiketu.My.MySettings.Default.Reset()
        Dim chyba As Exception = Nothing
        Dim vlakno As New Thread(Sub()
                                     ' An error in an event handler reaches Application.ThreadException, not the caller.
                                     Dim chybaOkna As ThreadExceptionEventHandler = Sub(s, e) chyba = If(chyba, e.Exception)
                                     AddHandler Application.ThreadException, chybaOkna
                                     Try
                                         telo()
                                     Catch ex As Exception
                                         chyba = If(chyba, ex)
                                     Finally
                                         RemoveHandler Application.ThreadException, chybaOkna
                                         For Each formular As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                             formular.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        vlakno.SetApartmentState(ApartmentState.STA)
        vlakno.Start()
        vlakno.Join()
        If chyba IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(chyba).Throw()
    End Sub

    ''' <summary>The program's main window, opened as at the program's start.</summary>
    Public Function Hlavni() As FormHlavni
        Dim formular As FormHlavni = Global.Evidence_tiketu.My.MyProject.Forms.FormHlavni
        formular.Show()
        Return formular
    End Function

    ''' <summary>Does what a user would do in a dialog once it is shown.</summary>
    Public Sub PriZobrazeni(ByVal formular As Form, ByVal akce As Action)
        Dim obsluha As EventHandler = Nothing
        obsluha = Sub(s, e)
                      RemoveHandler formular.Shown, obsluha
                      akce()
                  End Sub
        AddHandler formular.Shown, obsluha
    End Sub

    ''' <summary>An open ticket "Tiket č. 1" with stake 100 and no bets.</summary>
    Public Sub VlozitTiket()
        Call New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter().Insert(Now.Date, "Tiket č. 1", 0, 100, 0, 0, False, False, Nothing, Nothing, Nothing, "AKO", False, "")
    End Sub

    ''' <summary>Open SOLO tickets with odds 2 and stake 100, one for each description.</summary>
    Public Sub VlozitTikety(ByVal ParamArray popisy() As String)
        Dim tikety As New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
        For Each popis In popisy
            tikety.Insert(Now.Date, popis, 2.0, 100, 0, 100, False, False, Nothing, Nothing, Nothing, "SOLO", False, "")
        Next
    End Sub

    ''' <summary>Filters the main window's tickets by a pattern through the Filtr dialog, or cancels the filter without one.</summary>
    Public Sub Filtrovat(ByVal okno As FormHlavni, ByVal vzor As String)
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
    Public Sub PriOtevreni(ByVal formular As Form, ByVal akce As Action)
        Dim obsluha As EventHandler = Nothing
        obsluha = Sub(s, e)
                      If Not formular.Visible Then Return
                      RemoveHandler Application.Idle, obsluha
                      akce()
                  End Sub
        AddHandler Application.Idle, obsluha
    End Sub

    ''' <summary>The texts a list offers, in its order.</summary>
    Public Function Texty(ByVal seznam As ComboBox) As String()
        Return seznam.Items.Cast(Of Object)().Select(Function(polozka) seznam.GetItemText(polozka)).ToArray()
    End Function

    ''' <summary>The texts of a grid's shown cells, a row a string, its cells parted by "|".</summary>
    Public Function Bunky(ByVal mrizka As DataGridView) As String()
        Return mrizka.Rows.Cast(Of DataGridViewRow)().Select(Function(radek) String.Join("|", radek.Cells.Cast(Of DataGridViewCell)().Where(Function(bunka) bunka.OwningColumn.Visible).Select(Function(bunka) CStr(bunka.FormattedValue)))).ToArray()
    End Function
End Module
