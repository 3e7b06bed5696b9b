<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class AuthorizedPersonForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _titleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _addressEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _addressLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _taxOfficeEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _taxOfficeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _taxNumberEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _taxNumberLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _documentNumberEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _documentNumberLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _cityEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _cityLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _chamberEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _chamberLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _tradeRegistryEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _tradeRegistryLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _phoneEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _phoneLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _faxEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _faxLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _emailEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _contactGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _emailLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _webGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _webAddressLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _webAddressEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _cancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _saveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _authorizedPersonEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _authorizedTitleEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _authorizedIdEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _authorizedPersonLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _authorizedTitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _authorizedIdLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _groupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _ibanLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
End Class
