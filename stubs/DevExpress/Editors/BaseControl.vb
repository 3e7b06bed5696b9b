' Stands in for DevExpress: DevExpress.XtraEditors.BaseControl.
Namespace DevExpress.XtraEditors
    Public Class BaseControl
        Inherits Control
        Public Property ToolTip As String = ""
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
    End Class
End Namespace
