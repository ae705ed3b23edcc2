Imports Eyore

''' <summary>
''' The rules the fees rest on: tier edges and reserve bands, closing bands, Club O discounts, the
''' merchant rate, Zero When Reserve Missed and empty boxes.
''' </summary>
Public Class FeeRuleTests

    ''' <summary>
    ''' Each row pairs a start price and reserve with the expected listing fee for eBay, Overstock
    ''' and Yahoo. Against the 0.40 eBay fee at a 1.00 start, reserves of 24.99, 50.00, 200.00 and
    ''' 20000.00 add 1.00, 2.00, 100.00 and 200.00, while 49.99 still adds only 1.00, so 50.00 is a
    ''' band edge.
    ''' </summary>
    <Theory>
    <InlineData("0.99", "", "0.25", "0.17", "0.05")>
    <InlineData("1.00", "", "0.40", "0.23", "0.05")>
    <InlineData("500.00", "", "4.80", "3.17", "0.75")>
    <InlineData("1.00", "24.99", "1.40", "0.89", "0.45")>
    <InlineData("1.00", "49.99", "1.40", "0.89", "0.80")>
    <InlineData("1.00", "50.00", "2.40", "1.63", "0.80")>
    <InlineData("1.00", "200.00", "100.40", "70.23", "0.80")>
    <InlineData("1.00", "20000.00", "200.40", "200.23", "0.80")>
    Public Sub ListingFeeFollowsTiersAndReserveBands(ByVal Start As String, ByVal Reserve As String, ByVal Ebay As String, ByVal Overstock As String, ByVal Yahoo As String)
        Dim Main As Form1 = NewForm()
        ' No recalculation call is made; the assertion reads the fee boxes straight after the text
        ' boxes are set.
        Main.Reserve.Text = Reserve
        Main.StartPrice.Text = Start
        Assert.Equal({Ebay, Overstock, Yahoo}, {Main.Fee_Ebay_Listing.Text, Main.Fee_Overstock_Listing.Text, Main.Fee_Yahoo_Listing.Text})
    End Sub

    <Fact>
    Public Sub ReserveMetBySaleAddsNoReserveFee()
        Dim Main As Form1 = NewForm()
        Main.StartPrice.Text = "1.00"
        Main.Reserve.Text = "30.00"
        ' A sale equal to the 30.00 reserve counts as met, so all three fees match the no-reserve
        ' row for a 1.00 start.
        Main.Soldfor.Text = "30.00"
        Assert.Equal("0.40", Main.Fee_Ebay_Listing.Text)
        Assert.Equal("0.23", Main.Fee_Overstock_Listing.Text)
        Assert.Equal("0.05", Main.Fee_Yahoo_Listing.Text)
    End Sub

    ''' <summary>
    ''' The 1100.00 row uses a quantity of 2, which checks that the quantity box feeds the closing
    ''' fee.
    ''' </summary>
    <Theory>
    <InlineData("20.00", "1", "1.60", "0.65", "0.40")>
    <InlineData("125.00", "1", "5.50", "3.31", "1.50")>
    <InlineData("1100.00", "2", "75.25", "58.24", "21.50")>
    Public Sub ClosingFeeIsChargedBandByBand(ByVal SoldFor As String, ByVal Sold As String, ByVal Ebay As String, ByVal Overstock As String, ByVal Yahoo As String)
        Dim Main As Form1 = NewForm()
        Main.QtySold.Text = Sold
        Main.Soldfor.Text = SoldFor
        Assert.Equal({Ebay, Overstock, Yahoo}, {Main.Fee_Ebay_Closing.Text, Main.Fee_Overstock_Closing.Text, Main.Fee_Yahoo_Closing.Text})
    End Sub

    ''' <summary>
    ''' With both boxes checked the result equals Gold alone, so Gold takes precedence.
    ''' </summary>
    <Theory>
    <InlineData(True, False, "0.38", "3.14")>
    <InlineData(False, True, "0.36", "2.98")>
    <InlineData(True, True, "0.36", "2.98")>
    Public Sub ClubODiscountsOverstockFees(ByVal Member As Boolean, ByVal Gold As Boolean, ByVal Listing As String, ByVal Closing As String)
        Dim Main As Form1 = NewForm()
        Main.ClubOMember.Checked = Member
        Main.ClubOGoldMember.Checked = Gold
        Main.StartPrice.Text = "10.00"
        Main.Soldfor.Text = "125.00"
        Assert.Equal(Listing, Main.Fee_Overstock_Listing.Text)
        Assert.Equal(Closing, Main.Fee_Overstock_Closing.Text)
        ' The eBay closing fee stays at the 5.50 from the plain 125.00 closing row, so Club O
        ' changes only Overstock.
        Assert.Equal("5.50", Main.Fee_Ebay_Closing.Text)
    End Sub

    <Fact>
    Public Sub MerchantRateReplacesTheStandardRate()
        Dim Main As Form1 = NewForm()
        Main.Soldfor.Text = "100.00"
        ' 2.9% of 100 + 0.30
        Assert.Equal("3.20", Main.Fee_Ebay_Payment.Text)
        Main.UsePaypalMRate.Checked = True
        ' 2.2% of 100 + 0.30
        Assert.Equal("2.50", Main.Fee_Ebay_Payment.Text)
        ' Yahoo follows the merchant rate too, giving the same 2.50.
        Assert.Equal("2.50", Main.Fee_Yahoo_Payment.Text)
    End Sub

    <Fact>
    Public Sub ZeroWhenReserveMissedDropsClosingAndPaymentFees()
        Dim Main As Form1 = NewForm()
        Main.Reserve.Text = "150.00"
        Main.Soldfor.Text = "125.00"
        ' A 125.00 sale misses the 150.00 reserve, but the closing fee is still charged until the
        ' box below is checked.
        Assert.Equal("5.50", Main.Fee_Ebay_Closing.Text)
        Main.ZeroWhenReserveMissed.Checked = True
        Assert.Equal({"0.00", "0.00", "0.00", "0.00"}, {Main.Fee_Ebay_Closing.Text, Main.Fee_Overstock_Closing.Text, Main.Fee_Yahoo_Closing.Text, Main.Fee_Ebay_Payment.Text})
    End Sub

    <Fact>
    Public Sub EmptyBoxesCountAsZero()
        Dim Main As Form1 = NewForm()
        Dim Before As Integer = Answered
        ' The boxes get values first, so clearing them is a real change from non-empty to empty.
        Main.StartPrice.Text = "10.00"
        Main.Soldfor.Text = "20.00"
        Main.CostUnit.Text = "5.00"
        Main.StartPrice.Text = ""
        Main.CostUnit.Text = ""
        Main.QtySold.Text = ""
        Assert.Equal("0.00", Main.Income.Text)
        Assert.Equal("0.00", Main.Cost.Text)
        ' An empty start price gives the same 0.25 as the 0.99 row.
        Assert.Equal("0.25", Main.Fee_Ebay_Listing.Text)
        ' Soldfor still holds 20.00, but the empty quantity makes the closing fee zero.
        Assert.Equal("0.00", Main.Fee_Ebay_Closing.Text)
        ' Clearing the boxes must leave Answered as it was before the edits.
        Assert.Equal(Before, Answered)
    End Sub
End Class
