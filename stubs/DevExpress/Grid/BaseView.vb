' Stands in for DevExpress.XtraGrid.Views.Base.BaseView: a view of a GridControl, with its layout saved as plain XML.
Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property ViewCaption As String = ""
        Public Property GridControl As GridControl
        Public Property Tag As Object

        Public Overridable Sub RefreshData()
        End Sub

        Public Overridable Sub SaveLayoutToStream(stream As IO.Stream)
        End Sub

        Public Overridable Sub RestoreLayoutFromStream(stream As IO.Stream)
        End Sub

        Public Sub SaveLayoutToXml(xmlFile As String)
            Using fs As New IO.FileStream(xmlFile, IO.FileMode.Create)
                SaveLayoutToStream(fs)
            End Using
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
            Using fs As New IO.FileStream(xmlFile, IO.FileMode.Open, IO.FileAccess.Read)
                RestoreLayoutFromStream(fs)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
