Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedInstanceHolder017
    Friend Shared Function Create() As Dictionary(Of Integer, GroupControl)
        Return New Dictionary(Of Integer, GroupControl)()
    End Function
End Class
