Friend NotInheritable Class ProtectedHolder64
    Public Shared Function Apply(appearances As DevExpress.XtraGrid.Views.Grid.GridViewAppearances) As DevExpress.Utils.AppearanceObject
        Return appearances.Row
    End Function
    Public Shared Function Invoke(appearances As DevExpress.XtraGrid.Views.Grid.GridViewAppearances) As DevExpress.Utils.AppearanceObject
        Return appearances.Row
    End Function
End Class
