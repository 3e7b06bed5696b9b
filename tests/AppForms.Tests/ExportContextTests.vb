Imports Xunit

<Collection("Session state")>
Public Class ExportContextTests

    <Fact>
    Public Sub PermissionCheckFollowsThePermissionsTheSessionHolds()
        ExportContext.AuthCredentials.Permissions = CInt(ExportContext.ButtonKind.Photo) & "." & CInt(ExportContext.IconKind.Add) & ";" &
                                                    CInt(ExportContext.ButtonKind.Users) & "." & CInt(ExportContext.IconKind.Update)
        Try
            Assert.True(ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Update))
            Assert.True(ExportContext.IsAllowed(ExportContext.ButtonKind.Photo, ExportContext.IconKind.Add))
            Assert.False(ExportContext.IsAllowed(ExportContext.ButtonKind.Photo, ExportContext.IconKind.Delete))
            Assert.False(ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Add))
            Assert.True(DocumentFormatEnum.IsAllowed(DocumentFormatEnum.ButtonKind.Users, DocumentFormatEnum.IconKind.Update))
        Finally
            ExportContext.AuthCredentials.Permissions = ""
        End Try
        Assert.False(ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Update))
    End Sub

    <Fact>
    Public Sub ActivationCodesAreNeverAccepted()
        Assert.Equal("", ExportContext.GetLicenseCode("ABCD-EFGH-1234"))
        Assert.True(ExportContext.GetExpiryDate("ABCD-EFGH-1234") < Now)
    End Sub
End Class
