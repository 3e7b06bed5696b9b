' Holds the form's control fields: tool strip menu items and separators, eight accordion content
' containers, and two grids, each paired by name with a grid view. Every field is declared
' WithEvents, so a Handles clause anywhere in the partial class can bind to its events, and that
' binding follows the field when it is reassigned.
Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm
    Friend WithEvents FirstMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ThirdMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FifthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeventhMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' No declaration here creates an instance; each field is Nothing until assigned, and
    ''' Handles-bound events fire only after that.
    ''' </summary>
    Friend WithEvents FirstAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents SecondAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents ThirdAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents PrimaryGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents PrimaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FourthAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents FifthAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents SixthAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents SeventhAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    ''' <summary>
    ''' Grid and view are separate fields; the declarations alone do not link the view to its grid.
    ''' </summary>
    Friend WithEvents SecondaryGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EighthAccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
End Class
