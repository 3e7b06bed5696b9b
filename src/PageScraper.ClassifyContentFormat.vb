' Maps a document name and an item category to a PageScraper.ContentFormat value and logs each
' request through Sable.Log. Category takes precedence: several categories map to a fixed format
' before the name is looked at. Only the remaining categories are classified by matching the name
' against Like patterns fetched from ResourceStrings2. The first matching branch decides the
' result.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet.Services
Imports DevExpress.XtraSpreadsheet.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSpreadsheet.Utils.HitTesting
Imports DevExpress.XtraDialogs
Imports DURU_Helper.C_Sifrele
Imports DevExpress.XtraPrinting


Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' The flag argument is not read here. When itemCategory is omitted it defaults to Diger, so
    ''' the name patterns alone decide the format.
    ''' </summary>
    Public Shared Function Classify(documentName As String, Optional flag As Boolean = False, Optional itemCategory As PageScraper.Category = PageScraper.Category.Diger) As PageScraper.ContentFormat

        Dim result As PageScraper.ContentFormat
            Try
                ' Logs the name and category before any decision. An exception here, or in any
                ' later pattern lookup, ends in the Catch block.
                Sable.Log(ResourceStrings2.GetString2(807660) & documentName & ResourceStrings2.GetString2(807747) & itemCategory.ToString())
                ' For example, Telefon, MeydanTelefonu, SeriTelefonu or SeriTablet return Telefon
                ' whatever documentName holds.
                Select Case itemCategory
                    Case PageScraper.Category.Kameralar, PageScraper.Category.Ekranlar, PageScraper.Category.Bariyerler, PageScraper.Category.Sway
                        Return PageScraper.ContentFormat.Goruntu
                    Case PageScraper.Category.Telefon, PageScraper.Category.MeydanTelefonu, PageScraper.Category.SeriTelefonu, PageScraper.Category.SeriTablet
                        Return PageScraper.ContentFormat.Telefon
                    Case PageScraper.Category.Yazici, PageScraper.Category.OgrenciNfc, PageScraper.Category.Radyo
                        Return PageScraper.ContentFormat.DigerEkipmanlar
                    ' Every other category, including the default Diger, is classified by name.
                    ' The first Like pattern that matches wins, so changing the order of branches
                    ' changes the result.
                    Case Else

                        ' Names matching this outer pattern are refined by a second pattern,
                        ' 807791, combined with one more pattern per branch. For example, a name
                        ' matching 807772, 807791 and 807418 returns Aydinlatma.
                        If documentName Like ResourceStrings2.GetString2(807772) Then
                            If documentName Like ResourceStrings2.GetString2(807791) And documentName Like ResourceStrings2.GetString2(807418) Then
                                Return PageScraper.ContentFormat.Aydinlatma
                            ElseIf documentName Like ResourceStrings2.GetString2(807791) And documentName Like ResourceStrings2.GetString2(807806) Then
                                Return PageScraper.ContentFormat.Guvenlik
                            ElseIf documentName Like ResourceStrings2.GetString2(807791) And documentName Like ResourceStrings2.GetString2(807545) Then
                                Return PageScraper.ContentFormat.Aydinlatma
                            ElseIf documentName Like ResourceStrings2.GetString2(807791) And documentName Like ResourceStrings2.GetString2(807365) Then
                                Return PageScraper.ContentFormat.Aglanti
                            ElseIf documentName Like ResourceStrings2.GetString2(807791) And documentName Like ResourceStrings2.GetString2(807365) Then
                                Return PageScraper.ContentFormat.Aglanti
                            ElseIf itemCategory = PageScraper.Category.RadarVideoBirlestirme Then
                                Return PageScraper.ContentFormat.DigerEkipmanlar
                            ElseIf itemCategory = PageScraper.Category.ReleProgram Then
                                Return PageScraper.ContentFormat.DigerEkipmanlar
                            ElseIf itemCategory = PageScraper.Category.UpsDosyasi Then
                                Return PageScraper.ContentFormat.DigerEkipmanlar
                            ElseIf documentName Like ResourceStrings2.GetString2(807791) Then
                                Return PageScraper.ContentFormat.DigerEkipmanlar
                            Else
                                Return PageScraper.ContentFormat.DigerEkipmanlar
                            End If

                        ElseIf documentName Like ResourceStrings2.GetString2(807819) Or documentName Like ResourceStrings2.GetString2(807836) Or itemCategory = PageScraper.Category.Bariyerler Then
                            Return PageScraper.ContentFormat.Goruntu
                        ElseIf documentName Like ResourceStrings2.GetString2(807853) Or documentName Like ResourceStrings2.GetString2(788106) Or itemCategory = PageScraper.Category.Kameralar Then
                            Return PageScraper.ContentFormat.Yazdirma
                        Else
                            Return PageScraper.ContentFormat.DigerEkipmanlar
                        End If

                End Select
            Catch ex As Exception
            End Try
            ' Reached only after an exception, because every branch returns. In that case result
            ' still holds ContentFormat's default value.
            Return result
    End Function
End Class
