Imports Ebay

Public Class AuctionTests

    Private Shared Function Listing(ByVal price As Double, ByVal items As Double) As Auction
        Return New Auction With {.ListPrice = price, .NumberOfItems = items, .NumberofPictures = 1}
    End Function

    <Fact>
    Public Sub FeesOfASoldAuction()
        Dim auction As Auction = Listing(15, 1)
        auction.SellPrice = 100
        auction.ShippingCharge = 10
        auction.UsePaypal = True
        Assert.Equal(0.6, auction.TotalListingFee(), 6)
        Assert.Equal(3.56, auction.TotalFinalValueFee(), 6)
        Assert.Equal(3.49, auction.TotalPayPalFee(), 6)
        Assert.Equal(7.65, auction.TotalFees(), 6)
    End Sub
End Class
