Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class SharedInstanceHolder029
    Friend Shared Function Invoke(e As ButtonPressedEventArgs) As EditorButton
        Return e.Button
    End Function
End Class
