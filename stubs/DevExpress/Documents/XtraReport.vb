' Stands in for DevExpress: DevExpress.XtraReports.UI, a report with its bands, controls and styles, keeping what the designer code sets.
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Namespace DevExpress.XtraReports.UI
    Public Enum GroupUnion
        None
        WholePage
        WithFirstDetail
    End Enum

    Public Enum GroupFooterUnion
        None
        WithLastDetail
    End Enum

    Public Enum HorizontalAnchorStyles
        None
        Left
        Right
        Both
    End Enum

    Public Enum VerticalAnchorStyles
        None
        Top
        Bottom
        Both
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Class StylePriority
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
    End Class

    Public Class ExpressionBinding
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName
            Me.PropertyName = propertyName
            Me.Expression = expression
        End Sub
        Public Property EventName As String
        Public Property PropertyName As String
        Public Property Expression As String
    End Class

    Public Class GroupField
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder
    End Class

    Public Class XRControlStyle
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
    End Class

    Public Class XRControl
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
        Public ReadOnly Property StylePriority As New StylePriority()
        Public Property StyleName As String
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Borders As BorderSide
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property HeightF As Single
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        Public Property AnchorVertical As VerticalAnchorStyles
    End Class

    Public Class Band : Inherits XRControl : End Class
    Public Class DetailBand : Inherits Band : End Class
    Public Class TopMarginBand : Inherits Band : End Class
    Public Class BottomMarginBand : Inherits Band : End Class
    Public Class ReportHeaderBand : Inherits Band : End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property GroupUnion As GroupUnion
        Public Property Level As Integer
    End Class

    Public Class GroupFooterBand
        Inherits Band
        Public Property GroupUnion As GroupFooterUnion
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)
        Public Property Weight As Double
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New List(Of XRTableRow)
        Public Property OddStyleName As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRPanel : Inherits XRControl : End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRPageInfo
        Inherits XRLabel
        Public Property PageInfo As PageInfo
        Public Property TextFormatString As String
    End Class

    Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize
        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DataAdapter As Object
        Public Property Version As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
