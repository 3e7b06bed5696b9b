Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SharedHolder1373
    Friend Shared Function Invoke(item As RepositoryItem) As AppearanceObject
        Return item.Appearance
    End Function
End Class
