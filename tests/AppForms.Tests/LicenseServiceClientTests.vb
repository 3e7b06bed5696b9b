Imports System.Reflection
Imports Xunit

Public Class LicenseServiceClientTests

    <Fact>
    Public Sub LicenceServiceStandInAlwaysRefuses()
        Dim clientType As Type = GetType(DURU_Helper.LicenseServiceClient)
        Dim client As Object = Activator.CreateInstance(clientType, New Object() {Nothing, Nothing})
        Dim info As New DURU_Helper.YapDenWebServis.Lisans_Bilgileri With {.YDS_Aktivasyon = "ABCD-EFGH-1234", .Server_ID = DURU_Helper.Utility.xdef_Server_ID()}
        Dim ex = Assert.Throws(Of TargetInvocationException)(Function() clientType.GetMethod("Lisans_Kontrol").Invoke(client, New Object() {info}))
        Assert.IsType(Of UnauthorizedAccessException)(ex.InnerException)
    End Sub
End Class
