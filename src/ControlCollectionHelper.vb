Friend NotInheritable Class ControlCollectionHelper
    Public Shared Function Invoke(menu As DevExpress.Utils.Menu.DXPopupMenu) As DevExpress.Utils.Menu.DXMenuItemCollection
        Return menu.Items
    End Function
End Class
