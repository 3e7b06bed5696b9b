Imports DevExpress.XtraBars

Partial NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Components As System.ComponentModel.IContainer
    Private CurrentState As AccessMode
    Private SelectedLabel As String

    Public Sub New(mode As AccessMode, caption As String)
        Me.InitializeComponent()
        InstanceHolder862.Invoke(Me.MainDockPanel, StringTable.GetString(451197))

        CurrentState = mode
        Select Case CInt(CurrentState) - EmbeddedData.ReadInt32(123736)
            Case 0, 4, 5
            Case Else
                ProtectedHolder125.SetAllowClose(Me.MainDockPanel, EmbeddedData.ReadInt32(123740) <> 0)
        End Select
        InstanceHolder862.Invoke(Me.MainDockPanel, "")
        SlotHolder008.Invoke(Me, caption)
        SelectedLabel = TextFormatter.Execute(SharedInstanceHolder040.Invoke(Me), InstanceHolder02.Execute(CInt(CurrentState)), ExportContext.AuthCredentials.Current)

        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384543), StringTable.GetString(381831), StringTable.GetString(273530), Me.ReportsSubItem, EmbeddedData.ReadInt32(123744) <> 0, EmbeddedData.ReadInt32(123748) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384588), StringTable.GetString(384631), StringTable.GetString(270743), Me.ReportsSubItem, EmbeddedData.ReadInt32(123752) <> 0, EmbeddedData.ReadInt32(123756) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384670), StringTable.GetString(262636), StringTable.GetString(274961), Me.ReportsSubItem, EmbeddedData.ReadInt32(123760) <> 0, EmbeddedData.ReadInt32(123764) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384701), StringTable.GetString(384746), StringTable.GetString(274922), Me.ReportsSubItem, EmbeddedData.ReadInt32(123768) <> 0, EmbeddedData.ReadInt32(123772) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384813), StringTable.GetString(384854), StringTable.GetString(22836), Me.ReportsSubItem, EmbeddedData.ReadInt32(123776) <> 0, EmbeddedData.ReadInt32(123780) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384937), StringTable.GetString(384968), StringTable.GetString(269592), Me.ReportsSubItem, EmbeddedData.ReadInt32(123784) <> 0, EmbeddedData.ReadInt32(123788) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384997), StringTable.GetString(385030), StringTable.GetString(385071), Me.ReportsSubItem, EmbeddedData.ReadInt32(123792) <> 0, EmbeddedData.ReadInt32(123796) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385096), StringTable.GetString(385127), StringTable.GetString(385186), Me.ReportsSubItem, EmbeddedData.ReadInt32(123800) <> 0, EmbeddedData.ReadInt32(123804) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385211), StringTable.GetString(385250), StringTable.GetString(385321), Me.ReportsSubItem, EmbeddedData.ReadInt32(123808) <> 0, EmbeddedData.ReadInt32(123812) <> 0, PictureHolder97.Picture)
        Dim subItem As BarSubItem = BarSubItemCaster.ToBarSubItem(Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385332), StringTable.GetString(385347), StringTable.GetString(9196), Nothing, EmbeddedData.ReadInt32(123816) <> 0, EmbeddedData.ReadInt32(123820) <> 0, AppResources.new_32x32))

        Dim isAllowed As Boolean = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123824), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123828), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385356), StringTable.GetString(385383), StringTable.GetString(383649), subItem, EmbeddedData.ReadInt32(123832) <> 0, EmbeddedData.ReadInt32(123836) <> 0, InstanceHolder702.Invoke(Me.ExportIcon1))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123840), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123844), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385406), StringTable.GetString(385449), StringTable.GetString(383670), subItem, EmbeddedData.ReadInt32(123848) <> 0, EmbeddedData.ReadInt32(123852) <> 0, InstanceHolder702.Invoke(Me.ExportIcon2))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123856), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123860), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385492), StringTable.GetString(385517), StringTable.GetString(383707), subItem, EmbeddedData.ReadInt32(123864) <> 0, EmbeddedData.ReadInt32(123868) <> 0, InstanceHolder702.Invoke(Me.ExportIcon3))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123872), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123876), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385564), StringTable.GetString(385587), StringTable.GetString(383760), subItem, EmbeddedData.ReadInt32(123880) <> 0, EmbeddedData.ReadInt32(123884) <> 0, InstanceHolder702.Invoke(Me.ExportIcon4))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123888), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123892), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385622), StringTable.GetString(385643), StringTable.GetString(383745), subItem, EmbeddedData.ReadInt32(123896) <> 0, EmbeddedData.ReadInt32(123900) <> 0, InstanceHolder702.Invoke(Me.ExportIcon5))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123904), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123908), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385660), StringTable.GetString(385689), StringTable.GetString(383777), subItem, EmbeddedData.ReadInt32(123912) <> 0, EmbeddedData.ReadInt32(123916) <> 0, InstanceHolder702.Invoke(Me.ExportIcon6))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123920), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123924), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(334286), StringTable.GetString(346313), StringTable.GetString(383726), subItem, EmbeddedData.ReadInt32(123928) <> 0, EmbeddedData.ReadInt32(123932) <> 0, AppResources.tableofcontent_32x32)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            Dim shouldDispose As Integer
            If disposing AndAlso Components IsNot Nothing Then
                shouldDispose = EmbeddedData.ReadInt32(114348)
            Else
                shouldDispose = EmbeddedData.ReadInt32(114344)
            End If
            If (shouldDispose And &HFF) <> 0 Then
                TypeHolder16.Invoke(Components)
            End If
            SingletonHolder24.Execute(Me, disposing)
        Catch ex As Exception
            ExceptionReporter.HandleFormError(ex, Me, disposing)
            Throw
        End Try
    End Sub
End Class
