Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports SelroTor.Servis_brirador
Imports Xunit

Public Class ReportServicesClientTests

    <ServiceContract(Name:="IYapDenRaporServices")>
    Public Interface ILoopbackReportService
        <OperationContract(Action:="http://tempuri.org/IYapDenRaporServices/LaboratuvarListesi", ReplyAction:="http://tempuri.org/IYapDenRaporServices/LaboratuvarListesiResponse")>
        Function LaboratuvarListesi(kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporLabsD3WTrpqc
    End Interface

    <ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
    Public Class LoopbackReportService
        Implements ILoopbackReportService
        Public Function LaboratuvarListesi(kullanici As YapDenRaporKullanici) As SonucOfArrayOfYapDenRaporLabsD3WTrpqc Implements ILoopbackReportService.LaboratuvarListesi
            Dim lab As New YapDenRaporLabs With {.Lab = 12, .LabName = kullanici.KullaniciAdi & "/" & kullanici.Sifre}
            Return New SonucOfArrayOfYapDenRaporLabsD3WTrpqc With {.Basarili = True, .Deger = {lab}}
        End Function
    End Class

    <Fact>
    Public Sub LaboratuvarListesiReachesTheReportServiceOnLoopback()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim url = "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port & "/rapor"
        listener.Stop()
        Dim host As New ServiceHost(New LoopbackReportService())
        host.AddServiceEndpoint(GetType(ILoopbackReportService), New BasicHttpBinding(), url)
        host.Open()
        Try
            Dim client As New ReportServicesClient(New BasicHttpBinding(), New EndpointAddress(url))
            Dim result = client.LaboratuvarListesi(New YapDenRaporKullanici With {.KullaniciAdi = "firma", .Sifre = "sifre"})
            client.Close()
            Assert.True(result.Basarili)
            Assert.Equal(12, result.Deger.Single().Lab)
            Assert.Equal("firma/sifre", result.Deger.Single().LabName)
        Finally
            host.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheReportClientsBindingBuffersAsMuchAsItReceives()
        Dim client As New ReportServicesClient(PathHost.CreateBinding(), New EndpointAddress("http://127.0.0.1/rapor"))
        Dim binding = Assert.IsType(Of BasicHttpBinding)(client.Endpoint.Binding)
        Assert.Equal(binding.MaxReceivedMessageSize, CLng(binding.MaxBufferSize))
    End Sub
End Class
