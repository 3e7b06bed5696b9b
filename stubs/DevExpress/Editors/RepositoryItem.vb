' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItem, the editor settings base.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private _readOnly As Boolean
        Friend OwnerEdit As Control
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property NullText As String = ""
        Public Property BorderStyle As BorderStyles
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If TypeOf OwnerEdit Is TextBoxBase Then DirectCast(OwnerEdit, TextBoxBase).ReadOnly = value
                If TypeOf OwnerEdit Is ComboBox Then OwnerEdit.Enabled = Not value
            End Set
        End Property
        Public Overridable Function GetDisplayText(editValue As Object) As String
            Return DisplayFormat.GetDisplayText(editValue)
        End Function
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanged(sender As Object)
            RaiseEvent EditValueChanged(sender, EventArgs.Empty)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
