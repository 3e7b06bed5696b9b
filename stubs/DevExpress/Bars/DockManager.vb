' Stands in for DevExpress.XtraBars.Docking.DockManager (DevExpress): its panels are docked controls of its form.
Namespace DevExpress.XtraBars.Docking
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        Public Event VisibilityChanged As VisibilityChangedEventHandler
        Public Event EndSizing As DockPanelEventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Form As ContainerControl
        Public ReadOnly Property RootPanels As New BarCollection(Of DockPanel)
        Public ReadOnly Property AutoHideContainers As New BarCollection(Of AutoHideContainer)
        Public ReadOnly Property TopZIndexControls As New System.Collections.Specialized.StringCollection

        Friend Sub RaiseVisibilityChanged(e As VisibilityChangedEventArgs)
            RaiseEvent VisibilityChanged(Me, e)
        End Sub

        Friend Sub RaiseEndSizing(e As DockPanelEventArgs)
            RaiseEvent EndSizing(Me, e)
        End Sub

        ' The docked panels and those hidden in auto-hide containers, which the layout file lists by name.
        Private Function AllPanels() As List(Of DockPanel)
            Return RootPanels.Concat(AutoHideContainers.SelectMany(Function(c) c.Controls.OfType(Of DockPanel)())).ToList()
        End Function

        Public Sub SaveLayoutToXml(xmlFile As String)
            Dim root As New XElement("Panels", AllPanels().Select(Function(p) New XElement("Panel", New XAttribute("Name", p.Name), New XAttribute("Dock", p.Dock.ToString()), New XAttribute("Width", p.Width), New XAttribute("Height", p.Height), New XAttribute("Visibility", p.Visibility.ToString()))))
            root.Save(xmlFile)
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
            Dim panels = AllPanels()
            For Each e In XDocument.Load(xmlFile).Descendants("Panel")
                Dim p = panels.FirstOrDefault(Function(x) x.Name = CStr(e.Attribute("Name")))
                If p Is Nothing Then Continue For
                If e.Attribute("Dock") IsNot Nothing Then p.Dock = CType([Enum].Parse(GetType(DockingStyle), CStr(e.Attribute("Dock"))), DockingStyle)
                If e.Attribute("Width") IsNot Nothing Then p.Size = New Size(CInt(e.Attribute("Width")), CInt(e.Attribute("Height")))
                If e.Attribute("Visibility") IsNot Nothing Then p.Visibility = CType([Enum].Parse(GetType(DockVisibility), CStr(e.Attribute("Visibility"))), DockVisibility)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each panel As DockPanel In RootPanels
                panel.DockManager = Me
            Next
            For Each container As AutoHideContainer In AutoHideContainers
                For Each panel As DockPanel In container.Controls.OfType(Of DockPanel)()
                    panel.DockManager = Me
                Next
            Next
        End Sub
    End Class
End Namespace
