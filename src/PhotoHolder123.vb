Friend NotInheritable Class PhotoHolder123
    Public Shared Sub Invoke(value As Boolean)
        Application.SetCompatibleTextRenderingDefault(value)
    End Sub
End Class
