Friend NotInheritable Class PhotoHolder095
    Public Shared Sub Apply(items As DevExpress.XtraBars.BarItems, values As DevExpress.XtraBars.BarItem())
        items.AddRange(values)
    End Sub
End Class
