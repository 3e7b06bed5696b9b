' Stand-in for DURU_Helper.YapDenWebServis.lisans_sonuc: the licence service's reply (the program reads none of its fields).
Namespace DURU_Helper.YapDenWebServis
    Public Class lisans_sonuc
    End Class
End Namespace
