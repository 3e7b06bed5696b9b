' Stand-in for DURU_Helper's licence service client: it never reaches a server and always refuses the licence.
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace DURU_Helper
    Public Class LicenseServiceClient
        Public Sub New(binding As Binding, address As EndpointAddress)
        End Sub

        Public Function Lisans_Kontrol(info As YapDenWebServis.Lisans_Bilgileri) As YapDenWebServis.lisans_sonuc
            Throw New UnauthorizedAccessException("The licence service stand-in refuses every licence.")
        End Function
    End Class
End Namespace
