''' <summary>
''' Keeps one filter and one update checker, shared across the whole project.
''' </summary>
Module Deklarace
    Public filtr As New Filtr1
    Public ad As New Aktualizace1
End Module
