' Click handlers for MainForm's bar and list items. Most follow one pattern: call
' AccessChecker.HasAccess with LayoutControl2, an identifier and a resource string, and only when
' it returns False build a child form, hand it to ZoomLevels.SetMdiParent with Me, then show it
' through SharedHolder107.Show. The status handler picks one of five bar status items before
' running that pattern. The split-list handler parses two values out of the clicked entry's text.
' RemoveMatchingItem scans LayoutControl2's items and removes the first one that matches.
' LaunchExternalApp starts a program built from ExternalAppPathItem and reports any failure in a
' message box.
Imports DevExpress.XtraBars

Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OpenRecordItemClick(sender As Object, e As ItemClickEventArgs)
        ' TryCast yields Nothing when the clicked item is not a BarButtonItem. The item's
        ' TypeHolder124 value is the identifier for the access check, and its SlotHolder003 value,
        ' converted by InstanceHolder70, goes to the ComponentHostForm constructor.
        Dim Bt As BarButtonItem = BarButtonItemCaster.TryCast(PhotoHolder120.Invoke(e))
        If Not AccessChecker.HasAccess(LayoutControl2, TypeHolder124.Invoke(Bt), ResourceStrings2.GetString2(21352), EmbeddedData.ReadInt32(2900) <> 0) Then
            Dim Forma As New ComponentHostForm(InstanceHolder70.Convert2(SlotHolder003.Invoke(Bt)))
            ZoomLevels.SetMdiParent(Forma, Me)
            SharedHolder107.Show(Forma)
        End If
    End Sub

    Private Sub OpenNewItemClick(sender As Object, e As ItemClickEventArgs)
        ' Unlike OpenRecordItemClick, the identifier here is a literal and is not read from the
        ' clicked item.
        If Not AccessChecker.HasAccess(LayoutControl2, "", ResourceStrings2.GetString2(21401), EmbeddedData.ReadInt32(2904) <> 0) Then
            Dim Forma As New MainForm2
            ZoomLevels.SetMdiParent(Forma, Me)
            SharedHolder107.Show(Forma)
        End If
    End Sub

    Private Sub OpenFilterDialogItemClick(sender As Object, e As ItemClickEventArgs)
        ' Belge stays Nothing and both text arguments are empty, so the same FilterDialog opened
        ' by SplitListItemClick starts here with no preset values.
        Dim Belge As PageScraper.Document = Nothing
        If Not AccessChecker.HasAccess(LayoutControl2, ResourceStrings2.GetString2(21414), ResourceStrings2.GetString2(21401), EmbeddedData.ReadInt32(2908) <> 0) Then
            Dim Forma As New FilterDialog(Belge, "", "")
            ZoomLevels.SetMdiParent(Forma, Me)
            SharedHolder107.Show(Forma)
        End If
    End Sub

    Private Sub OpenStatusItemClick(sender As Object, e As ItemClickEventArgs)
        Dim Bt As BarButtonItem = BarButtonItemCaster.TryCast(PhotoHolder120.Invoke(e))
        Dim BtName As String = PhotoHolder074.Invoke(Bt)

        ' The clicked button's PhotoHolder074 value is compared with each status item's in turn,
        ' and the first match wins. If none of the five match, the click does nothing. Each branch
        ' differs only in its status item and the EmbeddedData offsets it reads.
        If SharedHolder048.Call(BtName, PhotoHolder074.Invoke(BarStatusItem1), EmbeddedData.ReadInt32(2912) <> 0) = EmbeddedData.ReadInt32(2916) Then
            If Not AccessChecker.HasAccess(LayoutControl2, TypeHolder124.Invoke(BarStatusItem1), ResourceStrings2.GetString2(21453), EmbeddedData.ReadInt32(2920) <> 0) Then
                ' Both the access identifier and the MainForm3 argument come from the matched
                ' status item, not from Bt. The AccessMode is read from EmbeddedData separately
                ' for each branch.
                Dim Forma As New MainForm3(CType(EmbeddedData.ReadInt32(2924), MainForm3.AccessMode), TypeHolder124.Invoke(BarStatusItem1))
                ZoomLevels.SetMdiParent(Forma, Me)
                SharedHolder107.Show(Forma)
            End If

        ElseIf SharedHolder048.Call(BtName, PhotoHolder074.Invoke(BarStatusItem2), EmbeddedData.ReadInt32(2928) <> 0) = EmbeddedData.ReadInt32(2932) Then
            If Not AccessChecker.HasAccess(LayoutControl2, TypeHolder124.Invoke(BarStatusItem2), ResourceStrings2.GetString2(21453), EmbeddedData.ReadInt32(2936) <> 0) Then
                Dim Forma As New MainForm3(CType(EmbeddedData.ReadInt32(2940), MainForm3.AccessMode), TypeHolder124.Invoke(BarStatusItem2))
                ZoomLevels.SetMdiParent(Forma, Me)
                SharedHolder107.Show(Forma)
            End If

        ElseIf SharedHolder048.Call(BtName, PhotoHolder074.Invoke(BarStatusItem3), EmbeddedData.ReadInt32(2944) <> 0) = EmbeddedData.ReadInt32(2948) Then
            If Not AccessChecker.HasAccess(LayoutControl2, TypeHolder124.Invoke(BarStatusItem3), ResourceStrings2.GetString2(21453), EmbeddedData.ReadInt32(2952) <> 0) Then
                Dim Forma As New MainForm3(CType(EmbeddedData.ReadInt32(2956), MainForm3.AccessMode), TypeHolder124.Invoke(BarStatusItem3))
                ZoomLevels.SetMdiParent(Forma, Me)
                SharedHolder107.Show(Forma)
            End If

        ElseIf SharedHolder048.Call(BtName, PhotoHolder074.Invoke(BarStatusItem4), EmbeddedData.ReadInt32(2960) <> 0) = EmbeddedData.ReadInt32(2964) Then
            If Not AccessChecker.HasAccess(LayoutControl2, TypeHolder124.Invoke(BarStatusItem4), ResourceStrings2.GetString2(21453), EmbeddedData.ReadInt32(2968) <> 0) Then
                Dim Forma As New MainForm3(CType(EmbeddedData.ReadInt32(2972), MainForm3.AccessMode), TypeHolder124.Invoke(BarStatusItem4))
                ZoomLevels.SetMdiParent(Forma, Me)
                SharedHolder107.Show(Forma)
            End If

        ElseIf SharedHolder048.Call(BtName, PhotoHolder074.Invoke(BarStatusItem5), EmbeddedData.ReadInt32(2976) <> 0) = EmbeddedData.ReadInt32(2980) Then
            If Not AccessChecker.HasAccess(LayoutControl2, TypeHolder124.Invoke(BarStatusItem5), ResourceStrings2.GetString2(21453), EmbeddedData.ReadInt32(2984) <> 0) Then
                Dim Forma As New MainForm3(CType(EmbeddedData.ReadInt32(2988), MainForm3.AccessMode), TypeHolder124.Invoke(BarStatusItem5))
                ZoomLevels.SetMdiParent(Forma, Me)
                SharedHolder107.Show(Forma)
            End If
        End If
    End Sub

    Private Sub OpenDataEntryItemClick(sender As Object, e As ItemClickEventArgs)
        ' This form skips the access check and the MDI parenting, and is opened through
        ' Falcon.Invoke.
        Dim Forma As New DataEntryForm3(CType(EmbeddedData.ReadInt32(2992), DataEntryForm3.ActionChoice))
        Falcon.Invoke(Forma)
    End Sub

    Private Sub SplitListItemClick(sender As Object, e As ListItemClickEventArgs)
        Dim Belge As PageScraper.Document = Nothing

        ' The text of the clicked list entry is fetched through BarFilterList's popup settings,
        ' using the index that ProtectedInstanceHolder045 takes from e.
        Dim IlkMetin As String = SharedInstanceHolder150.Invoke(PopupSettings.Invoke(BarFilterList), ProtectedInstanceHolder045.Invoke(e))
        ' A separator array is built with one slot set to a character from EmbeddedData, and the
        ' split keeps a single element. If the text lacks the separator, the split returns one
        ' element, so any index above zero throws.
        Dim Ayirici As Char() = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(2996))
        Ayirici(EmbeddedData.ReadInt32(3000)) = ChrW(EmbeddedData.ReadInt32(3004))
        Dim IlkDeger As String = InstanceHolder773.Invoke(IlkMetin, Ayirici)(EmbeddedData.ReadInt32(3008))

        ' The same entry text is read again and split with a second separator to get the second
        ' value.
        Dim IkinciMetin As String = SharedInstanceHolder150.Invoke(PopupSettings.Invoke(BarFilterList), ProtectedInstanceHolder045.Invoke(e))
        Ayirici = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(3012))
        Ayirici(EmbeddedData.ReadInt32(3016)) = ChrW(EmbeddedData.ReadInt32(3020))
        Dim IkinciDeger As String = InstanceHolder773.Invoke(IkinciMetin, Ayirici)(EmbeddedData.ReadInt32(3024))

        ' Each value's comparison with an empty string is turned into 1 or 0 and checked against
        ' EmbeddedData. The operator is And, not AndAlso, so both sides are always evaluated.
        If (If(SharedHolder048.Call(IlkDeger, "", EmbeddedData.ReadInt32(3028) <> 0) = EmbeddedData.ReadInt32(3032), 1, 0) = EmbeddedData.ReadInt32(3036)) And
           (If(SharedHolder048.Call(IkinciDeger, "", EmbeddedData.ReadInt32(3040) <> 0) = EmbeddedData.ReadInt32(3044), 1, 0) = EmbeddedData.ReadInt32(3048)) Then

            ' The access identifier is IlkDeger combined with a resource string by
            ' NickelHolder.Call.
            If Not AccessChecker.HasAccess(LayoutControl2, NickelHolder.Call(IlkDeger, ResourceStrings2.GetString2(21482)), ResourceStrings2.GetString2(21401), EmbeddedData.ReadInt32(3052) <> 0) Then
                Dim Forma As New FilterDialog(Belge, IlkDeger, IkinciDeger)
                ZoomLevels.SetMdiParent(Forma, Me)
                SharedHolder107.Show(Forma)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the function's default False unless a match is removed. Any exception ends the scan
    ''' silently and returns the current result.
    ''' </summary>
    Private Function RemoveMatchingItem(value As String, control As String, Optional trueondeger As Boolean = False) As Boolean
        Try
            ' VB evaluates the For bounds once, at loop entry. The count is therefore fixed before
            ' any removal, which is why the loop stops right after the first removal.
            For i As Integer = EmbeddedData.ReadInt32(3056) To PhotoHolder104.Invoke(PhotoHolder086.Invoke(LayoutControl2)) - EmbeddedData.ReadInt32(3060) Step EmbeddedData.ReadInt32(3088)
                ' An item matches when its SharedInstanceHolder040 value compares against control.
                ' Its LayoutHost text must also match value, tested according to trueondeger
                ' through SharedHolder051.Map. One test is a SlotHolder011 pattern check with
                ' value wrapped by the same resource string on both sides. The other is a direct
                ' SharedHolder048 comparison.
                If PhotoHolder073.Call(SharedHolder792.Call(
                        SharedHolder048.Call(SharedInstanceHolder040.Invoke(Xenon.Invoke(SharedInstanceHolder133.Invoke(PhotoHolder086.Invoke(LayoutControl2), i))), control, EmbeddedData.ReadInt32(3064) <> 0) = EmbeddedData.ReadInt32(3068),
                        SharedHolder051.Map(trueondeger, SlotHolder011.Call(LayoutHost.Invoke(SharedInstanceHolder133.Invoke(PhotoHolder086.Invoke(LayoutControl2), i)), TextFormatter.Call(ResourceStrings2.GetString2(21525), value, ResourceStrings2.GetString2(21525)), CType(EmbeddedData.ReadInt32(3072), CompareMethod)),
                        SharedHolder048.Call(LayoutHost.Invoke(SharedInstanceHolder133.Invoke(PhotoHolder086.Invoke(LayoutControl2), i)), value, EmbeddedData.ReadInt32(3076) <> 0) = EmbeddedData.ReadInt32(3080)))) Then

                    ItemRemover.Invoke(Xenon.Invoke(SharedInstanceHolder133.Invoke(PhotoHolder086.Invoke(LayoutControl2), i)))
                    RemoveMatchingItem = EmbeddedData.ReadInt32(3084) <> 0
                    ' Exit Try leaves the loop as well, so at most one item is removed per call.
                    Exit Try
                End If
            Next
        Catch ex As Exception
        End Try
    End Function

    Private Sub OpenDetailItemClick(sender As Object, e As ItemClickEventArgs)
        If Not AccessChecker.HasAccess(LayoutControl2, ResourceStrings2.GetString2(21528), ResourceStrings2.GetString2(21543), EmbeddedData.ReadInt32(3092) <> 0) Then
            Dim Forma As New ReportForm2(ResourceStrings2.GetString2(21528))
            ZoomLevels.SetMdiParent(Forma, Me)
            SharedHolder107.Show(Forma)
        End If
    End Sub

    Private Sub LaunchExternalApp()
        Try
            ' Any exception from the launch is shown to the user, so if the external program is
            ' missing or fails to start, the menu item reports an error.
            Dim Sonuc As Integer = NumberFormats.Call(TextFormatter.Call(InstanceHolder0432.Call(), ResourceStrings2.GetString2(21564), ProtectedInstanceHolder078.Invoke(ExternalAppPathItem)), CType(EmbeddedData.ReadInt32(3096), AppWinStyle), EmbeddedData.ReadInt32(3100) <> 0, EmbeddedData.ReadInt32(3104))
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    ''' <summary>
    ''' A thin wrapper, so LaunchExternalApp can also be called without event arguments.
    ''' </summary>
    Private Sub LaunchExternalAppClick(sender As Object, e As ItemClickEventArgs)
        LaunchExternalApp()
    End Sub

    Private Sub OpenSettingsItemClick(sender As Object, e As ItemClickEventArgs)
        ' The access identifier and the string passed to DataGridForm are different resource
        ' entries.
        If Not AccessChecker.HasAccess(LayoutControl2, ResourceStrings2.GetString2(21633), ResourceStrings2.GetString2(21668), EmbeddedData.ReadInt32(3108) <> 0) Then
            Dim Forma As New DataGridForm(ResourceStrings2.GetString2(21693))
            ZoomLevels.SetMdiParent(Forma, Me)
            SharedHolder107.Show(Forma)
        End If
    End Sub

    ''' <summary>
    ''' Items wired to this handler do nothing when clicked.
    ''' </summary>
    Private Sub EmptyItemClick(sender As Object, e As ItemClickEventArgs)
    End Sub

End Class
