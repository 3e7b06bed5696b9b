Partial Public NotInheritable Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ActiveColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbl_hesapAdı, lbl_Aciklama, lbl_etiketler, lbl_bankaHesabi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_hesapAdi, TextEdit1, Ma_CT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mmo_Aciklama, TextEdit2, Ten_CT As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnTamam, btnIptaL, btnTamamtümü, ActionButton1, ActionButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TreeListGrubu, SourceEdit1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents cmbsilgrup As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents silgrup, silgrupm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1, dgv1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DevExpress_XtraGrid_Columns_GridColumn1, BandedGridColumn1, BandedGridColumn2, BandedGridColumn3, BandedGridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chk_KENDIHESABIMIZ, chk_BAKIYESIS, chk_DOVIZHESABI, chk_DEFAULTHSBMI, CheckEdit1, CheckEdit2, CheckEdit3, CheckEdit4, rieng, chk_kieu, chk_loai, chk_nhom As DevExpress.XtraEditors.CheckEdit
End Class
