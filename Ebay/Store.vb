''' <summary>
''' Works out the fees for one fixed-price store listing from properties set by the caller.
''' TotalListingFee charges a fee for the chosen ListPeriod, adds merchandising options scaled by
''' the number of 30-day periods, and adds a per-picture charge. TotalPayPalFee and
''' TotalFinalValueFee depend on the sell price, and the final value fee is reduced by a store
''' credit when UseStoreCredit is True. TotalFees adds the three parts, and none of the fee methods
''' changes a field.
''' </summary>
Public Class Store

    Private m_ListPrice, m_SellPrice, m_ShippingCharge As Double
    Private m_UsePayPal, m_UseStoreCredit As Boolean
    ''' <summary>
    ''' m_ListPeriod is a day count, and only 30, 60, 90 and 120 are priced.
    ''' </summary>
    Private m_ListFee, m_PaypalFee, m_ListPeriod, m_NumberofPictures As Double
    Private m_SuperSize, m_PicturePack12, m_Gallery, m_ListingDesigner, m_Subtitle, m_Bold As Boolean
    Private m_Highlight, m_FeaturedPlus, m_Border As Boolean


    ''' <summary>
    ''' Any other period, including the default 0, leaves both the period fee and the merchandising
    ''' multiplier at 0, so only the picture fee is charged.
    ''' </summary>
    Public Property ListPeriod() As Double
        Get
            Return m_ListPeriod
        End Get
        Set(ByVal Value As Double)
            m_ListPeriod = Value
        End Set
    End Property
    Public Property ListPrice() As Double
        Get
            Return m_ListPrice

        End Get
        Set(ByVal Value As Double)
            m_ListPrice = Value
        End Set
    End Property

    Public Property SellPrice() As Double
        Get
            Return m_SellPrice

        End Get
        Set(ByVal Value As Double)
            m_SellPrice = Value
        End Set
    End Property

    Public Property ShippingCharge() As Double
        Get
            Return m_ShippingCharge
        End Get
        Set(ByVal Value As Double)
            m_ShippingCharge = Value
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

    Public Property UseStoreCredit() As Boolean
        Get
            Return m_UseStoreCredit
        End Get
        Set(ByVal Value As Boolean)
            m_UseStoreCredit = Value
        End Set

    End Property

    Public Property NumberofPictures() As Double
        Get
            Return m_NumberofPictures
        End Get
        Set(ByVal Value As Double)
            m_NumberofPictures = Value
        End Set
    End Property

    Public Property SuperSize() As Boolean
        Get
            Return m_SuperSize
        End Get
        Set(ByVal Value As Boolean)
            m_SuperSize = Value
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

    Public Property Border() As Boolean
        Get
            Return m_Border
        End Get
        Set(ByVal Value As Boolean)
            m_Border = Value
        End Set
    End Property


    Public Function TotalListingFee() As Double
        Dim l_ListMultiplier As Integer
        Dim l_ListFee, l_PictureFee, l_MerchFee As Double
        ' With no list price the function exits at once and returns 0, whatever options are set.
        If m_ListPrice = 0 Then
            Exit Function
        Else

            ' Each 30-day period costs 0.05 and sets the multiplier that later scales the
            ' merchandising charges.
            Select Case m_ListPeriod
                Case 30 : l_ListFee = 0.05 : l_ListMultiplier = 1
                Case 60 : l_ListFee = 0.1 : l_ListMultiplier = 2
                Case 90 : l_ListFee = 0.15 : l_ListMultiplier = 3
                Case 120 : l_ListFee = 0.2 : l_ListMultiplier = 4
            End Select

            ' Prices above 24.99 double the period fee, so 90 days at 30.00 cost 0.30. This fee is
            ' already priced per period and is not scaled again below.
            If m_ListPrice > 24.99 Then l_ListFee *= 2

            'Merchandizing Fee

            If m_SuperSize = True Then
                ' Super size is free with the 12-picture pack, so the assignment below leaves the
                ' sum unchanged.
                If m_PicturePack12 = True Then
                    l_MerchFee = l_MerchFee
                Else
                    ' Scaled with the other merchandising charges at the end. Over 60 days it
                    ' comes to 0.75 × 2 = 1.50.
                    l_MerchFee += 0.75
                End If
            End If

            ' Also scaled at the end. Over 90 days it comes to 0.76 × 3 = 2.28.
            If m_PicturePack12 = True Then l_MerchFee += 0.76

            ' The picture fee is kept apart from the merchandising sum and is not scaled by the
            ' period, so 3 pictures cost 2 × 0.15 = 0.30 for any period.
            If m_NumberofPictures = 1 Or m_NumberofPictures = 0 Then
                l_PictureFee = 0
            Else
                l_PictureFee = (m_NumberofPictures - 1) * 0.15
            End If

            If m_Gallery = True Then l_MerchFee += 0.01

            If m_Highlight = True Then l_MerchFee += 5

            If m_ListingDesigner = True Then l_MerchFee += 0.1

            If m_FeaturedPlus = True Then l_MerchFee += 19.95

            If m_Subtitle = True Then l_MerchFee += 0.02

            If m_Bold = True Then l_MerchFee += 1

            If m_Border = True Then l_MerchFee += 3
            ' Every merchandising charge is multiplied by the number of periods, so Bold and
            ' Border over 60 days give (1 + 3) × 2 = 8.
            l_MerchFee = (l_MerchFee * l_ListMultiplier)

            ' For 30 days at 10.00 with Gallery and one picture, the result is 0.05 + 0.01 + 0 =
            ' 0.06.
            TotalListingFee = l_ListFee + l_MerchFee + l_PictureFee
        End If

    End Function

    '************************************************************************
    '*************************PAYPAL FEE*************************************
    '************************************************************************
    Public Function TotalPayPalFee() As Double
        ' This follows the same rule as the auction: a False flag returns the default 0, and so
        ' does a sell price of 0.
        If m_UsePayPal Then
            If m_SellPrice = 0 Then
                Return 0
            Else
                Return (((m_SellPrice + m_ShippingCharge) * 0.029) + 0.3)
            End If
        End If
    End Function


    '************************************************************************
    '*************************FINAL VALUE FEE********************************
    '************************************************************************
    Public Function TotalFinalValueFee() As Double
        ' With store credit, the result is the standard tiered fee minus the credit for the same
        ' sale. For example, a sale of 20 gives 2.00 − 1.20 = 0.80. A sale of 50 gives 4.25 −
        ' 2.4375 = 1.8125. The credit is 6% up to 25 and 3.75% of the amount over 25 up to 1000,
        ' which comes to 1.50 + 36.5625 = 38.0625 at 1000, and 2.25% of the amount over 1000.
        If m_UseStoreCredit Then
            ' A negative price matches no Case in either branch, so the result is 0.
            Select Case m_SellPrice
                Case 0 To 25 : TotalFinalValueFee = (m_SellPrice * 0.1) - (m_SellPrice * 0.06)
                Case 25.01 To 100 : TotalFinalValueFee = ((m_SellPrice - 25) * 0.07 + 2.5) - ((m_SellPrice - 25) * 0.0375 + 1.5)
                ' Above 100 the fee uses its own tier, but the credit still uses the 25-to-1000
                ' tier. A sale of 200 therefore gives 12.75 − 8.0625 = 4.6875.
                Case 100.01 To 1000 : TotalFinalValueFee = ((m_SellPrice - 100) * 0.05 + 7.75) - ((m_SellPrice - 25) * 0.0375 + 1.5)
                Case Is > 1000 : TotalFinalValueFee = ((m_SellPrice - 1000) * 0.03 + 52.75) - ((m_SellPrice - 1000) * 0.0225 + 38.0625)
            End Select

        Else

            ' Without credit, the fee is 10% up to 25, 7% of the amount over 25 up to 100, 5% of
            ' the amount over 100 up to 1000, and 3% beyond that. The constants 2.5, 7.75 and
            ' 52.75 are the fee at 25, 100 and 1000; for example, 7.75 = 2.5 + 75 × 0.07.
            Select Case m_SellPrice
                Case 0 To 25 : TotalFinalValueFee = (m_SellPrice * 0.1)
                Case 25.01 To 100 : TotalFinalValueFee = ((m_SellPrice - 25) * 0.07 + 2.5)
                Case 100.01 To 1000 : TotalFinalValueFee = ((m_SellPrice - 100) * 0.05 + 7.75)
                Case Is > 1000 : TotalFinalValueFee = ((m_SellPrice - 1000) * 0.03 + 52.75)
            End Select
        End If
    End Function

    '************************************************************************
    '*************************Total********************************
    '************************************************************************
    Public Function TotalFees() As Double
        ' The three parts are worked out independently. Like the auction, calling this again
        ' returns the same total.
        Return (TotalListingFee() + TotalPayPalFee() + TotalFinalValueFee())

    End Function

End Class
