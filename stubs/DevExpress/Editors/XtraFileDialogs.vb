' Stands in for DevExpress: DevExpress.XtraEditors.XtraOpenFileDialog and XtraSaveFileDialog, which show the standard file dialogs.
Namespace DevExpress.XtraEditors
    Public MustInherit Class XtraFileDialogBase
        Inherits Component
        Public Property FileName As String = ""
        Public Property Filter As String = ""
        Public Property FilterIndex As Integer = 1
        Public Property Title As String = ""
        Public Property FileNames As String() = New String() {}
        Protected MustOverride Function CreateDialog() As FileDialog
        Public Function ShowDialog(Optional owner As IWin32Window = Nothing) As DialogResult
            Using d = CreateDialog()
                d.FileName = FileName : d.Filter = Filter : d.FilterIndex = FilterIndex : d.Title = Title
                Dim r = d.ShowDialog(owner)
                If r = DialogResult.OK Then
                    FileName = d.FileName : FileNames = d.FileNames : FilterIndex = d.FilterIndex
                End If
                Return r
            End Using
        End Function
    End Class
    Public Class XtraOpenFileDialog
        Inherits XtraFileDialogBase
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Multiselect As Boolean
        Protected Overrides Function CreateDialog() As FileDialog
            Return New OpenFileDialog() With {.Multiselect = Multiselect}
        End Function
    End Class
    Public Class XtraSaveFileDialog
        Inherits XtraFileDialogBase
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Protected Overrides Function CreateDialog() As FileDialog
            Return New SaveFileDialog()
        End Function
    End Class
End Namespace
