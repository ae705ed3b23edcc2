' Works out, for one item, what it costs to sell on eBay, Overstock and Yahoo auctions: option
' fees, closing fees and payment fees, each written as two-decimal text into a fee label for each
' site. ChangeNet then parses those labels back, together with Income and Cost, to show net, gross
' and total auction fees for each site. ChangeOptionFee calls ChangeNet itself. ChangeClosingFee
' and ChangePaymentFee call SoldNotSold before they read the "Not Sold" text of the sold labels.
' Several eBay figures come from rate and threshold entry fields, while most Overstock and Yahoo
' rates are fixed in the code. The link-label handlers pass the sender and a target address to
' HL.Visit, with a flag that is either True or MyLicense.Valid.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Ebay Option Fee Calculation "
    ''' <summary>
    ''' Returns the eBay option total without touching the form. With no store period every option
    ''' uses its per-listing rate, and with 1 to 4 periods most options use a per-period rate times
    ''' the period count.
    ''' </summary>
    Function eBayOptionFees() As Double
        Dim daysOfAuction As Integer = 0

        ' Only the first checked box in StoreCheckBoxes counts. Its text "30d" to "120d" sets 1 to 4
        ' periods. Any other text leaves daysOfAuction at 0, which means per-listing rates. Each
        ' element is cast to CheckBox, so the collection must hold only CheckBoxes.
        For Each control As CheckBox In StoreCheckBoxes
            If control.Checked = True Then
                Select Case control.Text
                    Case "30d"
                        daysOfAuction = 1
                        Exit For
                    Case "60d"
                        daysOfAuction = 2
                        Exit For
                    Case "90d"
                        daysOfAuction = 3
                        Exit For
                    Case "120d"
                        daysOfAuction = 4
                        Exit For
                End Select
                Exit For
            End If
        Next

        Dim OptionFee As Double
        OptionFee = 0

        ' IIf is an ordinary function, so both rate fields are parsed even when only one is used,
        ' and both must hold numbers. PadLeft(1, "0") turns a blank field into "0". Example:
        ' Gallery checked, 2 periods and a store rate of 0.5 add 1.00.
        OptionFee = OptionFee + IIf(OptionGallery.Checked = True, IIf(daysOfAuction = 0, _
                    Double.Parse(ebayOptionGalleryRate.Text.PadLeft(1, "0")), _
                    Double.Parse(ebayOptionGalleryRateST.Text.PadLeft(1, "0")) * daysOfAuction), 0)
        OptionFee = OptionFee + IIf(OptionBold.Checked = True, IIf(daysOfAuction = 0, _
                    Double.Parse(ebayOptionBoldRate.Text.PadLeft(1, "0")), _
                    Double.Parse(ebayOptionBoldRateST.Text.PadLeft(1, "0")) * daysOfAuction), 0)
        ' Ten-day has no per-period rate, so it adds nothing while a store period is set.
        OptionFee = OptionFee + IIf(OptionTenDay.Checked = True, IIf(daysOfAuction = 0, _
                    Double.Parse(ebayOptionTenDayRate.Text.PadLeft(1, "0")), 0), 0)
        ' The first picture is free. With 4 pictures, per-listing adds 3 * 0.15 = 0.45, while 2
        ' periods charge (1 * 0.1 + 0.15) = 0.25 per extra picture, so 0.75.
        OptionFee = OptionFee + IIf(daysOfAuction = 0, (OptionPictures.Value - 1) * 0.15, (OptionPictures.Value - 1) * ((daysOfAuction - 1) * 0.1 + 0.15))
        OptionFee = OptionFee + IIf(OptionDesigner.Checked = True, IIf(daysOfAuction = 0, 0.1, daysOfAuction * 0.1), 0)
        ' Subtitle is 0.50 per listing but only 0.02 per period, so 3 periods give 0.06.
        OptionFee = OptionFee + IIf(OptionSubtitle.Checked = True, IIf(daysOfAuction = 0, 0.5, daysOfAuction * 0.02), 0)
        OptionFee = OptionFee + IIf(OptionBorder.Checked = True, IIf(daysOfAuction = 0, 3, daysOfAuction * 3), 0)
        OptionFee = OptionFee + IIf(OptionHighlight.Checked = True, IIf(daysOfAuction = 0, 5, daysOfAuction * 5), 0)
        ' With 3 periods Featured Plus costs 3 * 5 + 14.95 = 29.95, against 19.95 per listing.
        OptionFee = OptionFee + IIf(OptionFeaturedPlus.Checked = True, IIf(daysOfAuction = 0, 19.95, _
                    (daysOfAuction * 5) + 14.95), 0) 'Featured Plus
        ' Examples with 2 periods: slide show 0.35. With 1 period super size gives 0.75, the same
        ' as per listing. With 4 periods picture pack gives 3.51.
        OptionFee = OptionFee + IIf(OptionSlideShow.Checked = True, IIf(daysOfAuction = 0, 0.25, daysOfAuction * 0.1 + 0.15), 0)
        OptionFee = OptionFee + IIf(OptionSuperSize.Checked = True, IIf(daysOfAuction = 0, 0.75, daysOfAuction * 0.25 + 0.5), 0)
        OptionFee = OptionFee + IIf(OptionPicturePack.Checked = True, IIf(daysOfAuction = 0, 1, daysOfAuction * 0.75 + 0.51), 0)
        ' The Buy Now fee is tiered. The first level the price does not exceed picks the rate, so
        ' the levels must rise from 1 to 3. Example: levels 10 and 25 with a price of 15 pick rate
        ' 2. A price above level 3 takes rate 4.
        If OptionBuyNow.Checked = True And daysOfAuction = 0 Then
            ' Buy Now fee changes with price now.
            Dim BuyNowPrice As Double = Double.Parse(BINPrice.Text.PadLeft(1, "0"))
            If BuyNowPrice <= Double.Parse(ebayOptionBINLvl1.Text.PadLeft(1, "0")) Then
                OptionFee = OptionFee + Double.Parse(ebayOptionBINRate1.Text.PadLeft(1, "0"))
            ElseIf BuyNowPrice <= Double.Parse(ebayOptionBINLvl2.Text.PadLeft(1, "0")) Then
                OptionFee = OptionFee + Double.Parse(ebayOptionBINRate2.Text.PadLeft(1, "0"))
            ElseIf BuyNowPrice <= Double.Parse(ebayOptionBINLvl3.Text.PadLeft(1, "0")) Then
                OptionFee = OptionFee + Double.Parse(ebayOptionBINRate3.Text.PadLeft(1, "0"))
            Else
                OptionFee = OptionFee + Double.Parse(ebayOptionBINRate4.Text.PadLeft(1, "0"))
            End If
        End If
        ' These last four options count only per listing and add nothing while a store period is
        ' set.
        OptionFee = OptionFee + IIf(OptionScheduled.Checked = True And daysOfAuction = 0, 0.1, 0)
        OptionFee = OptionFee + IIf(OptionGiftService.Checked = True And daysOfAuction = 0, 0.25, 0)
        OptionFee = OptionFee + IIf(OptionFeaturedG.Checked = True And daysOfAuction = 0, 19.95, 0)
        OptionFee = OptionFee + IIf(OptionFeaturedH.Checked = True And daysOfAuction = 0, 39.95, 0)

        Return OptionFee
    End Function
    ''' <summary>
    ''' Fills the option-fee label for each site, then recalculates the totals, because ChangeNet
    ''' reads these labels back.
    ''' </summary>
    Sub ChangeOptionFee()
        Fee_Ebay_Options.Text = FormatNumber(eBayOptionFees().ToString, 2)

        'Overstock.com option fees
        Dim OptionFee As Double = (OptionPictures.Value - 1) * 0.1
        ' Overstock charges 0.10 for each picture after the first, plus flat fees. Example: 3
        ' pictures and Bold give 0.20 + 1 = 1.20.
        OptionFee = OptionFee + IIf(OptionBold.Checked = True, 1, 0)
        OptionFee = OptionFee + IIf(OptionHighlight.Checked = True, 5, 0)
        OptionFee = OptionFee + IIf(OptionFeaturedPlus.Checked = True, 13.17, 0)
        Fee_Overstock_Options.Text = FormatNumber(OptionFee.ToString, 2)

        'yahoo option fees
        OptionFee = 0
        ' The running total was reset to zero just above, so Yahoo's sum does not carry over
        ' Overstock's.
        OptionFee = OptionFee + IIf(OptionHighlight.Checked = True, 1, 0)
        ' Yahoo's featured fee grows with FeaturedDays: 7 days cost 0.70.
        OptionFee = OptionFee + IIf(OptionFeaturedPlus.Checked = True, FeaturedDays.Value * 0.1, 0)
        OptionFee = OptionFee + IIf(OptionGiftService.Checked = True, 0.5, 0)
        Fee_Yahoo_Options.Text = FormatNumber(OptionFee.ToString, 2)

        ChangeNet()
    End Sub
#End Region
#Region " Ebay Closing Fee Calculation "
    ''' <summary>
    ''' Computes the closing fee per item for each site and multiplies it by QtySold. eBay's tiers
    ''' come from the entry fields, while Overstock's and Yahoo's are fixed.
    ''' </summary>
    Sub ChangeClosingFee()
        Dim ReserveF As Double
        Dim SoldForF As Double
        ' PadLeft(2, "0") makes "" into "00" and "5" into "05", so both parse. If parsing fails, a
        ' message is shown and the variable keeps its default of 0, so the calculation still runs.
        Try
            ReserveF = Double.Parse(Reserve.Text.PadLeft(2, "0"))
        Catch ex As Exception
            MsgBox("Enter the reserve price, numbers and '.' only")
        End Try
        Try
            SoldForF = Double.Parse(Soldfor.Text.PadLeft(2, "0"))
        Catch ex As Exception
            MsgBox("Enter the final selling price, numbers and '.' only")
        End Try

        ' SoldNotSold runs first, so the sold labels read below are up to date.
        SoldNotSold()

        Dim FinalValueF As Double
        If ZeroWhenReserveMissed.Checked = True And eBaySoldLabel.Text = "Not Sold" Then
            FinalValueF = 0
        Else
            Dim multiSignon As Boolean
            multiSignon = False
            ' Any checked store box counts here. The option-fee loop instead reads the text of the
            ' first checked box.
            For Each control As CheckBox In StoreCheckBoxes
                If control.Checked = True Then
                    multiSignon = True
                    Exit For
                End If
            Next

            Dim b1_Threshold As Double = Double.Parse(CloseEbayLevel1.Text.PadLeft(1, "0"))
            Dim b2_Threshold As Double = Double.Parse(CloseEbayLevel2.Text.PadLeft(1, "0"))

            ' Any checked box in StoreCheckBoxes switches all three percentages to the store rates.
            ' The entries are percents, so 8 becomes 0.08.
            Dim b1_pct As Double = Double.Parse(IIf(multiSignon, CloseStorePctEbayLevel1, ClosePctEbayLevel1).Text.PadLeft(1, "0")) / 100
            Dim b2_pct As Double = Double.Parse(IIf(multiSignon, CloseStorePctEbayLevel2, ClosePctEbayLevel2).Text.PadLeft(1, "0")) / 100
            Dim b3_pct As Double = Double.Parse(IIf(multiSignon, CloseStorePctEbayLevel3, ClosePctEbayLevel3).Text.PadLeft(1, "0")) / 100

            ' Tiers are marginal: each price band is charged at its own rate, and threshold 1 must
            ' not exceed threshold 2. Example with thresholds 25 and 1000 and rates 5, 3 and 1.5:
            ' a sale of 100 gives 1.25 + 2.25 = 3.50, and a sale of 1200 gives 1.25 + 29.25 + 3.00
            ' = 33.50.
            If (SoldForF <= b1_Threshold) Then
                FinalValueF = (SoldForF * b1_pct)
            Else
                If (SoldForF <= b2_Threshold) Then
                    FinalValueF = (b1_Threshold * b1_pct) + ((SoldForF - b1_Threshold) * b2_pct)
                Else
                    FinalValueF = (b1_Threshold * b1_pct) + ((b2_Threshold - b1_Threshold) * b2_pct) + ((SoldForF - b2_Threshold) * b3_pct)
                End If
            End If
        End If
        ' A blank QtySold parses as 0, so the fee shows 0.00.
        FinalValueF = FinalValueF * Double.Parse(QtySold.Text.PadLeft(1, "0"))
        Fee_Ebay_Closing.Text = FormatNumber(FinalValueF.ToString, 2)

        If ZeroWhenReserveMissed.Checked = True And OverstockSoldLabel.Text = "Not Sold" Then
            FinalValueF = 0
        ElseIf (SoldForF <= 25) Then
            FinalValueF = (SoldForF * 0.0325)
        ElseIf (SoldForF <= 1000) Then
            FinalValueF = (1.31 + ((SoldForF - 25) * 0.02))
        Else
            FinalValueF = (28.12 + ((SoldForF - 1000) * 0.01))
        End If

        ' Overstock.com has discounted rates for OG, and OO members
        FinalValueF = IIf(ClubOGoldMember.Checked, FinalValueF * 0.9, IIf(ClubOMember.Checked, FinalValueF * 0.95, FinalValueF))

        ' Gold wins when both club boxes are checked, so 2.81 becomes 2.529 rather than 2.6695.
        ' The discounted amount per item is then scaled by quantity.
        FinalValueF = FinalValueF * Double.Parse(QtySold.Text.PadLeft(1, "0"))
        Fee_Overstock_Closing.Text = FormatNumber(FinalValueF.ToString, 2)

        If ZeroWhenReserveMissed.Checked = True And YahooSoldLabel.Text = "Not Sold" Then
            FinalValueF = 0
        ElseIf (SoldForF <= 25) Then
            ' Yahoo's bases join up with its tiers: 25 * 0.02 = 0.50 and 0.50 + 975 * 0.01 =
            ' 10.25. A sale of 2000 gives 10.25 + 1000 * 0.005 = 15.25.
            FinalValueF = (SoldForF * 0.02)
        ElseIf (SoldForF <= 1000) Then
            FinalValueF = (0.5 + ((SoldForF - 25) * 0.01))
        Else
            FinalValueF = (10.25 + ((SoldForF - 1000) * 0.005))
        End If
        FinalValueF = FinalValueF * Double.Parse(QtySold.Text.PadLeft(1, "0"))
        Fee_Yahoo_Closing.Text = FormatNumber(FinalValueF.ToString, 2)
    End Sub
#End Region
#Region " Payment Fees Calculation "
    ''' <summary>
    ''' One payment fee, computed from Income, is written for all three sites. Only eBay's sold
    ''' label can set it to zero.
    ''' </summary>
    Sub ChangePaymentFee()
        SoldNotSold()
        Dim PayPalF As Double
        If ZeroWhenReserveMissed.Checked = True And eBaySoldLabel.Text = "Not Sold" Then
            PayPalF = 0
        Else
            PayPalF = Double.Parse(Income.Text.PadLeft(2, "0"))
            ' Picks the merchant or standard percentage; IIf parses both, so both must be numeric.
            ' "%" and "$" are stripped first. Example: income 100 at "2.9%" plus "$0.30" gives
            ' 3.20, and a quantity of 2 gives 6.40.
            PayPalF = (PayPalF * IIf(UsePaypalMRate.Checked = True, _
                                Double.Parse(PaypalMRate.Text.TrimEnd("%").PadLeft(2, "0")) / 100, _
                                Double.Parse(PayPalSRate.Text.TrimEnd("%").PadLeft(2, "0")) / 100)) _
                                + Double.Parse(PaymentPerXactionFee.Text.TrimStart("$").PadLeft(2, "0"))
        End If
        PayPalF = PayPalF * Double.Parse(QtySold.Text.PadLeft(1, "0"))
        Fee_Ebay_Payment.Text = FormatNumber(PayPalF.ToString, 2)
        Fee_Overstock_Payment.Text = FormatNumber(PayPalF.ToString, 2)
        Fee_Yahoo_Payment.Text = FormatNumber(PayPalF.ToString, 2)
    End Sub
#End Region
#Region " Net, Gross and Auction Fee Calculations "
    ''' <summary>
    ''' Does nothing while Income is blank, or while Income and Cost are "0.00" and Reserve and
    ''' StartPrice are blank or "0.00". In that case the result labels keep their old values.
    ''' </summary>
    Sub ChangeNet()
        If Income.Text = "" Or (Income.Text = "0.00" And Cost.Text = "0.00" And _
           (Reserve.Text = "0.00" Or Reserve.Text = "") And _
           (StartPrice.Text = "0.00" Or StartPrice.Text = "")) _
           Then Exit Sub

        ' The fee labels are read back as text written by the other calculations, so those must
        ' already have filled them with numbers.
        Dim IncomeF As Double = Double.Parse(Income.Text)
        Dim CostF As Double = Double.Parse(Cost.Text)
        Dim Fee_ListF As Double = Double.Parse(Fee_Ebay_Listing.Text)
        Dim Fee_CloseF As Double = Double.Parse(Fee_Ebay_Closing.Text)
        Dim Fee_PayF As Double = Double.Parse(Fee_Ebay_Payment.Text)
        Dim Fee_OptionF As Double = Double.Parse(Fee_Ebay_Options.Text)
        ' Net subtracts all four fees, while the auction total below leaves out the payment fee.
        ' Example: income 100, cost 60, fees 0.35 listing, 0.50 options, 3.50 closing and 3.20
        ' payment give a net of 32.45 and an auction total of 4.35. Zero counts as non-negative
        ' and shows green.
        Dim RunningTotalF As Double = (IncomeF - CostF - Fee_ListF - Fee_OptionF - Fee_CloseF - Fee_PayF)
        Fee_Ebay_Net.Text = FormatNumber(RunningTotalF.ToString, 2)
        Fee_Ebay_Net.BackColor = IIf(RunningTotalF < 0, Color.LightSalmon, Color.MediumSpringGreen)
        RunningTotalF = (IncomeF - CostF)
        Fee_Ebay_Gross.Text = FormatNumber(RunningTotalF.ToString, 2)
        Fee_Ebay_Gross.BackColor = IIf(RunningTotalF < 0, Color.LightSalmon, Color.MediumSpringGreen)
        RunningTotalF = Fee_ListF + Fee_CloseF + Fee_OptionF
        Fee_Ebay_Auction.Text = FormatNumber(RunningTotalF.ToString, 2)

        ' The same variables are reused for Overstock's labels; income and cost are unchanged.
        Fee_ListF = Double.Parse(Fee_Overstock_Listing.Text)
        Fee_CloseF = Double.Parse(Fee_Overstock_Closing.Text)
        Fee_PayF = Double.Parse(Fee_Overstock_Payment.Text)
        Fee_OptionF = Double.Parse(Fee_Overstock_Options.Text)
        RunningTotalF = (IncomeF - CostF - Fee_ListF - Fee_OptionF - Fee_CloseF - Fee_PayF)
        Fee_Overstock_Net.Text = FormatNumber(RunningTotalF.ToString, 2)
        Fee_Overstock_Net.BackColor = IIf(RunningTotalF < 0, Color.LightSalmon, Color.MediumSpringGreen)
        RunningTotalF = (IncomeF - CostF)
        Fee_Overstock_Gross.Text = FormatNumber(RunningTotalF.ToString, 2)
        Fee_Overstock_Gross.BackColor = IIf(RunningTotalF < 0, Color.LightSalmon, Color.MediumSpringGreen)
        RunningTotalF = Fee_ListF + Fee_CloseF + Fee_OptionF
        Fee_Overstock_Auction.Text = FormatNumber(RunningTotalF.ToString, 2)

        ' The same steps again for Yahoo.
        Fee_ListF = Double.Parse(Fee_Yahoo_Listing.Text)
        Fee_CloseF = Double.Parse(Fee_Yahoo_Closing.Text)
        Fee_PayF = Double.Parse(Fee_Yahoo_Payment.Text)
        Fee_OptionF = Double.Parse(Fee_Yahoo_Options.Text)
        RunningTotalF = (IncomeF - CostF - Fee_ListF - Fee_OptionF - Fee_CloseF - Fee_PayF)
        Fee_Yahoo_Net.Text = FormatNumber(RunningTotalF.ToString, 2)
        Fee_Yahoo_Net.BackColor = IIf(RunningTotalF < 0, Color.LightSalmon, Color.MediumSpringGreen)
        RunningTotalF = (IncomeF - CostF)
        Fee_Yahoo_Gross.Text = FormatNumber(RunningTotalF.ToString, 2)
        Fee_Yahoo_Gross.BackColor = IIf(RunningTotalF < 0, Color.LightSalmon, Color.MediumSpringGreen)
        RunningTotalF = Fee_ListF + Fee_CloseF + Fee_OptionF
        Fee_Yahoo_Auction.Text = FormatNumber(RunningTotalF.ToString, 2)
    End Sub
#End Region

#Region " Link Labels "
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        HL.Visit(sender, "http://www.vendor.example", True)
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Links to outside sites pass MyLicense.Valid as the flag, and links to the vendor's site
        ' pass True.
        HL.Visit(sender, "http://www.qksrv.net/click-PUBLISHER_ID-AD_ID?loc=http%3A//www.ebay.com/", MyLicense.Valid)
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        HL.Visit(sender, "http://www.vendor.example/", True)
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        HL.Visit(sender, "http://click.linksynergy.com/fs-bin/click?id=AFFILIATE_ID&offerid=80153.10000170&type=4&subid=0", MyLicense.Valid)
    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        HL.Visit(sender, "https://www.paypal.com/cgi-bin/webscr/pal=PAYPAL_REFERRAL_ID?cmd=_display-receiving-fees-outside&countries=&pal=PAYPAL_REFERRAL_ID", MyLicense.Valid)
    End Sub
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        HL.Visit(sender, "https://www.paypal.com/cgi-bin/webscr/pal=PAYPAL_REFERRAL_ID?cmd=_display-receiving-fees-outside&countries=&pal=PAYPAL_REFERRAL_ID", MyLicense.Valid)
    End Sub
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        ' The eBay user ID typed on the form is spliced into the already percent-encoded search
        ' target, which becomes the loc parameter of the outer address.
        Dim brataroTargetItem As String = "http%3A//search.ebay.com/_W0QQgotopageZ1QQsassZ" + eBayUserID.Text + "QQsorecordsperpageZ25QQsosortorderZ1QQsosortpropertyZ1"
        HL.Visit(sender, "http://www.qksrv.net/click-PUBLISHER_ID-AD_ID?loc=" + brataroTargetItem, MyLicense.Valid)
    End Sub
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        ' The Overstock user ID is appended as the seller to search for.
        HL.Visit(sender, "http://auctions.overstock.com/cgi-bin/auctions.cgi?PAGE=SEARCH&TYPE=4&BYSELL=" + OverstockUserID.Text, MyLicense.Valid)
    End Sub
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        HL.Visit(sender, "http://www.vendor.example/eyore/", True)
    End Sub
#End Region
End Class
