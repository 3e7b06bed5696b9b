Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents AccordionControlElementLaboratuvar As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents GridColumn134 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn143 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdYazdir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AccordionContentContainer7 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridColumn163 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TabloOzellikleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SutunOzellikleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnYDS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsYibfGoster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsYibfGuncelle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsAra1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnUyDsMuteahhit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsIsyeriTeslimTutanagi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsKoordinat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsIsBitirmeTalebi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsRuhsatDevirBasvurusu As System.Windows.Forms.ToolStripMenuItem
End Class
