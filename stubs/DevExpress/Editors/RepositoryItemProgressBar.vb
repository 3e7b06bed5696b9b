' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemProgressBar.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property ShowTitle As Boolean
        Public Property PercentView As Boolean = True
        Public Property [Step] As Integer = 10
        Public Property Minimum As Integer
            Get
                Return Bar().Minimum
            End Get
            Set(value As Integer)
                Bar().Minimum = value
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return Bar().Maximum
            End Get
            Set(value As Integer)
                Bar().Maximum = value
            End Set
        End Property
        Private Function Bar() As ProgressBar
            Return DirectCast(OwnerEdit, ProgressBar)
        End Function
    End Class
End Namespace
