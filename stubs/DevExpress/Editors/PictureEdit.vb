' Stands in for DevExpress: DevExpress.XtraEditors.PictureEdit, a PictureBox whose EditValue is an Image or its bytes.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class PictureEdit
        Inherits PictureBox
        Private ReadOnly _props As New RepositoryItemPictureEdit()
        Private _value As Object
        Public Sub New()
            _props.OwnerEdit = Me
        End Sub
        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return _props
            End Get
        End Property
        Public Event EditValueChanged As EventHandler
        Public Property EditValue As Object
            Get
                Return If(_value, Image)
            End Get
            Set(value As Object)
                _value = value
                If TypeOf value Is Image Then
                    Image = DirectCast(value, Image)
                ElseIf TypeOf value Is Byte() AndAlso DirectCast(value, Byte()).Length > 0 Then
                    Try
                        Image = Image.FromStream(New IO.MemoryStream(DirectCast(value, Byte())))
                    Catch ex As ArgumentException
                        Image = Nothing
                    End Try
                Else
                    Image = Nothing
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property
    End Class
End Namespace
