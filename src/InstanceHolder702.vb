Friend NotInheritable Class InstanceHolder702
    Public Shared Function Invoke(item As DevExpress.XtraBars.BarItem) As Image
        Return item.Glyph
    End Function
End Class
