' Stands in for DevExpress: DevExpress.XtraEditors.ColorEdit, a text box holding a Color; its button opens a ColorDialog.
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors
    Public Class ColorEdit
        Inherits PopupBaseEdit
        Public Property Color As Color
            Get
                Return If(TypeOf EditValue Is Color, CType(EditValue, Color), Color.Empty)
            End Get
            Set(value As Color)
                EditValue = value
            End Set
        End Property
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is Color Then Return If(CType(value, Color).IsEmpty, "", CType(value, Color).Name)
            Return MyBase.FormatValue(value)
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Return If(text = "", Color.Empty, Color.FromName(text))
        End Function
        Protected Overrides Sub OnButtonPressed(button As EditorButton)
            Using d As New ColorDialog() With {.Color = Color}
                If d.ShowDialog(Me) = DialogResult.OK Then Color = d.Color
            End Using
        End Sub
    End Class
End Namespace
