Namespace My

    ''' <summary>
    ''' Mono's Visual Basic runtime deletes a file given with a UIOption as if it were a folder, and
    ''' fails. This FileSystem serves the update check (Aktualizace1) with the same calls.
    ''' </summary>
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem() As SouborovySystem
            Get
                Return New SouborovySystem()
            End Get
        End Property
    End Class

    Friend Class SouborovySystem
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            FileIO.FileSystem.DeleteFile(file)
        End Sub

        Public Function ReadAllText(ByVal file As String) As String
            Return FileIO.FileSystem.ReadAllText(file)
        End Function
    End Class
End Namespace
