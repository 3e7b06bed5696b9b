Friend NotInheritable Class InstanceHolder303
    Public Shared Sub Invoke(e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs, valid As Boolean)
        e.Valid = valid
    End Sub
    Public Shared Sub SetValid(e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs, valid As Boolean)
        e.Valid = valid
    End Sub
    Public Shared Sub c10979748b38de911641157d6c7fb43f4(e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs, valid As Boolean)
        e.Valid = valid
    End Sub
End Class
