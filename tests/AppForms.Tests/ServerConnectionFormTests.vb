Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Collection("Forms")>
Public Class ServerConnectionFormTests

    <Fact>
    Public Sub LoadListsTheSecondLineOfEachPairUpToABlankFirstLine()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        File.WriteAllLines(folder & "<instances file>", {"<file header>", "1", "SRV\A", "2", "", "3", "SRV\B", "", "4", "SRV\C"})
        Interaction.SaveSetting("<app>", "<section>", "<key>", folder)
        Try
            Using form As New ServerConnectionForm()
                form.Show()
                Assert.Equal(New Object() {"SRV\A", "SRV\B"}, form.InstanceCombo.Properties.Items.Cast(Of Object)().ToArray())
            End Using
        Finally
            Interaction.DeleteSetting("<app>")
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
