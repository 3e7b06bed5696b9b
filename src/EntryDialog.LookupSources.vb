' Declares the dialog's DevExpress editor controls as WithEvents fields and adds small helpers for
' filling them. Two shared functions fetch strings from ResourceStrings2 by numeric key.
' IslemKalemTable hands query text to PageScraper.GetTable. UserTanimliYibf exposes the _yibfId
' field, and FillSearchLookupWith assigns a value to any SearchLookUpEdit passed in.
Partial Public NotInheritable Class EntryDialog
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets handlers in this partial class attach to these controls' events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CompanyLookup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents NewCompanyButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NewItemButton As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents SearchLookUpEdit1 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SearchLookUpEdit2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SearchLookUpEdit3View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SearchLookUpEdit3 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents spnQuantity As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lookupCustomer As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents lookupItems As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents lookupGroup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents radioSource As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit

    Private Sub HandleFormLoad(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Looks up key 322612 through ResourceStrings2.GetString2 on every call, because nothing is
    ''' cached here.
    ''' </summary>
    Private Shared Function TUM_SATISALACAKTAKI_CARILER() As String
        Return ResourceStrings2.GetString2(322612)
    End Function

    ''' <summary>
    ''' Works the same way as the function above, but with key 322748.
    ''' </summary>
    Private Shared Function TUM_ISLEM_KALEMLERI() As String
        Return ResourceStrings2.GetString2(322748)
    End Function

    ''' <summary>
    ''' Passes sql unchanged to PageScraper.GetTable and returns that DataTable, so callers must
    ''' supply the complete query text.
    ''' </summary>
    Private Shared Function IslemKalemTable(ByVal sql As String) As DataTable
        Return PageScraper.GetTable(sql)
    End Function

    ''' <summary>
    ''' This is an instance function, not Shared, because it reads the per-instance _yibfId field,
    ''' which it returns as stored.
    ''' </summary>
    Private Function UserTanimliYibf() As Integer
        Return _yibfId
    End Function

    ''' <summary>
    ''' This is Shared because it touches only the control passed in. Assigning EditValue sets the
    ''' lookup's current value, so one helper serves every SearchLookUpEdit on the form.
    ''' </summary>
    Private Shared Sub FillSearchLookupWith(ByVal lookup As DevExpress.XtraEditors.SearchLookUpEdit, ByVal value As Object)
        lookup.EditValue = value
    End Sub

End Class
