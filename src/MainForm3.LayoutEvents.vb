' Handles the main form's layout events: accordion clicks and expansions load panels through
' LoadElementPanels, and dock panel or form size changes keep the accordion as wide as the form,
' less the docked panel and a two-pixel margin.
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraGrid.Views.Grid

Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' An item does nothing; any other element has the panels of each of its child elements loaded.
    ''' </summary>
    Private Sub OnAccordionElementClick(sender As Object, e As ElementClickEventArgs)
        If e.Element.Style = ElementStyle.Item Then
        Else
            For Each i As AccordionControlElement In e.Element.Elements
                LoadElementPanels(i)
            Next
        End If
    End Sub

    Private Sub OnAccordionExpandStateChanged(sender As Object, e As ExpandStateChangedEventArgs)
        ' Collapsing only clears the element's Tag, while expanding loads that element's own
        ' panels, not its children's.
        If e.Element.Expanded = False Then
            e.Element.Tag = ""
        Else
            LoadElementPanels(e.Element)
        End If
    End Sub

    Private Sub OnDockPanelVisibilityChanged(sender As Object, e As DockPanelEventArgs)
        ' For example, a 1000-pixel form with a visible 250-pixel dock panel gives 748, or 998
        ' when the panel is hidden.
        AccordionControl.Width = If(DocDonHang.Visibility = DockVisibility.Visible, Me.Width - DocDonHang.Width - 2, Me.Width - 2)
    End Sub

    Private Sub OnDockPanelSizeChanged(sender As Object, e As DockPanelEventArgs)
        ' This subtracts the dock width whether or not the panel is visible.
        AccordionControl.Width = Me.Width - DocDonHang.Width - 2
    End Sub

    Private Sub OnPrintButtonClick(sender As Object, e As EventArgs)
        Try
            AccessChecker.CheckAccess(MainGrid, "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub OnFormResized(sender As Object, e As EventArgs)
        AccordionControl.Width = Me.Width - DocDonHang.Width - 2
    End Sub
End Class
