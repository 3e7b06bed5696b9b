Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SessionHost
    Friend Shared Function Apply(appearances As GridViewAppearances) As AppearanceObject
        Return appearances.HeaderPanel
    End Function
    Friend Shared Function Invoke(appearances As GridViewAppearances) As AppearanceObject
        Return appearances.HeaderPanel
    End Function
End Class
