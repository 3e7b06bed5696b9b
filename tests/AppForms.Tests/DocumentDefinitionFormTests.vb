Imports System.Windows.Forms
Imports Xunit

Public Class DocumentDefinitionFormTests

    ' A cell cleared to null can't be saved, and the user is told so by a message, which the timer
    ' closes and counts.
    <Fact>
    Public Sub ClearedCellThatCantBeSavedShowsAMessage()
        Dim shown As Integer
        Using form As New DocumentDefinitionForm(), closer As New Timer() With {.Interval = 100}
            Dim table As New DataTable()
            table.Columns.Add("KayitNo", GetType(Integer))
            table.Columns.Add("Açıklama", GetType(String))
            table.Rows.Add(1, "Sözleşme")
            form.DocumentGrid.DataSource = table
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If open IsNot form Then shown += 1 : open.Close()
                                        Next
                                    End Sub
            closer.Start()
            form.DocumentGridView.SetRowCellValue(0, "Açıklama", Nothing)
            closer.Stop()
        End Using
        Assert.Equal(1, shown)
    End Sub
End Class
