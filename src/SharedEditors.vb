''' <summary>
''' Declares an event handler signature for DataEventArgs, plus two holders that expose shared
''' editor controls through static fields.
''' </summary>
Friend Delegate Sub DataEventHandler(ByVal sender As Object, ByVal e As DataEventArgs)

''' <summary>
''' The Shared field holds one instance for the whole application and stays Nothing until assigned.
''' </summary>
Friend NotInheritable Class SearchLookUpHolder
    Friend Shared SearchLookUpEditor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
End Class

Friend NotInheritable Class DropDownButtonHolder
    Friend Shared DropDownControl As DevExpress.XtraEditors.DropDownButton
End Class
