Friend NotInheritable Class DecimalResetter
    Public Shared Sub Reset(ByRef value As Decimal)
        value = Decimal.Zero
    End Sub
End Class
