Imports Ebay

''' <summary>The fee rules of Ebay.Store.</summary>
Public Class StoreTests

    ''' <summary>
    ''' Gives the listing one picture, the free first one, so with no options the listing fee is the
    ''' period fee alone.
    ''' </summary>
    Private Shared Function Listing(ByVal price As Double, ByVal days As Double) As Store
        Return New Store With {.ListPrice = price, .ListPeriod = days, .NumberofPictures = 1}
    End Function

    ''' <summary>
    ''' Up to 24.99 the fee is 0.05 per 30 days, so 0.05, 0.1, 0.15 and 0.2 for 30 to 120 days; from
    ''' 25 it doubles, so 30 for 90 days is 0.3; a 45-day period gives 0.
    ''' </summary>
    <Theory>
    <InlineData(10, 30, 0.05)>
    <InlineData(10, 60, 0.1)>
    <InlineData(10, 90, 0.15)>
    <InlineData(24.99, 120, 0.2)>
    <InlineData(25, 30, 0.1)>
    <InlineData(30, 90, 0.3)>
    <InlineData(30, 45, 0)>
    Public Sub ListFeeByPeriodDoublesAbove24_99(ByVal price As Double, ByVal days As Double, ByVal fee As Double)
        Assert.Equal(fee, Listing(price, days).TotalListingFee(), 6)
    End Sub

    <Fact>
    Public Sub MerchandisingIsScaledOnceByPeriodAndPicturesAreNot()
        Dim store As Store = Listing(10, 60)
        store.SuperSize = True
        Assert.Equal(0.1 + 1.5, store.TotalListingFee(), 6)
        store = Listing(10, 90)
        store.PicturePack12 = True
        store.SuperSize = True
        store.Bold = True
        store.NumberofPictures = 4
        Assert.Equal(0.15 + 2.28 + 3 + 0.45, store.TotalListingFee(), 6)
    End Sub

    <Fact>
    Public Sub ZeroListPriceChargesNoListing()
        Dim store As Store = Listing(0, 30)
        store.Bold = True
        store.NumberofPictures = 4
        Assert.Equal(0.0, store.TotalListingFee())
    End Sub

    <Theory>
    <InlineData(20, False, 2)>
    <InlineData(50, False, 4.25)>
    <InlineData(500, False, 27.75)>
    <InlineData(2000, False, 82.75)>
    <InlineData(20, True, 0.8)>
    <InlineData(50, True, 1.8125)>
    <InlineData(500, True, 8.4375)>
    <InlineData(2000, True, 22.1875)>
    Public Sub FinalValueFeeTiersAndStoreCredit(ByVal sold As Double, ByVal credit As Boolean, ByVal fee As Double)
        Dim store As Store = Listing(10, 30)
        store.SellPrice = sold
        store.UseStoreCredit = credit
        Assert.Equal(fee, store.TotalFinalValueFee(), 6)
    End Sub

    <Fact>
    Public Sub PayPalFeeOnlyWhenOnAndSoldAndASecondCallGivesTheSameTotal()
        Dim store As Store = Listing(30, 60)
        store.SellPrice = 100
        store.ShippingCharge = 10
        Assert.Equal(0.0, store.TotalPayPalFee())
        store.UsePaypal = True
        Assert.Equal(3.49, store.TotalPayPalFee(), 6)
        Assert.Equal(store.TotalFees(), store.TotalFees(), 6)
        store.SellPrice = 0
        Assert.Equal(0.0, store.TotalPayPalFee())
    End Sub
End Class
