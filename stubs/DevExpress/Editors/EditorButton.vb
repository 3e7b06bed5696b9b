' Stands in for DevExpress: DevExpress.XtraEditors.Controls.EditorButton, its collection and image options.
Namespace DevExpress.XtraEditors.Controls
    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property Location As ImageLocation
    End Class
    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageOptions As EditorButtonImageOptions, shortcut As DevExpress.Utils.KeyShortcut, appearance As DevExpress.Utils.AppearanceObject, appearanceHovered As DevExpress.Utils.AppearanceObject, appearancePressed As DevExpress.Utils.AppearanceObject, appearanceDisabled As DevExpress.Utils.AppearanceObject, toolTip As String, tag As Object, superTip As DevExpress.Utils.SuperToolTip, toolTipAnchor As DevExpress.Utils.ToolTipAnchor)
            Me.Kind = kind : Me.Caption = caption : Me.Enabled = enabled : Me.Visible = visible : Me.ImageOptions = imageOptions : Me.Tag = tag
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property ImageOptions As New EditorButtonImageOptions()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Friend Event Changed As EventHandler
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class
    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
End Namespace
