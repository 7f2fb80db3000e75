Public Class Aktualizace1
    Private m_verze As String
    Private m_nacistWWW As Byte
    Private m_generujMin As Byte
    Private m_generujMax As Byte
    ''' <summary>
    ''' Stays True until a check runs; a failed check sets it False.
    ''' </summary>
    Private m_aktualizaceJe As Boolean = True
    Private m_aktualizaceNelzeZjistit As Boolean = False
    Private m_posledniSPusteni As Date
    Private m_verzeJakaMaByt As String
    Private m_souborSVerzi As String
    Private m_souborNaWWW As String

    Public ReadOnly Property nacistWWW() As Byte
        Get
            Return m_nacistWWW
        End Get
    End Property
    Public ReadOnly Property generujMin() As Byte
        Get
            Return m_generujMin
        End Get
    End Property
    Public ReadOnly Property generujMax() As Byte
        Get
            Return m_generujMax
        End Get
    End Property
    Public ReadOnly Property aktualizaceJe() As Boolean
        Get
            Return m_aktualizaceJe
        End Get
    End Property
    Public ReadOnly Property aktualizaceNelzeZjistit() As Boolean
        Get
            Return m_aktualizaceNelzeZjistit
        End Get
    End Property
    Public ReadOnly Property posledniSpusteni() As Date
        Get
            Return m_posledniSPusteni
        End Get
    End Property

    Public Property VerzeJakaMaByt() As String
        Get
            Return m_verzeJakaMaByt
        End Get
        Set(ByVal Value As String)
            m_verzeJakaMaByt = Value
        End Set
    End Property
    Public Property SouborSVerzi() As String
        Get
            Return m_souborSVerzi
        End Get
        Set(ByVal Value As String)
            m_souborSVerzi = Value
        End Set
    End Property
    Public Property souborNaWWW() As String
        Get
            Return m_souborNaWWW
        End Get
        Set(ByVal Value As String)
            m_souborNaWWW = Value
        End Set
    End Property

    'nastaveni posledniho spusteni tak jak je dnesni datum
    Public Sub PosledniSPusteniDnesniDatum()
        ' Keeps the date only, so runs on the same day store the same value.
        My.Settings.PosledniSpusteni = Now.Date
    End Sub

    'konruktor
    Public Sub New()
        ' A snapshot of the stored date; PosledniSPusteniDnesniDatum does not change this field.
        m_posledniSPusteni = My.Settings.PosledniSpusteni
    End Sub

    'zjistuje zda je vetsi verze aktualizace
    Public Sub zjistiAktualizaci()
        ' SouborSVerzi and souborNaWWW must be set first, or both steps fail silently.
        Dim strObsahSouboru As String
        'smazani souboru s verzema
        Try
            ' DownloadFile without overwrite throws if the file exists, so any old copy goes
            ' first; errors here are ignored.
            My.Computer.FileSystem.DeleteFile(m_souborSVerzi, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception

        End Try
        Try
            'netvedeni souboru s verzema
            My.Computer.Network.DownloadFile(m_souborNaWWW, m_souborSVerzi)
            'precteni souboru s verzema
            strObsahSouboru = My.Computer.FileSystem.ReadAllText(m_souborSVerzi)
            'prirazeni zjistenych hodnot
            m_verze = strObsahSouboru.Substring(0, 4)
            ' Fixed layout: chars 0-3 version, 4 skipped, 5 nacistWWW, 6-7 generujMax, 8
            ' generujMin. Text of "X.YZ 5123" gives 5, 12, 3.
            m_nacistWWW = strObsahSouboru.Substring(5, 1)
            m_generujMax = strObsahSouboru.Substring(6, 2)
            m_generujMin = strObsahSouboru.Substring(8, 1)
            'kontrola verzi
            m_aktualizaceNelzeZjistit = False
            If m_verze = m_verzeJakaMaByt Then
                m_aktualizaceJe = False
            Else
                m_aktualizaceJe = True
            End If
            'smazani souboru s verzema
            My.Computer.FileSystem.DeleteFile(m_souborSVerzi, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception
            ' Short or non-numeric text also lands here; a later check that succeeds clears this flag.
            m_aktualizaceNelzeZjistit = True
            m_aktualizaceJe = False
        End Try
    End Sub

    'otevreni stranky v prohlizeci
    Public Shared Sub otevritStranku(ByVal adresa As String)
        ' Mono opens no address through the shell, so on Unix the desktop's launcher opens it.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", adresa)
        Else
            Process.Start(adresa)
        End If
    End Sub

    'otevreni stranky jednou za cas, podle hodnot ze souboru s verzema
    Public Sub start()
        ' Counts down once a day, on the first start of that day; the version file's nacistWWW
        ' decides whether the page opens, its generujMin and generujMax when it opens next.
        If m_posledniSPusteni < Now.Date Then
            If My.Settings.AdKolik > 0 Then
                My.Settings.AdKolik = My.Settings.AdKolik - 1
            End If
            If My.Settings.AdKolik = 0 And m_nacistWWW = 1 Then
                otevritStranku("http://tikety.example")
                My.Settings.AdKolik = New Random().Next(m_generujMin, m_generujMax + 1)
            End If
        End If
    End Sub
End Class
