Imports Eyore

''' <summary>
''' The Fees tab: listing, option, closing and payment fees, gross and net for eBay, Overstock and
''' Yahoo, with the shipped settings and the designer's rate tables.
''' </summary>
Public Class FeeTests

    ''' <summary>
    ''' The fee boxes follow StartPrice.Text as soon as it is set, with no button pressed, so the
    ''' form has to recalculate on each change of the text.
    ''' </summary>
    <Fact>
    Public Sub StartPriceGivesTheListingFeeOfItsTier()
        ' Each test takes a fresh, shown Form1 from NewForm, so values typed in one test never
        ' carry into the next.
        Dim Main As Form1 = NewForm()
        Main.StartPrice.Text = "10.00"
        ' 10.00 lies in the third tier of each table: over 9.99 and at most 24.99.
        Assert.Equal("0.60", Main.Fee_Ebay_Listing.Text)
        ' These listing fees come from the rate tables, so editing a table on the Settings tab
        ' changes what is expected here.
        Assert.Equal("0.40", Main.Fee_Overstock_Listing.Text)
        ' Yahoo's first tier ends at 9.99, so 10.00 is in its second.
        Assert.Equal("0.15", Main.Fee_Yahoo_Listing.Text)
    End Sub

    ''' <summary>
    ''' Every figure in this test counts QtySold: the closing fee is per item and so doubled, while
    ''' the listing fee is charged once.
    ''' </summary>
    <Fact>
    Public Sub SaleGivesIncomeExpenseFeesGrossAndNet()
        Dim Main As Form1 = NewForm()
        Main.StartPrice.Text = "10.00"
        Main.Soldfor.Text = "45.00"
        Main.Income_Shipping.Text = "5.00"
        Main.Income_Insurance.Text = "1.00"
        Main.CostUnit.Text = "8.00"
        Main.CostShipping.Text = "4.00"
        Main.CostPacking.Text = "1.00"
        Main.QtySold.Text = "2"
        ' Income is (Soldfor + Income_Shipping + Income_Insurance) × QtySold = (45 + 5 + 1) × 2 =
        ' 102.00.
        Assert.Equal("102.00", Main.Income.Text)
        ' Cost is (CostUnit + CostShipping + CostPacking) × QtySold = (8 + 4 + 1) × 2 = 26.00, so
        ' Gross in each row below is 102 − 26 = 76.00.
        Assert.Equal("26.00", Main.Cost.Text)
        ' eBay: 25 at 8% and 20 at 3.5% is 2.70 an item; payment 2.9% of 51 + 0.30 is 3.258 an item.
        Assert.Equal({"102.00", "26.00", "0.60", "0.00", "5.40", "6.52", "6.00", "76.00", "63.48"}, Figures(Main, "Ebay"))
        ' Overstock: 1.31 + 20 at 2% is 1.71 an item.
        Assert.Equal({"102.00", "26.00", "0.40", "0.00", "3.42", "6.52", "3.82", "76.00", "65.66"}, Figures(Main, "Overstock"))
        ' Yahoo: 0.50 + 20 at 1% is 0.70 an item.
        Assert.Equal({"102.00", "26.00", "0.15", "0.00", "1.40", "6.52", "1.55", "76.00", "67.93"}, Figures(Main, "Yahoo"))
        ' In each row, Auction is listing + options + closing (0.60 + 0 + 5.40 = 6.00) and Net is
        ' Gross − Auction − Payment (76.00 − 6.00 − 6.52 = 63.48). Here the payment fee is the
        ' same 6.52 for all three markets, and the net box turns MediumSpringGreen while the net
        ' is positive.
        Assert.Equal(Color.MediumSpringGreen, Main.Fee_Ebay_Net.BackColor)
        Assert.Equal("Closing Fee", Main.eBaySoldLabel.Text)

        ' A reserve of 50.00 above the 45.00 sale price means no sale, so all three closing labels
        ' switch to Not Sold and the Reserve box turns LightSalmon.
        Main.Reserve.Text = "50.00"
        Assert.Equal("Not Sold", Main.eBaySoldLabel.Text)
        Assert.Equal("Not Sold", Main.OverstockSoldLabel.Text)
        Assert.Equal("Not Sold", Main.YahooSoldLabel.Text)
        Assert.Equal(Color.LightSalmon, Main.Reserve.BackColor)
    End Sub

    ''' <summary>
    ''' Reads the nine Fee_&lt;Market&gt;_&lt;Box&gt; boxes in the order of the expected arrays.
    ''' Controls.Find searches every nested tab, and a name it cannot find throws
    ''' IndexOutOfRangeException at (0).
    ''' </summary>
    Private Shared Function Figures(ByVal Main As Form1, ByVal Market As String) As String()
        Return Array.ConvertAll({"Income", "Expenses", "Listing", "Options", "Closing", "Payment", "Auction", "Gross", "Net"}, _
            Function(Box) Main.Controls.Find("Fee_" & Market & "_" & Box, True)(0).Text)
    End Function

    <Fact>
    Public Sub OptionsAndBuyItNowGiveEachMarketplacesOptionFees()
        Dim Main As Form1 = NewForm()
        Main.OptionGallery.Checked = True
        Main.OptionBold.Checked = True
        Main.OptionHighlight.Checked = True
        Main.OptionFeaturedPlus.Checked = True
        Main.OptionGiftService.Checked = True
        ' Of the three pictures, only two are charged in each market's sum below, at 0.15 or 0.10
        ' each.
        Main.OptionPictures.Value = 3
        ' FeaturedDays counts only toward Fee_Yahoo_Options: 5 × 0.10 = 0.50.
        Main.FeaturedDays.Value = 5
        ' A Buy It Now price checks OptionBuyNow by itself, without the box being clicked.
        Main.BINPrice.Text = "30.00"
        Assert.True(Main.OptionBuyNow.Checked)
        ' 0.35 + 1.00 + 2 pictures at 0.15 + 5.00 + 19.95 + 0.25 + Buy It Now 0.20 (25 to 49.99).
        Assert.Equal("27.05", Main.Fee_Ebay_Options.Text)
        ' 2 pictures at 0.10 + 1.00 + 5.00 + 13.17.
        Assert.Equal("19.37", Main.Fee_Overstock_Options.Text)
        ' 1.00 + 5 featured days at 0.10 + 0.50.
        Assert.Equal("2.00", Main.Fee_Yahoo_Options.Text)

        ' Clearing the price unchecks Buy It Now and takes off its 0.20: 27.05 − 0.20 = 26.85.
        Main.BINPrice.Text = ""
        Assert.False(Main.OptionBuyNow.Checked)
        Assert.Equal("26.85", Main.Fee_Ebay_Options.Text)
        ' A lone sign, as typed before a number, counts as no price.
        Main.BINPrice.Text = "-"
        Assert.False(Main.OptionBuyNow.Checked)
    End Sub

    ''' <summary>
    ''' Each price level is tested on both sides of its edge: 9.99 against 10.00, and 49.99 against
    ''' 50.00.
    ''' </summary>
    <Theory>
    <InlineData("9.99", "0.05")>
    <InlineData("10.00", "0.10")>
    <InlineData("49.99", "0.20")>
    <InlineData("50.00", "0.25")>
    Public Sub BuyItNowFeeFollowsItsPriceLevels(ByVal Price As String, ByVal Fee As String)
        ' With no option checked, Fee_Ebay_Options holds the Buy It Now fee alone.
        Dim Main As Form1 = NewForm()
        Main.BINPrice.Text = Price
        Assert.Equal(Fee, Main.Fee_Ebay_Options.Text)
    End Sub

    <Fact>
    Public Sub PriceJustOverATierWarnsAndTheWarningLowersIt()
        Dim Main As Form1 = NewForm()
        ' Tier 1 ends at 0.99 for 0.25 and tier 2 charges 0.40, so 1.05 costs 0.15 more for 0.06.
        Main.StartPrice.Text = "1.05"
        ' The warning shows when the price sits just over a tier edge, and its tooltip gives the
        ' cut: 1.05 − 0.99 = 0.06.
        Assert.True(Main.EbayListingFeeWarning.Visible)
        Assert.Equal("Try lowering the starting price by $0.06", Main.ToolTip1.GetToolTip(Main.EbayListingFeeWarning))
        ' Clicking the icon sets StartPrice to the top of the lower tier, which recalculates the
        ' listing fee and hides the icon.
        Click(Main.EbayListingFeeWarning)
        ' The price is compared as a number to six places, so the test does not fix how the price
        ' is formatted.
        Assert.Equal(0.99, CDbl(Main.StartPrice.Text), 6)
        Assert.Equal("0.25", Main.Fee_Ebay_Listing.Text)
        Assert.False(Main.EbayListingFeeWarning.Visible)
    End Sub

    <Theory>
    <InlineData("TabEbayPL", "EbayListingFeeWarning", "10.05")>
    <InlineData("TabOverstockPL", "OverstockListingFeeWarning", "10.05")>
    <InlineData("TabYahooPL", "YahooListingFeeWarning", "25.05")>
    Public Sub WarningGoesWhenThePriceLeavesTheTierEdge(ByVal Tab As String, ByVal Warning As String, ByVal JustOver As String)
        Dim Main As Form1 = NewForm()
        ' The tab is selected first because a control on a hidden tab page reports Visible as
        ' False, whatever its own setting.
        Main.TabControl3.SelectedTab = Main.Controls.Find(Tab, True)(0)
        Dim Icon As Control = Main.Controls.Find(Warning, True)(0)
        Main.StartPrice.Text = JustOver
        Assert.True(Icon.Visible)
        ' 15.00 is inside a tier in all three tables, so no warning shows.
        Main.StartPrice.Text = "15.00"
        Assert.False(Icon.Visible)
    End Sub

    <Theory>
    <InlineData("btnBreakEven", "Fee_Ebay_Net")>
    <InlineData("btnBreakEvenOS", "Fee_Overstock_Net")>
    <InlineData("btnBreakEvenYA", "Fee_Yahoo_Net")>
    Public Sub BreakEvenFindsTheStartPriceWhereNetIsZero(ByVal Button As String, ByVal Net As String)
        Dim Main As Form1 = NewForm()
        Main.CostUnit.Text = "10.00"
        Main.CostPacking.Text = "1.00"
        Main.CostShipping.Text = "4.00"
        ' Break even fills in StartPrice so that the net after all fees comes to zero.
        Click(Main.Controls.Find(Button, True)(0))
        Dim NetValue As Double = CDbl(Main.Controls.Find(Net, True)(0).Text)
        ' The net may land slightly above zero, by up to 0.05, rather than exactly on it.
        Assert.InRange(NetValue, 0, 0.05)
        ' Break even writes the same price into Soldfor and leaves Income_Shipping equal to the
        ' 4.00 CostShipping.
        Assert.Equal(Main.StartPrice.Text, Main.Soldfor.Text)
        Assert.Equal("4.00", Main.Income_Shipping.Text)
    End Sub

    <Fact>
    Public Sub MarketplaceTabsEnableWhatEachOffers()
        Dim Main As Form1 = NewForm()
        ' Selecting a marketplace tab changes which options are enabled or visible and relabels
        ' OptionFeaturedPlus.
        Main.TabControl3.SelectedTab = Main.TabYahooPL
        Assert.True(Main.FeaturedDays.Visible)
        Assert.Equal("Std - Days", Main.OptionFeaturedPlus.Text)
        Assert.False(Main.OptionPictures.Enabled)
        Assert.False(Main.OptionBold.Enabled)
        Assert.True(Main.OptionGiftService.Enabled)
        Main.TabControl3.SelectedTab = Main.TabOverstockPL
        Assert.False(Main.FeaturedDays.Visible)
        Assert.True(Main.OptionBold.Enabled)
        Assert.False(Main.OptionGiftService.Enabled)
        Main.TabControl3.SelectedTab = Main.TabEbayPL
        Assert.Equal("Plus", Main.OptionFeaturedPlus.Text)
        Assert.True(Main.OptionPictures.Enabled)
        Assert.True(Main.OptionGallery.Enabled)
        Assert.True(Main.OptionGiftService.Enabled)
    End Sub

    <Fact>
    Public Sub StoreBoxSwitchesTheEbayTabToStoreListing()
        Dim Main As Form1 = NewForm()
        ' Checking UseStore30DM relabels the first tab and two options and disables OptionBuyNow
        ' and OptionFeaturedG; unchecking it restores them.
        Main.UseStore30DM.Checked = True
        Assert.Equal("eBay (S)", Main.TabEbayPL.Text)
        Assert.Equal("Search", Main.OptionFeaturedPlus.Text)
        Assert.Equal("Pic Show", Main.OptionSlideShow.Text)
        Assert.False(Main.OptionBuyNow.Enabled)
        Assert.False(Main.OptionFeaturedG.Enabled)
        Main.UseStore30DM.Checked = False
        Assert.Equal("eBay", Main.TabEbayPL.Text)
        Assert.Equal("Plus", Main.OptionFeaturedPlus.Text)
        Assert.True(Main.OptionBuyNow.Enabled)
        Assert.True(Main.OptionFeaturedG.Enabled)
    End Sub

    <Fact>
    Public Sub RateScheduleResetAndAllTheSameSetTheTables()
        Dim Main As Form1 = NewForm()
        ' Button3 fills the table so that RateEbayLevel7 is 0.25, and a 600.00 start is then
        ' charged that rate.
        Click(Main.Button3)
        Assert.Equal("0.25", Main.RateEbayLevel7.Text)
        Main.StartPrice.Text = "600.00"
        Assert.Equal("0.25", Main.Fee_Ebay_Listing.Text)
        Click(Main.ButtonRateEbayReset)
        Assert.Equal("0.35", Main.RateEbayLevel2.Text)
        Main.StartPrice.Text = "5.00"
        Assert.Equal("0.35", Main.Fee_Ebay_Listing.Text)

        ' Buttons 4 and 5 each fill the Overstock table, and Buttons 6 and 7 the Yahoo table, with
        ' different rates; Button7 also leaves StartYahooLevel4 empty.
        Click(Main.Button4)
        Assert.Equal("0.17", Main.RateOverstockLevel7.Text)
        Click(Main.Button5)
        Assert.Equal("3.17", Main.RateOverstockLevel7.Text)
        Click(Main.Button6)
        Assert.Equal("0.05", Main.RateYahooLevel7.Text)
        Click(Main.Button7)
        Assert.Equal("0.75", Main.RateYahooLevel7.Text)
        Assert.Equal("", Main.StartYahooLevel4.Text)
    End Sub
End Class
