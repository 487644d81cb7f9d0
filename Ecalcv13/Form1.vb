''' <summary>
''' Fee calculator window with two modes, auction and store, and Panel1's visibility decides which
''' one is active. The constructor builds the form only after the CyteVel.net.Key dialog returns OK.
''' Menu items and toolbar buttons switch modes by toggling Panel1 and then clicking btnReset, which
''' clears the inputs and the result boxes the two modes share. btnCalc reads the active mode's text
''' boxes and check boxes into a new Ebay.Auction or Ebay.Store object. It then writes that object's
''' total, listing, final value and PayPal fees as currency into the shared result boxes. Check box
''' handlers keep the auction picture packs and Supersize from being set together, and leaving the
''' picture count box shows hints about picture costs.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Designer setup runs only when the key dialog closes with OK. On any other result
    ''' InitializeComponent is not called, so the designer controls are not created on this
    ''' instance.
    ''' </summary>
    Public Sub New()

        ' This code is required by the Windows Form Designer.
        Dim keyform As New CyteVel.net.Key
        If keyform.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            InitializeComponent()

        End If




    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Puts the cursor in the auction list price box when the form opens.
        Me.ActiveControl = txtList
        ActiveControl.Focus()

    End Sub
    Private Sub StoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreToolStripMenuItem.Click
        Try
            ' Showing Panel1 is what puts btnCalc into store mode. The reset click afterwards
            ' clears both modes' inputs and the shared fee results, so auction figures are not
            ' left on screen.
            Panel1.Visible = True
            txtList2.Focus()
            btnReset.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub AuctionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuctionToolStripMenuItem.Click
        Try
            ' Hiding Panel1 puts btnCalc back into auction mode, followed by the same reset as the
            ' store menu.
            Panel1.Visible = False
            txtList.Focus()
            btnReset.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Unchecks each check box placed directly in GBStoreOptions. The type is compared by
            ' its full name string, so only plain CheckBox instances match, and boxes inside
            ' nested containers are not reached because Controls holds only direct children.
            For Each cntrl As Windows.Forms.Control In GBStoreOptions.Controls
                If cntrl.GetType.ToString = "System.Windows.Forms.CheckBox" Then
                    Dim chkbx As CheckBox = cntrl
                    chkbx.Checked = False

                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)


        End Try


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try

            ' Same clearing pass as Button1_Click, applied to the auction options group.
            For Each cntrl As Windows.Forms.Control In GBAuctionOptions.Controls
                If cntrl.GetType.ToString = "System.Windows.Forms.CheckBox" Then
                    Dim chkbx As CheckBox = cntrl
                    chkbx.Checked = False

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The toolbar buttons reuse the menu handlers through PerformClick, so both paths share
        ' one mode switch and reset.
        AuctionToolStripMenuItem.PerformClick()


    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        StoreToolStripMenuItem.PerformClick()


    End Sub
    Private Sub EmailSupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailSupportToolStripMenuItem.Click
        Try
            ' My.Forms.Contact is the default instance, so repeated clicks show the same Contact
            ' form rather than opening new ones.
            My.Forms.Contact.Show()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click

        Try
            ' A new AboutBox1 is created on every click, so several can be open at once, unlike
            ' the single default Contact form.
            Dim myAbout As New AboutBox1
            myAbout.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub btnExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub hidemenu()
        AboutToolStripMenuItem.Visible = False


    End Sub
    Private Sub showmenu()
        AboutToolStripMenuItem.Visible = True

    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A fresh Ebay.Auction is built on each call, so option flags from an earlier calculation do
    ''' not carry over. Only checked boxes set a flag, and unchecked ones leave the property as the
    ''' new object has it. A parse failure on the items, sell or picture boxes jumps to the catch
    ''' and shows the message before any result box is written.
    ''' </summary>
    Public Sub calculateauctionfee()

        Try
            Dim auctionprice As Ebay.Auction = New Ebay.Auction
            ' ListPrice takes the raw text rather than going through Double.Parse as the other
            ' numeric inputs do, so any conversion happens on assignment.
            auctionprice.ListPrice = txtList.Text
            ' Double.Parse throws on an empty box. Reset leaves reserve, buy-now and shipping
            ' empty, so those optional boxes count as 0 when blank.
            auctionprice.NumberOfItems = Double.Parse(txtItems.Text)
            auctionprice.SellPrice = Double.Parse(txtSell.Text)
            auctionprice.ReservePrice = If(txtReserve.Text = "", 0, Double.Parse(txtReserve.Text))
            auctionprice.BuyNowPrice = If(txtBuyNow.Text = "", 0, Double.Parse(txtBuyNow.Text))
            auctionprice.ShippingCharge = If(txtShip.Text = "", 0, Double.Parse(txtShip.Text))
            auctionprice.NumberofPictures = Double.Parse(txtPics.Text)


            ' Each checked option box sets one Boolean flag; chkPicpack and chkPicpack2 map to
            ' PicturePack6 and PicturePack12 respectively.
            If chkValuePack.Checked = True Then
                auctionprice.ValuePack = True
            End If
            If chkPropack.Checked = True Then
                auctionprice.ProPack = True

            End If
            If chkGallery.Checked = True Then
                auctionprice.Gallery = True

            End If
            If chkHighlight.Checked = True Then
                auctionprice.Highlight = True

            End If
            If chkListdesigner.Checked = True Then
                auctionprice.ListingDesigner = True

            End If
            If chkFeaturedplus.Checked = True Then
                auctionprice.FeaturedPlus = True

            End If
            If chkSubtitle.Checked = True Then
                auctionprice.Subtitle = True

            End If
            If chkGalleryfeatured.Checked = True Then
                auctionprice.GalleryFeatured = True

            End If
            If chkBold.Checked = True Then
                auctionprice.Bold = True

            End If
            If chkHomefeatured.Checked = True Then
                auctionprice.HomePageFeatured = True

            End If
            If chkScheduled.Checked = True Then
                auctionprice.ScheduledListing = True

            End If
            If chkBorder.Checked = True Then
                auctionprice.Border = True

            End If
            If chk10Day.Checked = True Then
                auctionprice.TenDayListing = True

            End If
            If chkGift.Checked = True Then
                auctionprice.GiftServices = True

            End If
            If chkSupersize.Checked = True Then
                auctionprice.SuperSize = True

            End If
            If chkPicpack.Checked = True Then
                auctionprice.PicturePack6 = True

            End If
            If chkPicpack2.Checked = True Then
                auctionprice.PicturePack12 = True

            End If


            If chkPaypal.Checked = True Then
                auctionprice.UsePaypal = True
            End If

            ' The four fee properties are read only after all inputs and flags are set, and
            ' FormatCurrency renders them in the current regional currency format.
            txtTotalfee.Text = FormatCurrency(auctionprice.TotalFees)
            txtListfee.Text = FormatCurrency(auctionprice.TotalListingFee)
            txtFinalfee.Text = FormatCurrency(auctionprice.TotalFinalValueFee)
            txtPaypalfee.Text = FormatCurrency(auctionprice.TotalPayPalFee)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub btnReset_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        'Button clears all textboxes
        txtListfee.Text = ""
        txtFinalfee.Text = ""
        txtPaypalfee.Text = ""
        txtTotalfee.Text = ""
        ' Inputs of both modes are cleared because each mode switch calls this handler. txtPics
        ' goes back to 1, the value the picture hint asks users to keep, while txtItems and
        ' txtPics2 keep whatever they held.
        txtShip.Text = ""
        txtList.Text = ""
        txtSell.Text = ""
        txtList2.Text = ""
        txtShip2.Text = ""
        txtList2.Text = ""
        txtSell2.Text = ""
        txtReserve.Text = ""
        txtBuyNow.Text = ""
        txtPics.Text = "1"


    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        Try


            ' Panel1 visibility is the only mode flag: hidden means auction, shown means store.
            ' Both calculate methods catch their own errors, so this outer handler sees only
            ' failures outside them.
            If Panel1.Visible = False Then
                'Run the auction module
                calculateauctionfee()

            Else
                calculatestorefee()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub chkPicpack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPicpack.CheckedChanged
        Try
            ' Either picture pack makes Supersize redundant, so Supersize is turned off after the
            ' hint. Because of the Or test, checking one pack while the other is already set still
            ' clears Supersize.
            If chkPicpack.Checked = True Or chkPicpack2.Checked = True Then
                If chkSupersize.Checked = True Then
                    MessageBox.Show("The picture pack includes Supersize pictures", "Hint", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    chkSupersize.Checked = False
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub chkPicpack2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPicpack2.CheckedChanged
        Try
            ' Same rule applied when the second picture pack box changes.
            If chkPicpack.Checked = True Or chkPicpack2.Checked = True Then
                If chkSupersize.Checked = True Then
                    MessageBox.Show("The picture pack includes Supersize pictures", "Hint", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    chkSupersize.Checked = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub chkSupersize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSupersize.CheckedChanged
        Try
            ' When Supersize is checked while a pack is set, setting Checked to False raises this
            ' handler again. On that second pass Checked is False, so the hint shows once and the
            ' recursion stops.
            If chkPicpack.Checked = True Or chkPicpack2.Checked = True Then
                If chkSupersize.Checked = True Then
                    MessageBox.Show("The picture pack includes Supersize pictures", "Hint", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    chkSupersize.Checked = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub txtList_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtList.Leave
        ' Leaving the list price box copies its text into the sell price, so the sell price
        ' defaults to the list price and only needs editing when the two differ. The copy
        ' overwrites any earlier sell price each time the box is left.
        txtSell.Text = txtList.Text
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub txtPics_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPics.Enter
        txtPics.Refresh()
    End Sub
    Private Sub txtPics_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPics.Leave

        Dim picturecost As Double
        Try
            ' CDbl parses the count, and text that is not a number throws and ends in the catch
            ' message. Example: 6 pictures gives (6 - 1) * 0.15 = 0.75, with the first picture not
            ' charged, as the later hint says.
            If CDbl(txtPics.Text) >= 5 Then
                picturecost = Double.Parse(txtPics.Text)
                picturecost = (picturecost - 1) * (0.15)

                MessageBox.Show("You may want to consider a Picture Pack when purchasing " + txtPics.Text + " pictures because the picture pack also includes the Supersize option." & Environment.NewLine & "Your picture cost will be " & FormatCurrency(picturecost) & " and the Picture Packs are $1.00 and $1.50 and include the Supersize Pictures.", "Hint", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                ' A count of "0" falls through to here and is reset to 1, with focus returned to
                ' the box, so the value later parsed by calculateauctionfee is at least 1 in this
                ' case.
                If txtPics.Text = "" Or txtPics.Text = "0" Then
                    MessageBox.Show("Ebay offers one free picture  with each listing. Please leave the value set to 1 even if you are not including a picture in your listing.", "Hint", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtPics.Text = "1"
                    txtPics.Focus()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors calculateauctionfee for the Panel1 inputs using a fresh Ebay.Store. The list, sell
    ''' and picture boxes must hold numbers, while a blank shipping box counts as 0.
    ''' </summary>
    Public Sub calculatestorefee()
        Try

            Dim storeprice As Ebay.Store = New Ebay.Store
            storeprice.ListPrice = Double.Parse(txtList2.Text)
            storeprice.SellPrice = Double.Parse(txtSell2.Text)
            storeprice.ShippingCharge = If(txtShip2.Text = "", 0, Double.Parse(txtShip2.Text))
            storeprice.NumberofPictures = Double.Parse(txtPics2.Text)

            ' ComboBox1's text picks the listing period in days. Text matching none of the four
            ' cases leaves ListPeriod as the new Store object has it.
            Select Case ComboBox1.Text

                Case "30 Days"

                    storeprice.ListPeriod = 30


                Case "60 Days"

                    storeprice.ListPeriod = 60

                Case "90 Days"

                    storeprice.ListPeriod = 90

                Case "120 Days"

                    storeprice.ListPeriod = 120


            End Select
            If chkGallery2.Checked = True Then
                storeprice.Gallery = True

            End If
            If chkHighlight2.Checked = True Then
                storeprice.Highlight = True

            End If
            If chkListDesigner2.Checked = True Then
                storeprice.ListingDesigner = True

            End If
            If chkFeaturedplus2.Checked = True Then
                storeprice.FeaturedPlus = True

            End If
            If chkSubtitle2.Checked = True Then
                storeprice.Subtitle = True

            End If
            If chkBold2.Checked = True Then
                storeprice.Bold = True

            End If
            If chkBorder2.Checked = True Then
                storeprice.Border = True

            End If


            If chkPaypal2.Checked = True Then
                storeprice.UsePaypal = True
            End If
            If chkSupersize2.Checked = True Then
                storeprice.SuperSize = True

            End If
            If chkPicpack3.Checked = True Then
                storeprice.PicturePack12 = True

            End If
            ' chkCredit sets UseStoreCredit, an option that only the store path has.
            If chkCredit.Checked = True Then
                storeprice.UseStoreCredit = True

            End If

            ' Results go to the same four boxes the auction path fills, so whichever mode
            ' calculated last owns the display.
            txtTotalfee.Text = FormatCurrency(storeprice.TotalFees)
            txtListfee.Text = FormatCurrency(storeprice.TotalListingFee)
            txtFinalfee.Text = FormatCurrency(storeprice.TotalFinalValueFee)
            txtPaypalfee.Text = FormatCurrency(storeprice.TotalPayPalFee)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Clears only the store inputs and sets the period back to 30 Days. Setting SelectedItem
    ''' selects that entry only if the combo list holds an equal string.
    ''' </summary>
    Private Sub btnReset2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Button clears all textboxes

        txtShip2.Text = ""
        txtList2.Text = ""
        txtSell2.Text = ""
        ComboBox1.SelectedItem = "30 Days"
        txtPics2.Text = "1"

    End Sub


End Class
