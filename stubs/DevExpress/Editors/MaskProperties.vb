' Stands in for DevExpress: DevExpress.XtraEditors.Mask.
Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
        TimeSpan
    End Enum
    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property BeepOnError As Boolean
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property ShowPlaceHolders As Boolean = True
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property SaveLiteral As Boolean = True
        Public Property PlaceHolder As Char = "_"c
    End Class
End Namespace
