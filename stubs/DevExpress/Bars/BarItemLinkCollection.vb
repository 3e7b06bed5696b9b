' Stands in for DevExpress.XtraBars.BarItemLinkCollection (DevExpress).
Namespace DevExpress.XtraBars
    Public Class BarItemLinkCollection
        Inherits BarCollection(Of BarItemLink)

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            Add(link)
            Return link
        End Function

        Public Overloads Function IndexOf(item As BarItem) As Integer
            For i As Integer = 0 To Count - 1
                If Me(i).Item Is item Then Return i
            Next
            Return -1
        End Function
    End Class
End Namespace
