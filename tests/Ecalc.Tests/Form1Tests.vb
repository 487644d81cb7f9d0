Imports System.Reflection
Imports Ecalcv13

''' <summary>The calculator's jobs, through a Form1 built behind the licence.</summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so each test gets its own shown
    ''' Form1, built without the licence dialog.
    ''' </summary>
    Private ReadOnly form As Form1 = NewForm1()

    ''' <summary>
    ''' Disposing the form alone would leave bound check box changes in the shared
    ''' MySettings.Default object, where the next test's form would read them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' Drop what the bound check boxes changed in the options.
        Global.Ecalcv13.My.MySettings.Default.Reload()
    End Sub

    <Fact>
    Public Sub AuctionFees()
        form.txtList.Text = "15.00"
        form.txtItems.Text = "2"
        form.txtSell.Text = "40"
        ' Reserve and buy-now are left blank, as Reset leaves them.
        form.txtShip.Text = "10"
        form.txtPics.Text = "3"
        form.chkPaypal.Checked = True
        ' An empty list from Answering means the click raised no message box, so no input was
        ' rejected.
        Dim texts As List(Of String) = Answering(Sub() form.btnCalc.PerformClick())
        Assert.Empty(texts)
        Assert.Equal(FormatCurrency(1.5), form.txtListfee.Text)
        Assert.Equal(FormatCurrency(1.76), form.txtFinalfee.Text)
        Assert.Equal(FormatCurrency(1.75), form.txtPaypalfee.Text)
        Assert.Equal(FormatCurrency(5.01), form.txtTotalfee.Text)
    End Sub

    <Fact>
    Public Sub StoreFeesAfterSwitching()
        form.StoreToolStripMenuItem.PerformClick()
        form.txtList2.Text = "30"
        form.txtSell2.Text = "50"
        form.ComboBox1.Text = "90 Days"
        form.chkSupersize2.Checked = True
        form.chkPaypal2.Checked = True
        form.chkCredit.Checked = True
        Assert.Empty(Answering(Sub() form.btnCalc.PerformClick()))
        Assert.Equal(FormatCurrency(2.55), form.txtListfee.Text)
        Assert.Equal(FormatCurrency(1.8125), form.txtFinalfee.Text)
        Assert.Equal(FormatCurrency(1.75), form.txtPaypalfee.Text)
        Assert.Equal(FormatCurrency(6.1125), form.txtTotalfee.Text)
    End Sub

    <Fact>
    Public Sub SwitchingByMenuAndToolbarShowsTheCalculatorAndResets()
        form.txtList.Text = "12"
        form.StoreToolStripMenuItem.PerformClick()
        Assert.True(form.Panel1.Visible)
        Assert.Equal("", form.txtList.Text)
        form.ToolStripButton1.PerformClick()
        Assert.False(form.Panel1.Visible)
        form.ToolStripButton2.PerformClick()
        Assert.True(form.Panel1.Visible)
        form.txtList2.Text = "12"
        form.AuctionToolStripMenuItem.PerformClick()
        Assert.False(form.Panel1.Visible)
        Assert.Equal("", form.txtList2.Text)
    End Sub

    <Fact>
    Public Sub ResetClearsTheBoxesOfBothCalculators()
        ' All the inputs of both calculators and the four result boxes must end blank, while the
        ' picture count returns to 1, the free first picture.
        Dim boxes As TextBox() = {form.txtList, form.txtSell, form.txtShip, form.txtReserve, form.txtBuyNow, form.txtList2, form.txtSell2, form.txtShip2, form.txtListfee, form.txtFinalfee, form.txtPaypalfee, form.txtTotalfee}
        For Each box As TextBox In boxes
            box.Text = "9"
        Next
        form.txtPics.Text = "4"
        form.btnReset.PerformClick()
        For Each box As TextBox In boxes
            Assert.Equal("", box.Text)
        Next
        Assert.Equal("1", form.txtPics.Text)
    End Sub

    <Fact>
    Public Sub RButtonsUncheckOnlyTheListingUpgrades()
        form.chkBold.Checked = True
        form.chkGift.Checked = True
        form.chkPaypal.Checked = True
        form.Button2.PerformClick()
        Assert.False(form.chkBold.Checked Or form.chkGift.Checked)
        Assert.True(form.chkPaypal.Checked)
        form.StoreToolStripMenuItem.PerformClick()
        form.chkBorder2.Checked = True
        form.chkGallery2.Checked = True
        form.chkPaypal2.Checked = True
        form.Button1.PerformClick()
        Assert.False(form.chkBorder2.Checked Or form.chkGallery2.Checked)
        Assert.True(form.chkPaypal2.Checked)
    End Sub

    <Fact>
    Public Sub PicturePackUnchecksSupersizeWithAHint()
        ' The picture pack already includes Supersize, so checking the pack unchecks Supersize
        ' with a hint, and checking Supersize while the pack is on is refused with one message.
        form.chkSupersize.Checked = True
        Assert.Equal({"The picture pack includes Supersize pictures"}, Answering(Sub() form.chkPicpack.Checked = True))
        Assert.False(form.chkSupersize.Checked)
        Assert.Single(Answering(Sub() form.chkSupersize.Checked = True))
        Assert.False(form.chkSupersize.Checked)
    End Sub

    <Fact>
    Public Sub LeavingTheListPriceCopiesItAndLeavingThePicturesHints()
        ' Setting ActiveControl fires the Leave and validation handlers as a real focus change
        ' would: leaving the list price copies it to the sell price, and leaving the pictures box
        ' at 0 shows one message and puts back 1.
        form.ActiveControl = form.txtList
        form.txtList.Text = "25.50"
        form.ActiveControl = form.txtPics
        Assert.Equal("25.50", form.txtSell.Text)
        form.txtPics.Text = "0"
        Assert.Single(Answering(Sub() form.ActiveControl = form.txtItems))
        Assert.Equal("1", form.txtPics.Text)
        form.ActiveControl = form.txtPics
        form.txtPics.Text = "6"
        ' With 6 pictures the hint quotes 0.75, five charged pictures at 0.15 each.
        Dim hint As String = Answering(Sub() form.ActiveControl = form.txtItems).Single()
        Assert.Contains(FormatCurrency(0.75), hint)
    End Sub

    <Fact>
    Public Sub CheckedUpgradeSavedAtShutdownComesBackInANewWindow()
        ' chkBold is bound to the AuctionBold setting, so checking it changes that setting in
        ' memory.
        form.chkBold.Checked = True
        Try
            ' The handler that My.MySettings adds to My.Application.Shutdown.
            GetType(Global.Ecalcv13.My.MySettings).GetMethod("AutoSaveSettings", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, {Nothing, EventArgs.Empty})
            ' Reload reads back what AutoSaveSettings stored, so the new form's check box shows
            ' that the value was written, not just kept in memory.
            Global.Ecalcv13.My.MySettings.Default.Reload()
            Using again As Form1 = NewForm1()
                Assert.True(again.chkBold.Checked)
            End Using
        Finally
            ' Clearing and saving in Finally keeps a failed assertion from leaving Bold checked
            ' for later tests and runs.
            Global.Ecalcv13.My.MySettings.Default.AuctionBold = False
            Global.Ecalcv13.My.MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub ExitButtonAndFileExitCloseTheWindow()
        ' Close on a shown non-modal form disposes it, so IsDisposed shows that each exit path
        ' closed the window.
        form.btnExit.PerformClick()
        Assert.True(form.IsDisposed)
        Using other As Form1 = NewForm1()
            other.ExitToolStripMenuItem.PerformClick()
            Assert.True(other.IsDisposed)
        End Using
    End Sub
End Class
