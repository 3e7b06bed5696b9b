Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Collection("Session state")>
Public Class DataGridFormTests

    Private Shared Function OnDialog(act As Action(Of EditDialog)) As Timer
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.OfType(Of EditDialog)().FirstOrDefault(Function(d) d.Visible)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   act(dialog)
                               End Sub
        timer.Start()
        Return timer
    End Function

    <Fact>
    Public Sub TablePropertiesReloadTheDefaultLayoutSavedUnderTheListFilter()
        Dim saved = AccessChecker.LayoutFolder
        Dim folder = Path.Combine(Path.GetTempPath(), "layouts-" & Guid.NewGuid().ToString("N"))
        AccessChecker.LayoutFolder = folder
        Try
            Using form As New DataGridForm("Pasif")
                Dim column = form.gridView1.Columns.AddVisible("AdiSoyadi", "Adı Soyadı")
                column.Width = 120
                AccessChecker.ApplyLayout(form.gridView1, form.Name & "Pasif", True, False)
                column.Width = 40
                Using OnDialog(Sub(dialog)
                                   dialog.CmdDefaultYukle.PerformClick()
                                   dialog.Close()
                               End Sub)
                    form._tablePropertiesMenuItem.PerformClick()
                End Using
                Assert.Equal(120, column.Width)
            End Using
        Finally
            AccessChecker.LayoutFolder = saved
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub TheTablePropertiesDialogIsReleasedOnceItCloses()
        Using form As New DataGridForm("Pasif")
            Dim shown As EditDialog = Nothing
            Using OnDialog(Sub(dialog)
                               shown = dialog
                               dialog.Close()
                           End Sub)
                form._tablePropertiesMenuItem.PerformClick()
            End Using
            Assert.True(shown.IsDisposed)
        End Using
    End Sub
End Class
