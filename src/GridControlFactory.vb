Friend NotInheritable Class GridControlFactory
    Public Shared Function Create() As DevExpress.XtraGrid.GridControl
        Return New DevExpress.XtraGrid.GridControl()
    End Function
End Class
