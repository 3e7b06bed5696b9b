Friend NotInheritable Class ReportUserHolder
    Public Shared ReportUser As Servis_brirador.YapDenRaporKullanici
End Class
