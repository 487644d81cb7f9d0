''' <summary>
''' Works out the fees for one auction listing from the prices, counts and option flags set through
''' its properties. TotalListingFee adds an insertion fee banded on list price times item count,
''' reserve and buy-now fees, a flat charge for each chosen option and a per-picture charge, and
''' doubles most of these when the item is listed in two categories. TotalPayPalFee and
''' TotalFinalValueFee are driven by the sell price, and TotalFees adds all three. The fee methods
''' only read the fields, but the ReservePrice setter reads SellPrice, so a reserve is kept only if
''' it is set while SellPrice is still 0.
''' </summary>
Public Class Auction
    'declarations
    Private m_ListPrice, m_SellPrice, m_ReservePrice, m_BuyNowPrice, m_NumberofItems, m_ShippingCharge, m_ListFee, m_PaypalFee, m_NumberofPictures As Double
    ''' <summary>
    ''' Option flags start as False. Each flag that is True adds a flat charge in TotalListingFee,
    ''' except m_ListInTwoCategories, which doubles most other charges, and m_UsePayPal, which
    ''' switches the PayPal fee on.
    ''' </summary>
    Private m_SuperSize, m_PicturePack6, m_PicturePack12, m_ValuePack, m_Gallery, m_ListingDesigner, m_Subtitle, m_Bold, m_TenDayListing, m_ProPack, m_Highlight, m_FeaturedPlus, m_GalleryFeatured, m_HomePageFeatured, m_Border, m_GiftServices, m_ScheduledListing, m_UsePayPal, m_ListInTwoCategories As Boolean


    ' Properties

    Public Property ListPrice() As Double
        Get
            Return m_ListPrice
        End Get
        Set(ByVal Value As Double)
            m_ListPrice = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this above 0 makes any later ReservePrice assignment store 0. It does not clear a
    ''' reserve that was stored earlier, so the order of assignment decides whether a reserve fee is
    ''' charged.
    ''' </summary>
    Public Property SellPrice() As Double
        Get
            Return m_SellPrice
        End Get
        Set(ByVal Value As Double)
            m_SellPrice = Value
        End Set
    End Property

    Public Property ReservePrice() As Double
        Get
            Return m_ReservePrice
        End Get
        Set(ByVal Value As Double)
            If CStr(Value) = "" Then
                m_ReservePrice = 0
            ElseIf m_SellPrice > 0 Then
                ' A reserve given while a sell price is already set is stored as 0, so
                ' TotalListingFee then charges no reserve fee.
                m_ReservePrice = 0
            Else
                m_ReservePrice = Value
            End If
        End Set
    End Property

    Public Property BuyNowPrice() As Double
        Get
            Return m_BuyNowPrice
        End Get
        Set(ByVal Value As Double)
            m_BuyNowPrice = Value
        End Set
    End Property

    Public Property NumberOfItems() As Double
        Get
            Return m_NumberofItems
        End Get
        Set(ByVal Value As Double)
            m_NumberofItems = Value
        End Set
    End Property

    ''' <summary>
    ''' Only TotalPayPalFee reads this, and it adds it to the sell price before the percentage is
    ''' taken.
    ''' </summary>
    Public Property ShippingCharge() As Double
        Get
            Return m_ShippingCharge
        End Get
        Set(ByVal Value As Double)
            m_ShippingCharge = Value
        End Set
    End Property

    ''' <summary>
    ''' When True, TotalListingFee doubles the insertion fee, the picture fee and each option charge
    ''' except super size, home page featuring and scheduling. The reserve and buy-now fees are not
    ''' doubled.
    ''' </summary>
    Public Property ListInTwoCategories() As Boolean
        Get
            Return m_ListInTwoCategories
        End Get
        Set(ByVal Value As Boolean)
            m_ListInTwoCategories = Value
        End Set
    End Property

    Public Property UsePaypal() As Boolean
        Get
            Return m_UsePayPal
        End Get
        Set(ByVal Value As Boolean)
            m_UsePayPal = Value
        End Set

    End Property

    ''' <summary>
    ''' The first picture is free, and each further one costs 0.15 in TotalListingFee.
    ''' </summary>
    Public Property NumberofPictures() As Double
        Get
            Return m_NumberofPictures
        End Get
        Set(ByVal Value As Double)
            m_NumberofPictures = Value
        End Set
    End Property

    ''' <summary>
    ''' The 0.75 charge applies only when neither picture pack is chosen.
    ''' </summary>
    Public Property SuperSize() As Boolean
        Get
            Return m_SuperSize
        End Get
        Set(ByVal Value As Boolean)
            m_SuperSize = Value
        End Set
    End Property

    Public Property PicturePack6() As Boolean
        Get
            Return m_PicturePack6
        End Get
        Set(ByVal Value As Boolean)
            m_PicturePack6 = Value
        End Set
    End Property

    Public Property PicturePack12() As Boolean
        Get
            Return m_PicturePack12
        End Get
        Set(ByVal Value As Boolean)
            m_PicturePack12 = Value
        End Set
    End Property

    Public Property ValuePack() As Boolean
        Get
            Return m_ValuePack
        End Get
        Set(ByVal Value As Boolean)
            m_ValuePack = Value
        End Set
    End Property

    Public Property Gallery() As Boolean
        Get
            Return m_Gallery
        End Get
        Set(ByVal Value As Boolean)
            m_Gallery = Value
        End Set
    End Property

    Public Property ListingDesigner() As Boolean
        Get
            Return m_ListingDesigner
        End Get
        Set(ByVal Value As Boolean)
            m_ListingDesigner = Value
        End Set
    End Property

    Public Property Subtitle() As Boolean
        Get
            Return m_Subtitle
        End Get
        Set(ByVal Value As Boolean)
            m_Subtitle = Value
        End Set
    End Property

    Public Property Bold() As Boolean

        Get
            Return m_Bold
        End Get
        Set(ByVal Value As Boolean)
            m_Bold = Value
        End Set
    End Property

    Public Property TenDayListing() As Boolean
        Get
            Return m_TenDayListing
        End Get
        Set(ByVal Value As Boolean)
            m_TenDayListing = Value
        End Set
    End Property

    Public Property ProPack() As Boolean
        Get
            Return m_ProPack
        End Get
        Set(ByVal Value As Boolean)
            m_ProPack = Value
        End Set
    End Property

    Public Property Highlight() As Boolean
        Get
            Return m_Highlight
        End Get
        Set(ByVal Value As Boolean)
            m_Highlight = Value
        End Set
    End Property

    Public Property FeaturedPlus() As Boolean
        Get
            Return m_FeaturedPlus
        End Get
        Set(ByVal Value As Boolean)
            m_FeaturedPlus = Value
        End Set
    End Property

    Public Property GalleryFeatured() As Boolean
        Get
            Return m_GalleryFeatured
        End Get
        Set(ByVal Value As Boolean)
            m_GalleryFeatured = Value
        End Set
    End Property

    Public Property HomePageFeatured() As Boolean
        Get
            Return m_HomePageFeatured
        End Get
        Set(ByVal Value As Boolean)
            m_HomePageFeatured = Value
        End Set
    End Property

    Public Property Border() As Boolean
        Get
            Return m_Border
        End Get
        Set(ByVal Value As Boolean)
            m_Border = Value
        End Set
    End Property

    Public Property GiftServices() As Boolean
        Get
            Return m_GiftServices
        End Get
        Set(ByVal Value As Boolean)
            m_GiftServices = Value
        End Set
    End Property

    Public Property ScheduledListing() As Boolean
        Get
            Return m_ScheduledListing
        End Get
        Set(ByVal Value As Boolean)
            m_ScheduledListing = Value
        End Set
    End Property


    'Methods
    Public Function TotalListingFee() As Double
        ' Every local starts at 0, so a band that matches nothing, or an option left False, adds
        ' nothing to the sum.
        Dim l_InsertionFee, l_BuyNowFee, l_ReserveFee, l_PictureFee, l_OtherFees As Double
        Try
            ' The band is taken from price times item count, rounded to the cent so that a product
            ' such as 3 × 8.33 (24.990000000000002 in floating point) still falls in a band; the
            ' stored price is left as it is. With NumberOfItems left at 0 the product is 0, so no
            ' insertion fee is charged. Bands are inclusive at both ends. For example, 3 items at
            ' 5.00 make 15.00, which falls in the 10 to 24.99 band for a fee of 0.60.
            Select Case Math.Round(m_ListPrice * m_NumberofItems, 2)
                ' A product of exactly 0 lands here, and a negative product matches no Case, so
                ' both leave the insertion fee at 0.
                Case 0 : l_InsertionFee = 0
                Case 0.01 To 0.99 : l_InsertionFee = 0.2
                Case 1 To 9.99 : l_InsertionFee = 0.35
                Case 10 To 24.99 : l_InsertionFee = 0.6
                Case 25 To 49.99 : l_InsertionFee = 1.2
                Case 50 To 199.99 : l_InsertionFee = 2.4
                Case 200 To 499.99 : l_InsertionFee = 3.6
                ' After the band is picked, two categories double it, so the top fee of 4.80
                ' becomes 9.60.
                Case Is >= 500 : l_InsertionFee = 4.8
            End Select

            'Add additional costs for two categories
            If m_ListInTwoCategories = True Then l_InsertionFee *= 2

            ' The reserve band uses the stored reserve as it is, not multiplied by item count.
            ' From 200 up the fee is 1% of the reserve, so a reserve of 300 gives 3.00.
            Select Case m_ReservePrice
                Case 0 : l_ReserveFee = 0
                Case 0.01 To 49.99 : l_ReserveFee = 1
                Case 50 To 199.99 : l_ReserveFee = 2
                Case Is >= 200 : l_ReserveFee = m_ReservePrice * 0.01
            End Select

            ' Caps the 1% fee at 50, which is reached at a reserve of 5000. A reserve of 8000
            ' would give 80 and is cut to 50.
            If l_ReserveFee > 50 Then l_ReserveFee = 50
            ' Each buy-now band charges a flat amount, so a buy-now price of 30 gives 0.20.
            Select Case m_BuyNowPrice
                Case 0 : l_BuyNowFee = 0
                Case 0.01 To 9.99 : l_BuyNowFee = 0.05
                Case 10 To 24.99 : l_BuyNowFee = 0.1
                Case 25 To 49.99 : l_BuyNowFee = 0.2
                Case Is >= 50 : l_BuyNowFee = 0.25
            End Select

            ' From here on, each chosen option adds its single-category charge, or twice that when
            ' the item is listed in two categories.
            If m_ValuePack = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 1.3
                Else
                    l_OtherFees += 0.65
                End If
            End If

            If m_ProPack = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 59.9
                Else
                    l_OtherFees += 29.95
                End If
            End If

            If m_Gallery = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 0.7
                Else
                    l_OtherFees += 0.35
                End If

            End If
            If m_Highlight = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 10
                Else
                    l_OtherFees += 5
                End If
            End If

            If m_ListingDesigner = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 0.2
                Else
                    l_OtherFees += 0.1
                End If
            End If

            If m_FeaturedPlus = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 39.9
                Else
                    l_OtherFees += 19.95
                End If
            End If
            If m_Subtitle = True Then
                'For the price of two categories charge $1
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 1
                Else
                    l_OtherFees += 0.5
                End If
            End If

            If m_GalleryFeatured = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 39.9
                Else
                    l_OtherFees += 19.95
                End If
            End If

            If m_Bold = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 2
                Else
                    l_OtherFees += 1
                End If
            End If


            ' Home page featuring is a flat 39.95 whatever the category count.
            If m_HomePageFeatured = True Then l_OtherFees += 39.95


            ' Scheduling is not doubled for two categories either.
            If m_ScheduledListing = True Then
                l_OtherFees += 0.1
            End If


            If m_Border = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 6
                Else
                    l_OtherFees += 3
                End If
            End If


            If m_TenDayListing = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 0.8
                Else
                    l_OtherFees += 0.4
                End If
            End If


            If m_GiftServices = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 0.5
                Else
                    l_OtherFees += 0.25
                End If
            End If

            If m_SuperSize = True Then
                ' A chosen picture pack makes super size free, so the assignment below leaves the
                ' total unchanged.
                If m_PicturePack6 Or m_PicturePack12 Then
                    l_OtherFees = l_OtherFees
                Else
                    l_OtherFees += 0.75
                End If
            End If

            ' Both packs may be chosen together, and each is then charged.
            If m_PicturePack6 = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 2
                Else
                    l_OtherFees += 1
                End If
            End If


            If m_PicturePack12 = True Then
                If m_ListInTwoCategories = True Then
                    l_OtherFees += 3
                Else
                    l_OtherFees += 1.5
                End If
            End If


            ' A count of 0 or 1 costs nothing. Four pictures cost 3 × 0.15 = 0.45, which becomes
            ' 0.90 after the two-category doubling below.
            If m_NumberofPictures = 1 Or m_NumberofPictures = 0 Then
                l_PictureFee = 0
            Else
                l_PictureFee = (m_NumberofPictures - 1) * 0.15
            End If
            ' If two listings are selected, addittional pictures cost dbl.
            If m_ListInTwoCategories = True Then
                l_PictureFee *= 2
            End If
            ' The function result is assigned only here, at the end of the Try block.
            TotalListingFee = l_InsertionFee + l_ReserveFee + l_BuyNowFee + l_OtherFees + l_PictureFee

        Catch ex As Exception
            ' After an exception the message is shown, and the function returns 0 because the
            ' assignment above was never reached.
            MsgBox(ex.Message)
        End Try

    End Function

    Public Function TotalPayPalFee() As Double
        ' With UsePayPal False the function falls through and returns the default 0. Otherwise it
        ' charges 2.9% of sell price plus shipping, plus 0.30, so a sale of 100 with 10 shipping
        ' gives 110 × 0.029 + 0.3 = 3.49.
        If m_UsePayPal Then
            ' With no sale there is no PayPal fee, even when a shipping charge is set.
            If m_SellPrice = 0 Then
                Return (0)
            Else
                Return ((m_SellPrice + m_ShippingCharge) * 0.029 + 0.3)
            End If
        End If
    End Function

    ''' <summary>
    ''' The rate is 5.25% up to 25, 3% of the amount over 25 up to 1000, and 1.5% of the amount over
    ''' 1000. For example, a sale of 100 gives 75 × 0.03 + 1.31 = 3.56. A sale of 2000 gives 1000 ×
    ''' 0.015 + 1.31 + 29.25 = 45.56.
    ''' </summary>
    Public Function TotalFinalValueFee() As Double
        ' A negative sell price matches no Case, so the function returns 0.
        Select Case m_SellPrice
            Case 0 To 25 : TotalFinalValueFee = (m_SellPrice * 0.0525)
            ' The 1.31 is the first tier's 25 × 0.0525 = 1.3125, rounded to the cent.
            Case 25.01 To 1000 : TotalFinalValueFee = (((m_SellPrice - 25) * 0.03) + 1.31)
            ' The 29.25 is the second tier's 975 × 0.03 at a sale of 1000, added on top of the
            ' 1.31.
            Case Is > 1000 : TotalFinalValueFee = (((m_SellPrice - 1000) * 0.015) + 1.31 + 29.25)
        End Select
    End Function

    Public Function TotalFees() As Double
        ' Each part reads the fields and changes none of them, so the order of the three calls
        ' does not matter. For example, a listing fee of 0.60, a PayPal fee of 3.49 and a final
        ' value fee of 3.56 sum to 7.65.
        Return (TotalListingFee() + TotalPayPalFee() + TotalFinalValueFee())
    End Function

End Class
