' Lets the user pick a SQL Server instance and checks that it can be reached before accepting it.
' On load, the combo box is filled from a text file in a folder taken from the stored settings. On
' Connect, the typed name replaces the "<server>" placeholder in a connection template, and a
' query returns the server's name. A successful check, confirmed by the user, copies the name into
' InstanceNameEdit and closes the form with DialogResult.OK.
Imports System.IO

Public NotInheritable Class ServerConnectionForm
    Dim SQLServerInstances As String

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub ServerConnectionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sFile As String
        Dim oReader As StreamReader
        Dim sFolder As String
        Dim sHeader As String
        Dim sLine As String
        Dim sInstance As String

        ' If no folder is stored, the combo box stays empty and no message is shown.
        sFolder = GetSetting("<app>", "<section>", "<key>", "")
        If sFolder <> "" Then
            sFile = sFolder & "<instances file>"
            If CommandKind.FileExists(sFile) Then
                Try
                    oReader = New StreamReader(sFile)
                    sHeader = oReader.ReadLine()
                    ' A wrong first line calls End, which ends the whole application and not just
                    ' this form.
                    If sHeader <> "<file header>" Then
                        MsgBox("<invalid file message>", MsgBoxStyle.Critical, SessionSettings.Value)
                        End
                        Exit Sub
                    End If
                    sLine = oReader.ReadLine()
                    ' Lines are read in pairs: a marker line, then an instance line. For example,
                    ' header, X, SRV1, X, SRV2 and then a blank line adds SRV1 and SRV2. Reading
                    ' stops at the first blank or missing marker line.
                    Do While sLine IsNot Nothing And sLine <> ""
                        sInstance = oReader.ReadLine()
                        If sInstance IsNot Nothing And sInstance <> "" Then
                            Try
                                ' If one item fails to be added, the loop still goes on to the
                                ' next pair.
                                InstanceCombo.Properties.Items.Add(sInstance)
                            Catch ex As Exception
                            End Try
                        End If
                        sLine = oReader.ReadLine()
                    Loop
                Catch ex2 As Exception
                End Try
            Else
                MsgBox("<file not found message>", MsgBoxStyle.Exclamation, SessionSettings.Value)
            End If
        End If
    End Sub

    Private Sub ConnectButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectButton.Click
        Dim dTable_GetInstances As DataTable
        Dim server As String

        If InstanceCombo.Text = "" Then
            MsgBox("Lütfen Bağlantı yapılacak server boş bırakmayınız !", MsgBoxStyle.Critical, SessionSettings.Value)
            InstanceCombo.SelectAll()
        Else
            If InstanceCombo.Text <> "" Then server = InstanceCombo.Text

            ' The query asks the server for its own name and service name, and success is judged
            ' only by this result.
            dTable_GetInstances = AppStartup.QueryTable("SELECT @@SERVERNAME AS SERVERNAME, @@SERVICENAME AS INSTANCENAME ", CommandKind.DbConnection.Master, ExportContext.ConnectionTemplate.Replace("<server>", server), 0)
            If IsNothing(dTable_GetInstances) Then
                MsgBox(server & "Sql Server bulunamadı !", MsgBoxStyle.Critical, SessionSettings.Value)
            Else
                ' The check passes only with exactly one row whose first column is not null.
                If dTable_GetInstances.Rows.Count = 1 Then
                    If dTable_GetInstances.Rows(0).Item(0) IsNot DBNull.Value Then
                        ' Choosing Cancel leaves the form open with no dialog result set.
                        If MsgBox(dTable_GetInstances.Rows(0).Item(0).ToString() & ControlChars.NewLine & "SQL-SERVER’e bağlantı Başarı İle Oluşturuldu... ", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, SessionSettings.Value) = MsgBoxResult.Cancel Then
                            Exit Sub
                        End If
                        InstanceNameEdit.Text = server
                        Me.DialogResult = DialogResult.OK
                        Me.Close()
                    Else
                        MsgBox(server & "Sql Server bulunamadı !", MsgBoxStyle.Critical, SessionSettings.Value)
                    End If
                Else
                    MsgBox(server & "Sql Server bulunamadı !", MsgBoxStyle.Critical, SessionSettings.Value)
                End If
            End If
        End If
    End Sub

    Private Sub ServerConnectionForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    End Sub

End Class
