' Stands in for DevExpress.XtraBars.Navigation.AccordionControl (DevExpress): a column of element buttons;
' a click raises ElementClick and opens or closes a group, showing its children and content.
Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionControl
        Inherits Panel
        Implements ISupportInitialize

        Public Event ElementClick As ElementClickEventHandler
        Public Event ExpandStateChanged As ExpandStateChangedEventHandler

        Public Sub New()
            AutoScroll = True
            AddHandler Elements.Changed, Sub() Rebuild()
        End Sub

        Public ReadOnly Property Elements As New BarCollection(Of AccordionControlElement)
        Public Property AllowItemSelection As Boolean
        Public Property SelectedElement As AccordionControlElement

        Friend Sub RaiseExpandStateChanged(element As AccordionControlElement)
            RaiseEvent ExpandStateChanged(Me, New ExpandStateChangedEventArgs(element))
        End Sub

        Friend Sub Rebuild()
            Dim shown As New List(Of Control)()
            AddElements(Elements, 0, shown)
            SuspendLayout()
            For Each c As Control In Controls.Cast(Of Control)().ToArray()
                If Not shown.Contains(c) Then
                    If TypeOf c Is AccordionContentContainer Then c.Visible = False Else Controls.Remove(c)
                End If
            Next
            For Each c As Control In shown
                c.Dock = DockStyle.Top
                c.Visible = True
                Controls.Add(c)
                c.BringToFront()
            Next
            ResumeLayout()
        End Sub

        Private Sub AddElements(list As IEnumerable(Of AccordionControlElement), level As Integer, shown As List(Of Control))
            For Each element As AccordionControlElement In list
                element.AccordionControl = Me
                If Not element.Visible Then Continue For
                Dim target As AccordionControlElement = element
                Dim header As New Button() With {.Text = element.Text, .Enabled = element.Enabled, .Height = 28, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(level * 16, 0, 0, 0), .Image = element.ImageOptions.Image, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText}
                AddHandler header.Click, Sub() ClickElement(target)
                shown.Add(header)
                If element.Expanded Then
                    If element.ContentContainer IsNot Nothing Then shown.Add(element.ContentContainer)
                    AddElements(element.Elements, level + 1, shown)
                End If
            Next
        End Sub

        Private Sub ClickElement(element As AccordionControlElement)
            Dim e As New ElementClickEventArgs(element)
            element.OnClick()
            RaiseEvent ElementClick(Me, e)
            If e.Handled Then Return
            If element.Style = ElementStyle.Item Then SelectedElement = element
            If element.Style = ElementStyle.Group OrElse element.ContentContainer IsNot Nothing Then element.Expanded = Not element.Expanded
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub
    End Class
End Namespace
