Imports DevExpress.XtraTab

Friend NotInheritable Class SlotHolder020
    Friend Shared Function GetSelected(tabs As XtraTabControl) As XtraTabPage
        Return tabs.SelectedTabPage
    End Function
End Class
