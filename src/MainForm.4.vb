Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Role permissions are applied to the ribbon before the gallery items are synchronised.
    ''' </summary>
    Private Sub ApplyStartupSettings()
        ' Any nonzero stored value turns the flag on; only zero turns it off.
        RoleMatrices.ApplyRibbonPermissions(MainRibbon, EmbeddedData.ReadInt32(2176) <> 0)
        Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(2180))
        ' The stored index must fall inside the array, or this assignment throws
        ' IndexOutOfRangeException.
        args(EmbeddedData.ReadInt32(2184)) = ResourceStrings2.GetString2(17414)
        SyncGalleryItems(args)
    End Sub
End Class
