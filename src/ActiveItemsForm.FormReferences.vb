' Keeps weak references to form instances in a shared list that is locked on every update,
' sweeping out collected forms whenever the list fills, and releases the form's components
' container during disposal.
Partial Public NotInheritable Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Shared _formReferences As List(Of WeakReference)

    <DebuggerNonUserCode()>
    Private Shared Sub RefreshReferences(ByVal value As Object)
        SyncLock _formReferences
            ' Sweeping only when Count reaches Capacity lets dead references be dropped just
            ' before Add would grow the list.
            If _formReferences.Count = _formReferences.Capacity Then
                Dim index As Integer = 0
                Dim lastIndex As Integer = _formReferences.Count - 1
                ' This compacts live references to the front, keeping their order. For example,
                ' [dead, live, dead, live] becomes two live entries at slots 0 and 1, with index
                ' ending at 2.
                For i As Integer = 0 To lastIndex
                    Dim reference As WeakReference = _formReferences(i)
                    If reference.IsAlive Then
                        If i <> index Then
                            _formReferences(index) = _formReferences(i)
                        End If
                        index += 1
                    End If
                Next
                _formReferences.RemoveRange(index, _formReferences.Count - index)
                ' Shrinking Capacity to the live count means the following Add grows the list, so
                ' the next sweep waits until it fills again.
                _formReferences.Capacity = _formReferences.Count
            End If
            _formReferences.Add(New WeakReference(value))
        End SyncLock
    End Sub

    ''' <summary> 
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose (disposing is True), not on a
        ' finalizer call.
        If disposing AndAlso (_components IsNot Nothing) Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
