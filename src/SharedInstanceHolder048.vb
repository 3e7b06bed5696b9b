Friend NotInheritable Class SharedInstanceHolder048
    Friend Shared Sub Apply(target As Control, anchor As AnchorStyles)
        target.Anchor = anchor
    End Sub
    Friend Shared Sub Invoke(target As Control, anchor As AnchorStyles)
        target.Anchor = anchor
    End Sub
End Class
