Friend NotInheritable Class UsedTypeSeventeenCaster
    Friend Shared Function ToUsedTypeSeventeen(form As Form) As MainForm2
        Return CType(form, MainForm2)
    End Function
End Class
