Friend NotInheritable Class InstanceHolder303
    Public Shared Sub Invoke(e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs, valid As Boolean)
        e.Valid = valid
    End Sub
    Public Shared Sub SetValid(e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs, valid As Boolean)
        e.Valid = valid
    End Sub
End Class
