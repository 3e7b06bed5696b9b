' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
    End Class
End Namespace
