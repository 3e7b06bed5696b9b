Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class SingletonHolder38
    Friend Shared Function Create(kind As ButtonPredefines) As EditorButton
        Return New EditorButton(kind)
    End Function
End Class
