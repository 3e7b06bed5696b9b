Imports DevExpress.XtraVerticalGrid

Friend NotInheritable Class VGridControlCaster
    Friend Shared Function TryAsVGridControl(value As Object) As VGridControl
        Return TryCast(value, VGridControl)
    End Function
End Class
