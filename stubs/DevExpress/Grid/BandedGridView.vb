' Stands in for DevExpress.XtraGrid.Views.BandedGrid: banded views show their columns as a plain grid view does; bands are plain properties.
Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridView
        Inherits Grid.GridView
        Public ReadOnly Property Bands As New GridBandCollection()
    End Class

    Public Class BandedGridColumn
        Inherits Columns.GridColumn
        Public Property OwnerBand As GridBand
    End Class

    Public Class GridBand
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Children As New GridBandCollection()
        Public ReadOnly Property Columns As New BandedGridColumnCollection(Me)
    End Class

    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

    Public Class BandedGridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of BandedGridColumn)
        Private ReadOnly _band As GridBand

        Public Sub New(band As GridBand)
            _band = band
        End Sub

        Public Sub AddRange(columns As BandedGridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            MyBase.InsertItem(index, item)
            item.OwnerBand = _band
        End Sub
    End Class
End Namespace
