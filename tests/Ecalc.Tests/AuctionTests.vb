Imports Ebay

''' <summary>The fee rules of Ebay.Auction.</summary>
Public Class AuctionTests

    ''' <summary>
    ''' Builds a listing with one item by default and one picture, the free first one, so with no
    ''' options the listing fee is just the insertion band for the price.
    ''' </summary>
    Private Shared Function Listing(ByVal price As Double, Optional ByVal items As Double = 1) As Auction
        Return New Auction With {.ListPrice = price, .NumberOfItems = items, .NumberofPictures = 1}
    End Function

    <Fact>
    Public Sub FeesOfASoldAuction()
        Dim auction As Auction = Listing(15)
        auction.SellPrice = 100
        auction.ShippingCharge = 10
        auction.UsePaypal = True
        Assert.Equal(0.6, auction.TotalListingFee(), 6)
        Assert.Equal(3.56, auction.TotalFinalValueFee(), 6)
        Assert.Equal(3.49, auction.TotalPayPalFee(), 6)
        Assert.Equal(7.65, auction.TotalFees(), 6)
    End Sub

    ''' <summary>
    ''' The band is chosen by price times items: 5 × 3 = 15 and 8.33 × 3 = 24.99 both land in the 10
    ''' to 24.99 band at 0.6, 15 × 2 = 30 lands in the 25 to 49.99 band at 1.2, and zero items gives
    ''' no fee.
    ''' </summary>
    <Theory>
    <InlineData(0, 1, 0)>
    <InlineData(0.01, 1, 0.2)>
    <InlineData(0.99, 1, 0.2)>
    <InlineData(1, 1, 0.35)>
    <InlineData(9.99, 1, 0.35)>
    <InlineData(10, 1, 0.6)>
    <InlineData(24.99, 1, 0.6)>
    <InlineData(25, 1, 1.2)>
    <InlineData(49.99, 1, 1.2)>
    <InlineData(50, 1, 2.4)>
    <InlineData(199.99, 1, 2.4)>
    <InlineData(200, 1, 3.6)>
    <InlineData(499.99, 1, 3.6)>
    <InlineData(500, 1, 4.8)>
    <InlineData(5, 3, 0.6)>
    <InlineData(8.33, 3, 0.6)>
    <InlineData(15, 2, 1.2)>
    <InlineData(15, 0, 0)>
    Public Sub InsertionFeeBandOfPriceTimesItems(ByVal price As Double, ByVal items As Double, ByVal fee As Double)
        Assert.Equal(fee, Listing(price, items).TotalListingFee(), 6)
    End Sub

    ''' <summary>
    ''' TotalFees runs first, then the figures are read again: 15 × 2 = 30 must still give 1.2, and
    ''' ListPrice must still read 15, not 30, so working out fees may not store the product back.
    ''' </summary>
    <Fact>
    Public Sub ASecondCallGivesTheSameFeesAndKeepsThePrice()
        Dim auction As Auction = Listing(15, 2)
        Dim total As Double = auction.TotalFees()
        Assert.Equal(1.2, auction.TotalListingFee(), 6)
        Assert.Equal(total, auction.TotalFees(), 6)
        Assert.Equal(15.0, auction.ListPrice)
    End Sub

    ''' <summary>
    ''' Three pictures cost 0.3, two past the free one, and Bold costs 1, so two categories double
    ''' 1.9 to 3.8; the home page, scheduled and Supersize charges are then added once, not doubled.
    ''' </summary>
    <Fact>
    Public Sub TwoCategoriesDoubleAllButHomePageScheduledAndSupersize()
        Dim auction As Auction = Listing(15)
        auction.NumberofPictures = 3
        auction.Bold = True
        auction.ListInTwoCategories = True
        Assert.Equal((0.6 + 1 + 0.3) * 2, auction.TotalListingFee(), 6)
        auction.HomePageFeatured = True
        auction.ScheduledListing = True
        auction.SuperSize = True
        Assert.Equal(3.8 + 39.95 + 0.1 + 0.75, auction.TotalListingFee(), 6)
    End Sub

    ''' <summary>
    ''' Reserve fees are 1 below 50, 2 from 50 to 199.99, 12 (1%) at 1200 and a cap of 50 at 6000; a
    ''' list price of 0 keeps the insertion fee out of these sums.
    ''' </summary>
    <Fact>
    Public Sub ReserveFeeBandsCapAndZeroOnceSold()
        Dim auction As Auction = Listing(0)
        For Each pair As Double() In {New Double() {49.99, 1}, New Double() {50, 2}, New Double() {199.99, 2}, New Double() {1200, 12}, New Double() {6000, 50}}
            auction.ReservePrice = pair(0)
            Assert.Equal(pair(1), auction.TotalListingFee(), 6)
        Next
        ' Once SellPrice is set, a reserve assigned afterward reads back as 0.
        auction.SellPrice = 10
        auction.ReservePrice = 1200
        Assert.Equal(0.0, auction.ReservePrice)
    End Sub

    ''' <summary>
    ''' With ListPrice 0 and one picture, the whole listing fee is the buy-now fee of each band.
    ''' </summary>
    <Fact>
    Public Sub BuyNowFeeBands()
        Dim auction As Auction = Listing(0)
        For Each pair As Double() In {New Double() {9.99, 0.05}, New Double() {10, 0.1}, New Double() {25, 0.2}, New Double() {50, 0.25}}
            auction.BuyNowPrice = pair(0)
            Assert.Equal(pair(1), auction.TotalListingFee(), 6)
        Next
    End Sub

    ''' <summary>
    ''' Five pictures cost 0.6, four past the free one at 0.15; Supersize alone costs 0.75, the
    ''' six-picture pack makes the total 1.0 instead, and with both packs checked the total is 2.5.
    ''' </summary>
    <Fact>
    Public Sub FirstPictureIsFreeAndSupersizeIsInAnyPack()
        Dim auction As Auction = Listing(0)
        auction.NumberofPictures = 0
        Assert.Equal(0.0, auction.TotalListingFee(), 6)
        auction.NumberofPictures = 5
        Assert.Equal(0.6, auction.TotalListingFee(), 6)
        auction.NumberofPictures = 1
        auction.SuperSize = True
        Assert.Equal(0.75, auction.TotalListingFee(), 6)
        auction.PicturePack6 = True
        Assert.Equal(1.0, auction.TotalListingFee(), 6)
        auction.PicturePack12 = True
        Assert.Equal(2.5, auction.TotalListingFee(), 6)
    End Sub

    ''' <summary>
    ''' The PayPal fee needs both UsePaypal and a sale: 3.49 on 100 plus 10 shipping, and it drops
    ''' to 0 when SellPrice goes back to 0.
    ''' </summary>
    <Fact>
    Public Sub PayPalFeeOnlyWhenOnAndSold()
        Dim auction As Auction = Listing(0)
        auction.SellPrice = 100
        auction.ShippingCharge = 10
        Assert.Equal(0.0, auction.TotalPayPalFee())
        auction.UsePaypal = True
        Assert.Equal(3.49, auction.TotalPayPalFee(), 6)
        auction.SellPrice = 0
        Assert.Equal(0.0, auction.TotalPayPalFee())
    End Sub

    ''' <summary>
    ''' The expected tiers check out this way: 25 × 5.25% = 1.3125; from 100 to 1000 the fee rises
    ''' by 27, 3% of 900; from 1000 to 2000 it rises by 15, 1.5% of 1000.
    ''' </summary>
    <Theory>
    <InlineData(0, 0)>
    <InlineData(25, 1.3125)>
    <InlineData(100, 3.56)>
    <InlineData(1000, 30.56)>
    <InlineData(2000, 45.56)>
    Public Sub FinalValueFeeTiers(ByVal sold As Double, ByVal fee As Double)
        Dim auction As Auction = Listing(0)
        auction.SellPrice = sold
        Assert.Equal(fee, auction.TotalFinalValueFee(), 6)
    End Sub
End Class
