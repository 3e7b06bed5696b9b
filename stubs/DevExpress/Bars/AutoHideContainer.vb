' Stands in for DevExpress.XtraBars.Docking.AutoHideContainer (DevExpress): holds auto-hidden panels; it is as wide
' (or high) as its shown panels, so they are shown plainly.
Namespace DevExpress.XtraBars.Docking
    Public Class AutoHideContainer
        Inherits Panel

        Private ReadOnly Property Vertical As Boolean
            Get
                Return Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom
            End Get
        End Property

        Private ReadOnly Property Extent As Integer
            Get
                Dim e As Integer = 0
                For Each p As DockPanel In Controls.OfType(Of DockPanel)()
                    If p.Visibility <> DockVisibility.Hidden Then e = Math.Max(e, If(Vertical, p.Height, p.Width))
                Next
                Return e
            End Get
        End Property

        Friend Sub Fit()
            If Vertical Then Height = Extent Else Width = Extent
            PerformLayout()
        End Sub

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If Vertical Then height = Extent Else width = Extent
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Fit()
        End Sub
    End Class
End Namespace
