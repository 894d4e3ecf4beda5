Imports PrinterManagement
Imports Xunit

Public Class ApprovedPrinterTests

    <Fact>
    Public Sub ApprovalMatchesAnApprovedModelAnywhereInTheNameIgnoringCase()
        Assert.True(PrinterChecks.IsPrinterNorleTraApproved("Brother QL-570 (Copy 1)"))
        Assert.True(PrinterChecks.IsPrinterNorleTraApproved("brother ql-800"))
        Assert.False(PrinterChecks.IsPrinterNorleTraApproved("HP LaserJet 400"))
        Assert.False(PrinterChecks.IsPrinterNorleTraApproved(Nothing))
    End Sub

    <Fact>
    Public Sub OnlyThePrintersWithRegistryLocationsMayHaveTheirSettingsModified()
        Assert.True(PrinterChecks.CanPrinterSettingsBeModified("Brother QL-570"))
        Assert.False(PrinterChecks.CanPrinterSettingsBeModified("Brother QL-700"))
    End Sub

End Class
