Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class RichEditRibbonFormTests

    <Fact>
    Public Sub TheFilterBoxNarrowsTheVariableListWithoutRegardToCase()
        Using form As New RichEditRibbonForm(0, RichEditRibbonForm.DocumentMode.NewDocument)
            Dim lines = CType(GetType(RichEditRibbonForm).GetField("_resultLines", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), List(Of String))
            lines.AddRange({"[Yapi Sahibi]", "[Ruhsat Tarihi]", "[YAPI ADRESI]"})
            form.FilterBox.Text = "yApi"
            Assert.Equal({"[Yapi Sahibi]", "[YAPI ADRESI]"}, form.lstResults.Items.Cast(Of String)())
            form.FilterBox.Text = ""
            Assert.Equal(3, form.lstResults.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickingAVariableInsertsItAtTheCaret()
        Using form As New RichEditRibbonForm(0, RichEditRibbonForm.DocumentMode.NewDocument)
            form.EditorControl.Text = "Sayin ,"
            form.EditorControl.SelectionStart = 6
            form.lstResults.Items.AddRange({"[Yapi Sahibi]", "[Ruhsat Tarihi]"})
            form.lstResults.SelectedIndex = 0
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.lstResults, {EventArgs.Empty})
            Assert.Equal("Sayin [Yapi Sahibi],", form.EditorControl.Text)
        End Using
    End Sub
End Class
