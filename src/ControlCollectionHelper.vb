Friend NotInheritable Class ControlCollectionHelper
    Public Shared Function Invoke(menu As DevExpress.Utils.Menu.DXPopupMenu) As List(Of DevExpress.Utils.Menu.DXMenuItem)
        Return menu.Items
    End Function
End Class
