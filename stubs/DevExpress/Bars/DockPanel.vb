' Stands in for DevExpress.XtraBars.Docking.DockPanel (DevExpress): a panel docked on its form, headed by its text.
Namespace DevExpress.XtraBars.Docking
    Public Class DockPanel
        Inherits Panel

        Private _dock As DockingStyle = DockingStyle.Float
        Private _visibility As DockVisibility

        Public Event VisibilityChanged As VisibilityChangedEventHandler
        Public Event ClosedPanel As DockPanelEventHandler
        Public Event EndSizing As DockPanelEventHandler
        Public Event CustomButtonClick As DevExpress.XtraBars.Docking2010.ButtonEventHandler

        Public Sub New()
            Padding = New Padding(0, 22, 0, 0)
        End Sub

        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public ReadOnly Property Options As New DockPanelOptions
        Public Property DockManager As DockManager

        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                MyBase.Dock = If(value = DockingStyle.Float, DockStyle.None, CType([Enum].Parse(GetType(DockStyle), value.ToString()), DockStyle))
            End Set
        End Property

        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                If value = _visibility Then Return
                Dim old As DockVisibility = _visibility
                _visibility = value
                Visible = value <> DockVisibility.Hidden
                FitContainer()
                RaiseEvent VisibilityChanged(Me, New VisibilityChangedEventArgs(Me, old))
                If DockManager IsNot Nothing Then DockManager.RaiseVisibilityChanged(New VisibilityChangedEventArgs(Me, old))
            End Set
        End Property

        Public Shadows Sub Show()
            Visibility = DockVisibility.Visible
        End Sub

        Public Shadows Sub Hide()
            Visibility = DockVisibility.Hidden
        End Sub

        Public Sub Close()
            Hide()
            RaiseEvent ClosedPanel(Me, New DockPanelEventArgs(Me))
        End Sub

        Protected Overrides Sub OnResize(eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            FitContainer()
            If IsHandleCreated Then
                RaiseEvent EndSizing(Me, New DockPanelEventArgs(Me))
                If DockManager IsNot Nothing Then DockManager.RaiseEndSizing(New DockPanelEventArgs(Me))
            End If
            Invalidate()
        End Sub

        Private Sub FitContainer()
            Dim container = TryCast(Parent, AutoHideContainer)
            If container IsNot Nothing Then container.Fit()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, Padding.Top)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(4, 0, Width - 4, Padding.Top), SystemColors.ActiveCaptionText, TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
