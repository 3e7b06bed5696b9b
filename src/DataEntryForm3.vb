Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Public Sub New(Optional choice As DataEntryForm3.ActionChoice = DataEntryForm3.ActionChoice.First)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Select Case CInt(choice)
            ' Only modes 0 and 1 set up the pages and options; any other mode leaves the designer
            ' defaults.
            Case 0, 1
                For Each page As Object In PARMAKPASIF.TabPages
                    ' The member name is resolved by late binding, so a name the page type lacks
                    ' fails only at run time.
                    CallByName(page, StringTable.GetString(53194), CallType.Set, EmbeddedData.ReadInt32(10344) <> 0)
                Next
                ' These two come after the loop so it cannot change them back.
                PARMAKTIF.PageVisible = False
                PARPASIF.PageVisible = False

                If choice = ActionChoice.First Then
                    PARMAKPASIF.SelectedTabPage = PARMAKTIF
                End If


                If choice = ActionChoice.Second Then
                    PARMAKPASIF.SelectedTabPage = PARPASIF
                End If
                barStaticItem1.Checked = True
                PARSFLLTLS.Checked = True
                PARDGEN.SelectedIndex = 2

        End Select
        _currentMode = choice
        ' Runs in every mode and needs at least seven permissions.
        If ExportContext.AuthCredentials.Permissions.Count > 6 Then
            PARMAKDRKODU.Checked = True
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class
