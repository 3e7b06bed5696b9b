' Stands in for DevExpress: DevExpress.XtraEditors.DateEdit, a text box holding a date; its drop-down button opens a calendar.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class DateEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property
        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is Date AndAlso Properties.DisplayFormat.FormatString = "" Then Return CDate(value).ToShortDateString()
            Return MyBase.FormatValue(value)
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Date
            If Date.TryParse(text, d) Then Return d
            Return Nothing
        End Function
        Protected Overrides Sub OnButtonPressed(button As EditorButton)
            Dim cal As New MonthCalendar() With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is Date Then cal.SetDate(CDate(EditValue))
            Dim host As New ToolStripDropDown()
            host.Items.Add(New ToolStripControlHost(cal))
            AddHandler cal.DateSelected, Sub(s, e)
                                             EditValue = e.Start
                                             host.Close()
                                         End Sub
            host.Show(Me, New Point(0, Height))
        End Sub
    End Class
End Namespace
