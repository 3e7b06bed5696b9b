' Copies the clicked option item's image onto its matching target menu item, and blanks the
' accordion element captions before reloading the element panels.
Partial Public NotInheritable Class MainForm3
	Inherits DevExpress.XtraEditors.XtraForm

	Private Sub OnMenuItemClick2(sender As Object, e As EventArgs)
		Dim ts As ToolStripMenuItem
		ts = TryCast(sender, ToolStripMenuItem)

		' Cases are tried in order and the first caption equal to the clicked item's Text wins, so
		' clicking the item captioned like menuOption3 sets menuTarget3.Image; an unmatched
		' caption changes nothing.
		Select Case ts.Text
			Case menuOption1.Text
				menuTarget1.Image = ts.Image
			Case menuOption2.Text
				menuTarget2.Image = ts.Image
			Case menuOption3.Text
				menuTarget3.Image = ts.Image
			Case menuOption4.Text
				menuTarget4.Image = ts.Image
			Case menuOption5.Text
				menuTarget5.Image = ts.Image
			Case menuOption6.Text
				menuTarget6.Image = ts.Image
			Case menuOption7.Text
				menuTarget7.Image = ts.Image
			Case menuOption8.Text
				menuTarget8.Image = ts.Image
			Case menuOption9.Text
				menuTarget9.Image = ts.Image
			Case menuOption10.Text
				menuTarget10.Image = ts.Image
			Case menuOption11.Text
				menuTarget11.Image = ts.Image
			Case menuOption12.Text
				menuTarget12.Image = ts.Image
			Case menuOption13.Text
				menuTarget13.Image = ts.Image
		End Select
	End Sub

	Private Sub LoadAccordionItems()
		' An exception from clearing captions or from LoadElementPanels is swallowed, so elements
		' after a failing one keep their captions.
		Try
			For Each item As DevExpress.XtraBars.Navigation.AccordionControlElement In mainAccordion.Elements
				item.Text = ""
			Next
			' Captions are cleared before this call, so the refresh sees them empty. It is
			' passed no element.
			LoadElementPanels()
		Catch ex As Exception
		End Try
	End Sub

	Private Sub InitializeDataSource()
	End Sub
End Class
