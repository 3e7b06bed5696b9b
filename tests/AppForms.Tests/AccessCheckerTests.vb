Imports System.IO
Imports Xunit

<Collection("Session state")>
Public Class AccessCheckerTests

    Public Class FakeView
        Public Property Name As String = "OrdersView"
        Public Property Width As Integer

        Public Sub SaveLayoutToXml(file As String)
            IO.File.WriteAllText(file, CStr(Width))
        End Sub

        Public Sub RestoreLayoutFromXml(file As String)
            Width = CInt(IO.File.ReadAllText(file))
        End Sub
    End Class

    <Fact>
    Public Sub LayoutIsSavedAndRestoredUnderTheFormKey()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "svc-layouts-" & Guid.NewGuid().ToString("N"))
        AccessChecker.LayoutFolder = folder
        Try
            Dim view As New FakeView With {.Width = 120}
            Assert.False(AccessChecker.ApplyLayout(view, "ReportForm", True, False))
            Assert.True(AccessChecker.ApplyLayout(view, "ReportForm", False, True))
            Assert.True(File.Exists(Path.Combine(folder, "ReportForm.OrdersView.xml")))
            view.Width = 0
            Assert.True(AccessChecker.ProcessLayout(view, "ReportForm", True, False))
            Assert.Equal(120, view.Width)
            Dim other As New FakeView With {.Width = 7}
            Assert.False(AccessChecker.CheckAccess(other, "OtherForm"))
            Assert.Equal(7, other.Width)
        Finally
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub AccessIsDeniedUnlessTheSessionHoldsIt()
        ExportContext.AuthCredentials.Permissions = "Reports:Daily"
        Try
            Assert.False(AccessChecker.HasAccess(Nothing, "Daily", "Reports", True))
            Assert.True(AccessChecker.HasAccess(Nothing, "Weekly", "Reports", True))
        Finally
            ExportContext.AuthCredentials.Permissions = ""
        End Try
        Assert.True(AccessChecker.HasAccess(Nothing, "Daily", "Reports", True))
    End Sub
End Class
