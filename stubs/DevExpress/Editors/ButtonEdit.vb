' Stands in for DevExpress: DevExpress.XtraEditors.ButtonEdit, a TextBox showing its editor buttons at the right.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Sub New()
            AddHandler Properties.Buttons.Changed, AddressOf ShowButtons
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        Private Sub ShowButtons(sender As Object, e As EventArgs)
            Controls.Clear()
            For Each b In Properties.Buttons
                Dim eb = b
                Dim c As New Button() With {.Text = If(b.Caption <> "", b.Caption, If(b.Kind = ButtonPredefines.Combo, "v", "...")), .Width = 20, .Dock = DockStyle.Right, .Visible = b.Visible, .Enabled = b.Enabled, .Cursor = Cursors.Default}
                AddHandler c.Click, Sub() PerformClick(eb)
                Controls.Add(c)
            Next
        End Sub
        Public Sub PerformClick(button As EditorButton)
            OnButtonPressed(button)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonPressed(Me, button)
        End Sub
        Protected Overridable Sub OnButtonPressed(button As EditorButton)
        End Sub
    End Class
End Namespace
