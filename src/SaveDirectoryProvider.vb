Friend NotInheritable Class SaveDirectoryProvider
    Friend Shared Function GetFolder() As String
        Return Microsoft.VisualBasic.FileIO.SpecialDirectories.MyDocuments
    End Function
End Class
