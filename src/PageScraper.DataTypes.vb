' Declares the value types and enumerations nested in PageScraper that the rest of the class uses
' to hold permit, staffing, measurement, cost, contact and document data. The structures carry
' only fields, apart from Document, which also exposes two read-only properties that return two of
' its own fields. Because these are structures, assigning one copies every field, but list and
' array fields copy only the reference, so the copies share those collections. Enum members have
' explicit numbers, so any integers stored or compared elsewhere depend on these values staying
' fixed.
Imports System.Data.OleDb
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports Utils_Enums
Imports Utils_Structures

Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' Holds one permit record. Numeric fields start at zero and string fields at Nothing until
    ''' set, so a zero YibfNo looks the same as one that was never filled in.
    ''' </summary>
    Structure BuildingPermit

        Dim YibfNo As Integer
        Dim AnaYibf As Integer
        Dim Idare As String
        Dim Il As String
        Dim Durum As String
        Dim IsinTanimi As String

        Dim RuhsatNo As String
        Dim RuhsatBilgileri As String


        Dim KatAdedi As String
        Dim InsaatAlani As Double
        Dim KismiAlan As Double
        Dim KalanAlan As Double

        Dim Mahalle As String
        Dim CaddeSokak As String
        Dim Koy As String

        Dim Pafta As String
        Dim Ada As String
        Dim Parsel As String


        Dim YapiSahibi As String
        Dim YapiSahibiAdres As String
        Dim YapiSahibiTel As String

        Dim Muteahhit As String
        Dim Hissedarvarmi As Boolean

        Dim SantiyeSefi As String
        Dim Sozlesmesuresi As Integer

        Dim DenetimOraniSozlesme As Single
        Dim DenetimOraniGuncel As Single

        Dim TasiyiciSistem As String
        Dim YapiSinifi As String

        Dim BirimFiyat As Double

        Dim RuhsatRedSebebi As String

        Dim SanayiiSitesimi As Boolean

        ''' <summary>
        ''' These dates are kept as text rather than Date, so this type does no parsing or checking,
        ''' and sorting them as strings orders them by characters, not by time.
        ''' </summary>
        Dim SozlesmeTarihi As String
        Dim DagitimTarihi As String
        Dim RuhsatTarihi As String
        Dim BitirmeTarihi As String
        Dim RuhsatRedTarihi As String

        ''' <summary>
        ''' The three lists are Nothing in a new BuildingPermit and must be created before calling
        ''' Add. A copy of the structure refers to the same list objects, so adding through one copy
        ''' changes what the other sees.
        ''' </summary>
        Dim Muellifler As List(Of InspectorRow)
        Dim Denetciler As List(Of Context)
        Dim KontrolElemanlari As List(Of Context)

    End Structure

    ''' <summary>
    ''' Members start at 1, so an uninitialised ChoiceKind variable holds 0, which matches no
    ''' member.
    ''' </summary>
    Enum ChoiceKind
        First = 1
        Second = 2
    End Enum

    ''' <summary>
    ''' Values are sparse and grouped by tens. Casting an arbitrary integer, for example CType(14,
    ''' ContentFormat), gives an unnamed value rather than an error, so code that switches on this
    ''' enum can meet values it has no case for.
    ''' </summary>
    Enum ContentFormat As Integer
        Group1 = 1
        Group10 = 10
        Group11 = 11
        Group12 = 12
        Group13 = 13
        Group20 = 20
        Group21 = 21
        Group22 = 22
        Group30 = 30
        Group31 = 31
        Group32 = 32
        Group90 = 90
        Group91 = 91
        Group92 = 92
        Group93 = 93
        Group94 = 94
        ' Goruntu to Yazdirma are the names Classify (PageScraper.ClassifyContentFormat.vb) returns. The declared
        ' enum lacks them, and the source gives neither their values nor the members above they may
        ' stand for, so they hold placeholder values that no member has.
        Goruntu = 100
        Telefon = 101
        DigerEkipmanlar = 102
        Aydinlatma = 103
        Guvenlik = 104
        Aglanti = 105
        Yazdirma = 106
    End Enum

    ''' <summary>
    ''' Offers a fixed 21 Context slots: 12 Insaat, 3 Elektrik and 6 Makina. A thirteenth Insaat
    ''' entry has no place to go unless a field is added here and in every place that fills the
    ''' slots by name.
    ''' </summary>
    Structure DisciplineRoster
        Dim Insaat1 As Context
        Dim Insaat2 As Context
        Dim Insaat3 As Context
        Dim Insaat4 As Context
        Dim Insaat5 As Context
        Dim Insaat6 As Context
        Dim Insaat7 As Context
        Dim Insaat8 As Context
        Dim Insaat9 As Context
        Dim Insaat10 As Context
        Dim Insaat11 As Context
        Dim Insaat12 As Context
        Dim Elektrik1 As Context
        Dim Elektrik2 As Context
        Dim Elektrik3 As Context
        Dim Makina1 As Context
        Dim Makina2 As Context
        Dim Makina3 As Context
        Dim Makina4 As Context
        Dim Makina5 As Context
        Dim Makina6 As Context
    End Structure

    ''' <summary>
    ''' Year, Month and Day are stored separately from RecordDate, and nothing in this type keeps
    ''' them consistent. Unset Date fields hold Date.MinValue.
    ''' </summary>
    Structure Measurement
        Dim Index As Integer
        Dim Year As Integer
        Dim Month As Integer
        Dim Day As Integer

        Dim RecordDate As Date
        Dim Title As String
        Dim Location As String
        ''' <summary>
        ''' The dimensions are Single, a binary float, while the quantities below are Decimal, so
        ''' arithmetic that mixes them needs an explicit conversion and can pick up rounding from
        ''' the Single side.
        ''' </summary>
        Dim Length As Single
        Dim Width As Single
        Dim Height As Single
        Dim Depth As Single
        Dim Thickness As Single
        Dim Weight As Single
        Dim Price As Decimal
        Dim Rate As Decimal
        Dim Limit As Decimal
        Dim Minimum As Decimal
        Dim Maximum As Decimal
        Dim Quantity As Decimal
        Dim Capacity As Decimal
        Dim Volume As Decimal
        Dim Area As Decimal
        Dim Perimeter As Decimal
        Dim Slope As Decimal
        Dim Elevation As Decimal
        Dim Offset As Decimal

        Dim Distance As Decimal
        Dim Angle As Decimal
        Dim Factor As Decimal
        Dim Proportion As Decimal
        Dim Tolerance As Decimal

        Dim Remarks As String
        Dim Score As Decimal
        Dim IsApproved As Boolean
        Dim Signature As String

        Dim SubmittedAt As Date
        Dim ReviewedAt As Date
        Dim ApprovedAt As Date
        Dim ClosedAt As Date
        Dim Sequence As Integer
        Dim IsActive As Boolean

    End Structure


    ''' <summary>
    ''' Numbering starts at 1, so an uninitialised ResponseKind is 0 and equals neither Primary nor
    ''' Secondary.
    ''' </summary>
    Enum ResponseKind As Integer
        Primary = 1
        Secondary = 2
        ' ProductionPlaceForm tests Yaslandirma, which the declared enum lacks; the source does
        ' not say whether it is Primary or Secondary, so it holds a placeholder no caller passes.
        Yaslandirma = 3
    End Enum

    ''' <summary>
    ''' Every field is a String, so values such as TaxNumber, Phone and PostalCode keep leading
    ''' zeros and punctuation exactly as they were entered.
    ''' </summary>
    Structure ContactDetails
        Dim Name As String
        Dim Surname As String
        Dim TaxNumber As String
        Dim Phone As String
        Dim Email As String
        Dim Fax As String
        Dim Website As String
        Dim City As String
        Dim District As String
        Dim Street As String
        Dim BuildingNo As String
        Dim PostalCode As String
        Dim Country As String
        Dim Signature As String
    End Structure

    ''' <summary>
    ''' Money fields are Decimal, which avoids binary rounding. Total, Balance, Net and the other
    ''' sums are stored, not computed from the parts, so they can disagree with the amounts they
    ''' summarise unless whoever fills them keeps them in step.
    ''' </summary>
    Structure ProjectCosts
        Dim Reference As String
        Dim Year As Integer
        Dim Month As Integer
        Dim Description As String
        Dim Unit As String
        Dim Category As String
        Dim Note As String
        Dim Code As String
        Dim Quantity As Decimal
        Dim Label As String
        Dim Remark As String
        Dim Stage As String

        Dim Cost As Decimal
        Dim Tax As Decimal
        Dim Subtotal As Decimal
        Dim Discount As Decimal
        Dim Deposit As Decimal
        Dim Balance As Decimal
        Dim Total As Decimal
        Dim StartDate As Date
        Dim Ratio As Single
        Dim EndDate As Date

        Dim Paid As Decimal
        Dim Unpaid As Decimal
        Dim Adjustment As Decimal
        Dim Penalty As Decimal
        Dim Fee As Decimal
        Dim Surcharge As Decimal
        Dim Refund As Decimal
        Dim Insurance As Decimal
        Dim Levy As Decimal
        Dim Bonus As Decimal
        Dim Reserve As Decimal
        Dim Allowance As Decimal
        Dim Withholding As Decimal
        Dim Margin As Decimal
        Dim Premium As Decimal
        Dim Credit As Decimal
        Dim Debit As Decimal
        Dim Net As Decimal

    End Structure


    ''' <summary>
    ''' Groups a title, an owner status, a path and a set of file names for one document.
    ''' </summary>
    Structure Document
        Dim Title As String
        Dim Owner As CellStatus
        Dim Path As String
        ''' <summary>
        ''' This array is Nothing until it is assigned, so check it before reading Length or looping
        ''' over it.
        ''' </summary>
        Dim FileNames() As String
        ''' <summary>
        ''' Mode and Total are read-only aliases, of Owner and Path respectively. Changing Owner or
        ''' Path changes what they return, and they cannot be assigned themselves.
        ''' </summary>
        ReadOnly Property Mode As CellStatus
            Get
                Return Owner
            End Get
        End Property
        ReadOnly Property Total As String
            Get
                Return Path
            End Get
        End Property
        ''' <summary>
        ''' Its default is 0, which is not Checking (1), so a newly created Document never compares
        ''' equal to Checking.
        ''' </summary>
        Dim CurrentState As NavigatorState
    End Structure

    ''' <summary>
    ''' ScanDocumentElements compares Document.CurrentState with Checking; neither is in the first
    ''' commit, the source does not say which CellStatus Checking is, and nothing sets CurrentState.
    ''' </summary>
    Enum NavigatorState As Integer
        Checking = 1
    End Enum


    ''' <summary>
    ''' Has a single member, Standard = 1, so the default value 0 of an ItemKind is not Standard.
    ''' </summary>
    Enum ItemKind As Integer
        Standard = 1
    End Enum

    ''' <summary>
    ''' Month and DueDate are independent fields. Sequence, Phase and Order all default to 0, so
    ''' unset entries sort together ahead of any numbered from 1.
    ''' </summary>
    Structure Listing

        Dim Month As Integer
        Dim DueDate As Date

        Dim Duration As Integer
        Dim Sequence As Integer
        Dim Phase As Integer
        Dim Order As Integer

        Dim Task As String
        Dim Notes As String
        Dim Status As String
    End Structure

    ''' <summary>
    ''' A new Report has Number and Revision of 0 and IsFinal False, so an unset report reads as not
    ''' final.
    ''' </summary>
    Structure Report
        Dim Number As Integer
        Dim IsFinal As Boolean
        Dim IssuedOn As Date
        Dim Subject As String
        Dim Recipient As String
        Dim Sender As String
        Dim Revision As Integer
        Dim Notes As String
        Dim Attachment As String
    End Structure

    ''' <summary>
    ''' Values fall into bands of ten, 11 to 19, 21 to 29 and 31 to 39, each closed by a member
    ''' ending in 9. Integer division by ten, for example 23 \ 10 = 2, therefore gives the same
    ''' result for every member in one band.
    ''' </summary>
    Enum Category
        Mimar = 1
        InsaatMuhendisi = 11
        İnşaatTeknikeri = 12
        InsaatTeknOgr = 13
        InsaatTeknisyeni = 14
        YapiDenetimTeknikeri = 15
        YapiDenetimTeknisyeni = 16
        DigerInsaat = 19
        MakinaMuhendisi = 21
        MakinaTeknikeri = 22
        MakinaTeknOgr = 23
        MakinaTeknisyeni = 24
        DigerMakina = 29
        ElektrikMuhendisi = 31
        ElektrikTeknikeri = 32
        ElektrikTeknOgr = 33
        ElektrikTeknisyeni = 34
        DigerElektrik = 39
        JeolojiMuhendisi = 40
        JeoFizikMuhendisi = 41
        Diger = 99
        ' Kameralar to UpsDosyasi are the names Classify (PageScraper.ClassifyContentFormat.vb) tests. The first
        ' commit's enum lacks them, and the source gives neither their values nor the members above
        ' they may stand for, so they hold placeholder values that no member has.
        Kameralar = 100
        Ekranlar = 101
        Bariyerler = 102
        Sway = 103
        Telefon = 104
        MeydanTelefonu = 105
        SeriTelefonu = 106
        SeriTablet = 107
        Yazici = 108
        OgrenciNfc = 109
        Radyo = 110
        RadarVideoBirlestirme = 111
        ReleProgram = 112
        UpsDosyasi = 113
    End Enum

End Class
