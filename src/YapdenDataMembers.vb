' Names of the report-service data members, passed to OnPropertyChanged.
Friend NotInheritable Class YapdenDataMembers
    Public Const Aci As String = "Aci"
    Public Const AnaNumuneNo As String = "AnaNumuneNo"
    Public Const Blok As String = "Blok"
    Public Const DeneyNo As String = "DeneyNo"
    Public Const Eleman As String = "Eleman"
    Public Const Kat As String = "Kat"
    Public Const Lab As String = "Lab"
    Public Const R As String = "R"
    Public Const Wmin As String = "Wmin"
    Public Const Wort As String = "Wort"
    Public Const Yas As String = "Yas"
End Class
