Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports SelroTor
Imports Xunit

Public Class ServerServiceClientTests

    <ServiceContract(Name:="IServerService")>
    Public Interface ILoopbackService
        <OperationContract(Action:="http://tempuri.org/IServerService/BetonFirmaList", ReplyAction:="http://tempuri.org/IServerService/BetonFirmaListResponse")>
        Function BetonFirmaList(kullaniciAdi As String, sifre As String, ilId As Long) As ServisYapDenMobil.SonucOfArrayOfBetonFirmaOF0CRfDP
    End Interface

    <ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
    Public Class LoopbackService
        Implements ILoopbackService
        Public Function BetonFirmaList(kullaniciAdi As String, sifre As String, ilId As Long) As ServisYapDenMobil.SonucOfArrayOfBetonFirmaOF0CRfDP Implements ILoopbackService.BetonFirmaList
            Dim firm As New ServisYapDenMobil.BetonFirma With {.Id = 7, .Adi = kullaniciAdi & "/" & sifre, .IlId = ilId}
            Return New ServisYapDenMobil.SonucOfArrayOfBetonFirmaOF0CRfDP With {.Basarili = True, .Deger = {firm}}
        End Function
    End Class

    <Fact>
    Public Sub BetonFirmaListReachesTheServiceOnLoopback()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim url = "http://127.0.0.1:" & port & "/mobil"
        Dim host As New ServiceHost(New LoopbackService())
        host.AddServiceEndpoint(GetType(ILoopbackService), New BasicHttpBinding(), url)
        host.Open()
        Try
            Dim client As New ServerServiceClient(New BasicHttpBinding(), New EndpointAddress(url))
            Dim result = client.BetonFirmaList("firma", "sifre", 34)
            client.Close()
            Assert.True(result.Basarili)
            Assert.Equal(1, result.Deger.Length)
            Assert.Equal(7L, result.Deger(0).Id)
            Assert.Equal("firma/sifre", result.Deger(0).Adi)
            Assert.Equal(34L, result.Deger(0).IlId)
        Finally
            host.Close()
        End Try
    End Sub
End Class
