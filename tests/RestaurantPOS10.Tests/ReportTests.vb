Imports System.ComponentModel
Imports RestaurantPOS10

Public Class ReportTests

    ''' <summary>
    ''' Each case pairs a Cached wrapper class with the report class that its CreateReport should
    ''' build.
    ''' </summary>
    <Theory>
    <InlineData(GetType(CachedrptCollectionsByWaiter), GetType(rptCollectionsByWaiter))>
    <InlineData(GetType(CachedrptDeletedBills), GetType(rptDeletedBills))>
    <InlineData(GetType(CachedrptFundDepositReceipt), GetType(rptFundDepositReceipt))>
    <InlineData(GetType(CachedrptPayment_WithdrawalReceipt), GetType(rptPayment_WithdrawalReceipt))>
    <InlineData(GetType(CachedrptPurchase), GetType(rptPurchase))>
    <InlineData(GetType(CachedrptPurchaseDayBook), GetType(rptPurchaseDayBook))>
    <InlineData(GetType(CachedrptPurchasedItems), GetType(rptPurchasedItems))>
    <InlineData(GetType(CachedrptPurchasedItems1), GetType(rptPurchasedItems1))>
    <InlineData(GetType(CachedrptRPOS), GetType(rptRPOS))>
    <InlineData(GetType(CachedrptRestaurantPOS), GetType(rptRestaurantPOS))>
    <InlineData(GetType(CachedrptRestaurantPOSTAInvoice_Kitchen), GetType(rptRestaurantPOSTAInvoice_Kitchen))>
    <InlineData(GetType(CachedrptSupplierLedger), GetType(rptSupplierLedger))>
    <InlineData(GetType(CachedrptTrialBalance), GetType(rptTrialBalance))>
    <InlineData(GetType(CachedrptVoucher), GetType(rptVoucher))>
    <InlineData(GetType(CachedrptWorkPeriod1), GetType(rptWorkPeriod1))>
    Public Sub CreateReportGivesANewReportOfItsClassSitedLikeTheWrapper(wrapperType As Type, reportType As Type)
        ' Adding the wrapper to a Container gives it a Site, which the new reports are expected to
        ' share.
        Using box As New Container()
            Dim wrapper As Object = Activator.CreateInstance(wrapperType)
            box.Add(wrapper)
            ' wrapper is typed Object, so CreateReport is bound at run time.
            Dim first As Component = wrapper.CreateReport()
            Dim second As Component = wrapper.CreateReport()
            Assert.IsType(reportType, first)
            Assert.IsType(reportType, second)
            ' Two calls give two separate reports, so CreateReport builds a new one each time.
            Assert.NotSame(first, second)
            ' box.Components(0) is the wrapper, so each report has the wrapper's own Site.
            Assert.Same(box.Components(0).Site, first.Site)
            Assert.Same(box.Components(0).Site, second.Site)
        End Using
    End Sub
End Class
