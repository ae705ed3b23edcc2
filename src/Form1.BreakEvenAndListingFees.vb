' Reads cost, fee and tier values from the form's text boxes and works out a break-even price and
' a listing fee for three marketplaces, writing the results back into other boxes. Every numeric
' read pads the text with leading zeros before CDbl, so an empty box counts as 0. The break-even
' buttons rewrite StartPrice and Soldfor from the Calc*BE sums until the matching Fee_*_Net box
' reads zero. The listing-fee functions pick a rate from a table of tier bounds and rates, add a
' reserve charge, and show a warning when a small price cut would reach a cheaper tier. The reset
' buttons refill those tables, and the Change* routines total and format the per-sale figures.
Imports System.Xml.XPath
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Calculating Break Even Point (Excluding Ebay/PayPal Fee) "

    ''' <summary>
    ''' Adds unit cost, packing cost and the eBay auction and payment fee boxes. Shipping cost is
    ''' not part of the sum; the break-even handlers copy it into Income_Shipping instead.
    ''' PadLeft(2, "0") turns an empty box into "00" and "5" into "05", and leaves longer text
    ''' unchanged. Example: 10 + 1 + 0.60 + 0.59 gives 12.19.
    ''' </summary>
    Public Function CalcEbayBE() As Double
        Dim BreakEven As Double
        BreakEven = CDbl(CostUnit.Text.PadLeft(2, "0")) + CDbl(CostPacking.Text.PadLeft(2, "0")) + _
            CDbl(Fee_Ebay_Auction.Text.PadLeft(2, "0")) + CDbl(Fee_Ebay_Payment.Text.PadLeft(2, "0"))
        Return BreakEven
    End Function


    ''' <summary>
    ''' Same sum as CalcEbayBE, using the Overstock auction and payment fee boxes.
    ''' </summary>
    Public Function CalcOverstockBE() As Double
        Dim BreakEven As Double
        BreakEven = CDbl(CostUnit.Text.PadLeft(2, "0")) + CDbl(CostPacking.Text.PadLeft(2, "0")) + _
            CDbl(Fee_Overstock_Auction.Text.PadLeft(2, "0")) + CDbl(Fee_Overstock_Payment.Text.PadLeft(2, "0"))
        Return BreakEven
    End Function

    ''' <summary>
    ''' Same sum as CalcEbayBE, using the Yahoo auction and payment fee boxes.
    ''' </summary>
    Public Function CalcYahooBE() As Double
        Dim BreakEven As Double
        BreakEven = CDbl(CostUnit.Text.PadLeft(2, "0")) + CDbl(CostPacking.Text.PadLeft(2, "0")) + _
            CDbl(Fee_Yahoo_Auction.Text.PadLeft(2, "0")) + CDbl(Fee_Yahoo_Payment.Text.PadLeft(2, "0"))
        Return BreakEven
    End Function

#End Region

#Region " Button Actions "

    ''' <summary>
    ''' Searches for a start price at which the Overstock net reads zero. The net is seeded with
    ''' -0.01 so the loop condition holds on entry, and the price and shipping boxes are zeroed
    ''' first. Each pass rewrites StartPrice, Soldfor and Income_Shipping from CostShipping and
    ''' CalcOverstockBE, which rereads the current fee boxes. After seeding, this method never
    ''' writes the net again; it only reads it fresh on each pass.
    ''' </summary>
    Private Sub OverstockBE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBreakEvenOS.Click
        SoundInst.PlaySoundFile(Me, "button_click_deep.WAV")
        Fee_Overstock_Net.Text = "-0.01"
        StartPrice.Text = "0.00"
        Soldfor.Text = "0.00"
        Income_Shipping.Text = "0.00"
        Dim Repriced As Boolean = False

        ' The test parses the box's text, so a net shown as "0.00" ends the loop, while a net that
        ' stays negative keeps it running.
        Do While CDbl(Fee_Overstock_Net.Text.PadLeft(2, "0")) <> 0
            Income_Shipping.Text = CostShipping.Text
            StartPrice.Text = FormatNumber(CalcOverstockBE.ToString, 2)
            Soldfor.Text = StartPrice.Text
            ' Repriced makes the first pass continue even when the net is already positive. A
            ' positive net only ends the search from the second pass on, after at least one
            ' repricing.
            If CDbl(Fee_Overstock_Net.Text.PadLeft(2, "0")) > 0 And Repriced Then
                Exit Do
            Else
                Repriced = True
            End If
        Loop
        ' Reached only after the loop exits, so the button's color changes only once a price has
        ' been settled.
        btnBreakEvenOS.BackColor = StartPrice.BackColor
    End Sub

    ''' <summary>
    ''' Same search as OverstockBE_Click, driven by CalcEbayBE and ending on Fee_Ebay_Net.
    ''' </summary>
    Private Sub EbayBE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBreakEven.Click
        SoundInst.PlaySoundFile(Me, "button_click_deep.WAV")
        Fee_Ebay_Net.Text = "-0.01"
        StartPrice.Text = "0.00"
        Soldfor.Text = "0.00"
        Income_Shipping.Text = "0.00"
        Dim Repriced As Boolean = False

        Do While CDbl(Fee_Ebay_Net.Text.PadLeft(2, "0")) <> 0
            Income_Shipping.Text = CostShipping.Text
            StartPrice.Text = FormatNumber(CalcEbayBE.ToString, 2)
            Soldfor.Text = StartPrice.Text
            If CDbl(Fee_Ebay_Net.Text.PadLeft(2, "0")) > 0 And Repriced Then
                Exit Do
            Else
                Repriced = True
            End If
        Loop
        btnBreakEven.BackColor = StartPrice.BackColor
    End Sub

    ''' <summary>
    ''' Same search as OverstockBE_Click, driven by CalcYahooBE and ending on Fee_Yahoo_Net.
    ''' </summary>
    Private Sub YahooBE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBreakEvenYA.Click
        SoundInst.PlaySoundFile(Me, "button_click_deep.WAV")
        Fee_Yahoo_Net.Text = "-0.01"
        StartPrice.Text = "0.00"
        Soldfor.Text = "0.00"
        Income_Shipping.Text = "0.00"
        Dim Repriced As Boolean = False

        Do While CDbl(Fee_Yahoo_Net.Text.PadLeft(2, "0")) <> 0
            Income_Shipping.Text = CostShipping.Text
            StartPrice.Text = FormatNumber(CalcYahooBE.ToString, 2)
            Soldfor.Text = StartPrice.Text
            If CDbl(Fee_Yahoo_Net.Text.PadLeft(2, "0")) > 0 And Repriced Then
                Exit Do
            Else
                Repriced = True
            End If
        Loop
        btnBreakEvenYA.BackColor = StartPrice.BackColor
    End Sub


#End Region



#Region " Calculate eBay/PayPal Selling Fee "
    ''' <summary>
    ''' Returns the eBay fee for the current listing. The base is either a per-duration store fee or
    ''' a rate from the tier table, and a reserve charge is added on top. The function also sets or
    ''' clears EbayListingFeeWarning and its tooltip as a side effect.
    ''' </summary>
    Public Function EbayListingFee() As Double

        ' Before InitializeComplete is set, the function leaves with the Double default of 0 and
        ' never touches the warning.
        If InitializeComplete = False Then Exit Function
        Dim NumListing As Integer
        Dim SellingFee As Double
        Dim Bid As Double
        Dim hasCategory As Boolean

        ' Bid is the start price times QtyListed, so several items are tiered as one total.
        ' PadLeft(1, "0") changes only an empty box, which becomes "0". A start price of 1.05 with
        ' quantity 2 is tiered as 2.10.
        Bid = CDbl(StartPrice.Text.PadLeft(1, "0")) * CDbl(QtyListed.Text.PadLeft(1, "0"))
        ' SoldTotal is used only by the reserve test below.
        Dim SoldTotal As Double = CDbl(Soldfor.Text.PadLeft(1, "0")) * CDbl(QtySold.Text.PadLeft(1, "0"))
        ' Cleared at the start of every call, so the warning shows only when this call's tier
        ' check turns it back on.
        EbayListingFeeWarning.Visible = False

        ' Only the first checked box in StoreCheckBoxes counts, since every case leaves the loop. A
        ' checked box with any other text still skips the tier table and gives a fee of 0.
        For Each item As CheckBox In StoreCheckBoxes
            If item.Checked Then
                hasCategory = True
                ' Each duration step adds 1 to NumListing: 30d gives 1 and 120d gives 4. With the
                ' flat charge below, 90d costs 0.06.
                Select Case item.Text
                    Case "30d"
                        NumListing = 1
                        Exit For
                    Case "60d"
                        NumListing = 2
                        Exit For
                    Case "90d"
                        NumListing = 3
                        Exit For
                    Case "120d"
                        NumListing = 4
                        Exit For
                    Case Else
                        Exit For
                End Select
            End If
        Next
        ' With no duration checked, the fee comes from the tier table. StartLevel1 to StartLevel6
        ' act as ascending upper bounds, the first bound that Bid does not exceed picks the rate,
        ' and anything above StartLevel6 gets RateLevel7.
        If Not hasCategory Then
            Dim StartLevel1 As Double = CDbl(StartEbayLevel1.Text.PadLeft(1, "0"))
            Dim StartLevel2 As Double = CDbl(StartEbayLevel2.Text.PadLeft(1, "0"))
            Dim StartLevel3 As Double = CDbl(StartEbayLevel3.Text.PadLeft(1, "0"))
            Dim StartLevel4 As Double = CDbl(StartEbayLevel4.Text.PadLeft(1, "0"))
            Dim StartLevel5 As Double = CDbl(StartEbayLevel5.Text.PadLeft(1, "0"))
            Dim StartLevel6 As Double = CDbl(StartEbayLevel6.Text.PadLeft(1, "0"))
            Dim RateLevel1 As Double = CDbl(RateEbayLevel1.Text.PadLeft(1, "0"))
            Dim RateLevel2 As Double = CDbl(RateEbayLevel2.Text.PadLeft(1, "0"))
            Dim RateLevel3 As Double = CDbl(RateEbayLevel3.Text.PadLeft(1, "0"))
            Dim RateLevel4 As Double = CDbl(RateEbayLevel4.Text.PadLeft(1, "0"))
            Dim RateLevel5 As Double = CDbl(RateEbayLevel5.Text.PadLeft(1, "0"))
            Dim RateLevel6 As Double = CDbl(RateEbayLevel6.Text.PadLeft(1, "0"))
            Dim RateLevel7 As Double = CDbl(RateEbayLevel7.Text.PadLeft(1, "0"))

            If Bid <= StartLevel1 Then
                SellingFee = RateLevel1
            ElseIf Bid <= StartLevel2 Then
                SellingFee = RateLevel2
                ' Warns when Bid is over the lower bound by less than the fee step, so cutting the
                ' price to StartLevel1 saves more in fee than it gives up in price. With the reset
                ' defaults (0.99, 0.25, 0.35), a Bid of 1.05 is under 1.09 and the tooltip
                ' suggests lowering by $0.06. A Bid of 1.20 gives no warning. The later branches
                ' apply the same rule one tier up.
                If Bid < StartLevel1 + RateLevel2 - RateLevel1 Then
                    EbayListingFeeWarning.Visible = True
                    ToolTip1.SetToolTip(EbayListingFeeWarning, _
                        "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel1).ToString, 2))

                End If
            ElseIf Bid <= StartLevel3 Then
                SellingFee = RateLevel3
                If Bid < StartLevel2 + RateLevel3 - RateLevel2 Then
                    EbayListingFeeWarning.Visible = True
                    ToolTip1.SetToolTip(EbayListingFeeWarning, _
                            "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel2).ToString, 2))
                End If
            ElseIf Bid <= StartLevel4 Then
                SellingFee = RateLevel4
                If Bid < StartLevel3 + RateLevel4 - RateLevel3 Then
                    EbayListingFeeWarning.Visible = True
                    ToolTip1.SetToolTip(EbayListingFeeWarning, _
                             "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel3).ToString, 2))
                End If

            ElseIf Bid <= StartLevel5 Then
                SellingFee = RateLevel5
                If Bid < StartLevel4 + RateLevel5 - RateLevel4 Then
                    EbayListingFeeWarning.Visible = True
                    ToolTip1.SetToolTip(EbayListingFeeWarning, _
                            "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel4).ToString, 2))

                End If

            ElseIf Bid <= StartLevel6 Then
                SellingFee = RateLevel6
                If Bid < StartLevel5 + RateLevel6 - RateLevel5 Then
                    EbayListingFeeWarning.Visible = True
                    ToolTip1.SetToolTip(EbayListingFeeWarning, _
                            "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel5).ToString, 2))

                End If

            Else
                SellingFee = RateLevel7
                If Bid < StartLevel6 + RateLevel7 - RateLevel6 Then
                    EbayListingFeeWarning.Visible = True
                    ToolTip1.SetToolTip(EbayListingFeeWarning, _
                            "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel6).ToString, 2))


                End If
            End If
        Else
            ' add fee for START.  Each additional auction would cost .02 more
            SellingFee = 0.02 * NumListing
        End If

        ' The reserve charge applies only when the reserve exceeds SoldTotal, so a blank reserve
        ' (read as 0) adds nothing unless SoldTotal is negative. A reserve up to 49.99 adds 1, up
        ' to 199.99 adds 2, and above that adds the larger of 1% and 100. A 300 reserve adds 100;
        ' a 20,000 reserve adds 200.
        Dim ReserveAmount As Double = CDbl(Reserve.Text.PadLeft(2, "0"))
        If ReserveAmount > SoldTotal Then
            If ReserveAmount <= 49.99 Then
                SellingFee += 1
            ElseIf ReserveAmount <= 199.99 Then
                SellingFee += 2
            Else
                SellingFee = SellingFee + Max(ReserveAmount * 0.01, 100)
            End If
        End If

        Return SellingFee
    End Function


    ''' <summary>
    ''' Uses the same tier table and warning rule as EbayListingFee, with no store-duration branch,
    ''' so the tiers always apply. It has its own reserve charges and finishes with a membership
    ''' discount.
    ''' </summary>
    Public Function OverstockListingFee() As Double

        If InitializeComplete = False Then Exit Function
        Dim SellingFee As Double
        Dim ReserveAmount As Double
        Dim Bid As Double
        ' StartPrice and Soldfor are padded to two characters here rather than one, but in both
        ' cases a blank box reads 0.
        Bid = CDbl(StartPrice.Text.PadLeft(2, "0")) * CDbl(QtyListed.Text.PadLeft(1, "0"))
        Dim SoldTotal As Double = CDbl(Soldfor.Text.PadLeft(2, "0")) * CDbl(QtySold.Text.PadLeft(1, "0"))
        OverstockListingFeeWarning.Visible = False
        Dim StartLevel1 As Double = CDbl(StartOverstockLevel1.Text.PadLeft(1, "0"))
        Dim StartLevel2 As Double = CDbl(StartOverstockLevel2.Text.PadLeft(1, "0"))
        Dim StartLevel3 As Double = CDbl(StartOverstockLevel3.Text.PadLeft(1, "0"))
        Dim StartLevel4 As Double = CDbl(StartOverstockLevel4.Text.PadLeft(1, "0"))
        Dim StartLevel5 As Double = CDbl(StartOverstockLevel5.Text.PadLeft(1, "0"))
        Dim StartLevel6 As Double = CDbl(StartOverstockLevel6.Text.PadLeft(1, "0"))
        Dim RateLevel1 As Double = CDbl(RateOverstockLevel1.Text.PadLeft(1, "0"))
        Dim RateLevel2 As Double = CDbl(RateOverstockLevel2.Text.PadLeft(1, "0"))
        Dim RateLevel3 As Double = CDbl(RateOverstockLevel3.Text.PadLeft(1, "0"))
        Dim RateLevel4 As Double = CDbl(RateOverstockLevel4.Text.PadLeft(1, "0"))
        Dim RateLevel5 As Double = CDbl(RateOverstockLevel5.Text.PadLeft(1, "0"))
        Dim RateLevel6 As Double = CDbl(RateOverstockLevel6.Text.PadLeft(1, "0"))
        Dim RateLevel7 As Double = CDbl(RateOverstockLevel7.Text.PadLeft(1, "0"))


        If Bid <= StartLevel1 Then
            SellingFee = RateLevel1
        ElseIf Bid <= StartLevel2 Then
            SellingFee = RateLevel2
            If Bid < StartLevel1 + RateLevel2 - RateLevel1 Then
                OverstockListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(OverstockListingFeeWarning, _
                    "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel1).ToString, 2))

            End If
        ElseIf Bid <= StartLevel3 Then
            SellingFee = RateLevel3
            If Bid < StartLevel2 + RateLevel3 - RateLevel2 Then
                OverstockListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(OverstockListingFeeWarning, _
                        "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel2).ToString, 2))

            End If
        ElseIf Bid <= StartLevel4 Then
            SellingFee = RateLevel4
            If Bid < StartLevel3 + RateLevel4 - RateLevel3 Then
                OverstockListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(OverstockListingFeeWarning, _
                         "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel3).ToString, 2))

            End If

        ElseIf Bid <= StartLevel5 Then
            SellingFee = RateLevel5
            If Bid < StartLevel4 + RateLevel5 - RateLevel4 Then
                OverstockListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(OverstockListingFeeWarning, _
                        "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel4).ToString, 2))

            End If

        ElseIf Bid <= StartLevel6 Then
            SellingFee = RateLevel6
            If Bid < StartLevel5 + RateLevel6 - RateLevel5 Then
                OverstockListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(OverstockListingFeeWarning, _
                        "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel5).ToString, 2))

            End If
        Else
            SellingFee = RateLevel7
            If Bid < StartLevel6 + RateLevel7 - RateLevel6 Then
                OverstockListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(OverstockListingFeeWarning, _
                        "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel6).ToString, 2))

            End If
        End If

        ' Reserve charges here are 0.66 up to 49.99, 1.40 up to 199.99, and otherwise the larger
        ' of 1% and 70. A 10,000 reserve adds 100.
        ReserveAmount = CDbl(Reserve.Text.PadLeft(2, "0"))
        If ReserveAmount > SoldTotal Then
            If ReserveAmount <= 49.99 Then
                SellingFee += 0.66
            ElseIf ReserveAmount <= 199.99 Then
                SellingFee += 1.4
            Else
                SellingFee = SellingFee + Max(ReserveAmount * 0.01, 70)
            End If
        End If

        ' Gold wins when both boxes are checked: a 2.00 fee becomes 1.80 for gold and 1.90 for a
        ' plain member. The discount also covers the reserve charge. IIf evaluates both choices
        ' and returns Object, which is why CDbl wraps it.
        OverstockListingFee = CDbl(IIf(ClubOGoldMember.Checked = True, SellingFee * 0.9, _
        IIf(ClubOMember.Checked = True, SellingFee * 0.95, SellingFee)))

    End Function

    ''' <summary>
    ''' Same tier rule as OverstockListingFee, with a flat reserve charge and no discount. Blank
    ''' tier boxes read as 0, so a Bid above the last filled bound fails every Bid &lt;= 0 test and
    ''' falls through to RateLevel7.
    ''' </summary>
    Public Function YahooListingFee() As Double

        If InitializeComplete = False Then Exit Function
        Dim SellingFee As Double
        Dim ReserveAmount As Double
        Dim Bid As Double
        Bid = CDbl(StartPrice.Text.PadLeft(2, "0")) * CDbl(QtyListed.Text.PadLeft(1, "0"))
        Dim SoldTotal As Double = CDbl(Soldfor.Text.PadLeft(2, "0")) * CDbl(QtySold.Text.PadLeft(1, "0"))
        YahooListingFeeWarning.Visible = False
        Dim StartLevel1 As Double = CDbl(StartYahooLevel1.Text.PadLeft(1, "0"))
        Dim StartLevel2 As Double = CDbl(StartYahooLevel2.Text.PadLeft(1, "0"))
        Dim StartLevel3 As Double = CDbl(StartYahooLevel3.Text.PadLeft(1, "0"))
        Dim StartLevel4 As Double = CDbl(StartYahooLevel4.Text.PadLeft(1, "0"))
        Dim StartLevel5 As Double = CDbl(StartYahooLevel5.Text.PadLeft(1, "0"))
        Dim StartLevel6 As Double = CDbl(StartYahooLevel6.Text.PadLeft(1, "0"))
        Dim RateLevel1 As Double = CDbl(RateYahooLevel1.Text.PadLeft(1, "0"))
        Dim RateLevel2 As Double = CDbl(RateYahooLevel2.Text.PadLeft(1, "0"))
        Dim RateLevel3 As Double = CDbl(RateYahooLevel3.Text.PadLeft(1, "0"))
        Dim RateLevel4 As Double = CDbl(RateYahooLevel4.Text.PadLeft(1, "0"))
        Dim RateLevel5 As Double = CDbl(RateYahooLevel5.Text.PadLeft(1, "0"))
        Dim RateLevel6 As Double = CDbl(RateYahooLevel6.Text.PadLeft(1, "0"))
        Dim RateLevel7 As Double = CDbl(RateYahooLevel7.Text.PadLeft(1, "0"))


        ' With the Button7 defaults, a Bid of 30 lands in level 3 (24.99 < 30 <= 49.99) for 0.35.
        ' Its warning test, 30 < 24.99 + 0.20 = 25.19, is false.
        If Bid <= StartLevel1 Then
            SellingFee = RateLevel1
        ElseIf Bid <= StartLevel2 Then
            SellingFee = RateLevel2
            If Bid < StartLevel1 + RateLevel2 - RateLevel1 Then
                YahooListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(YahooListingFeeWarning, _
                   "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel1).ToString, 2))
            End If
        ElseIf Bid <= StartLevel3 Then
            SellingFee = RateLevel3
            If Bid < StartLevel2 + RateLevel3 - RateLevel2 Then
                YahooListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(YahooListingFeeWarning, _
                       "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel2).ToString, 2))
            End If
        ElseIf Bid <= StartLevel4 Then
            SellingFee = RateLevel4
            If Bid < StartLevel3 + RateLevel4 - RateLevel3 Then
                YahooListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(YahooListingFeeWarning, _
                          "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel3).ToString, 2))

            End If
        ElseIf Bid <= StartLevel5 Then
            SellingFee = RateLevel5
            If Bid < StartLevel4 + RateLevel5 - RateLevel4 Then
                YahooListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(YahooListingFeeWarning, _
                          "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel4).ToString, 2))

            End If
        ElseIf Bid <= StartLevel6 Then
            SellingFee = RateLevel6
            If Bid < StartLevel5 + RateLevel6 - RateLevel5 Then
                YahooListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(YahooListingFeeWarning, _
                          "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel5).ToString, 2))

            End If
        Else
            SellingFee = RateLevel7
            ' When levels 4 to 6 read 0, this test compares Bid with 0 + RateLevel7 - RateLevel6.
            ' That is 0.75 with the defaults, so a Bid above 49.99 shows no warning.
            If Bid < StartLevel6 + RateLevel7 - RateLevel6 Then
                YahooListingFeeWarning.Visible = True
                ToolTip1.SetToolTip(YahooListingFeeWarning, _
                          "Try lowering the starting price by $" & FormatNumber((Bid - StartLevel6).ToString, 2))
            End If
        End If

        ' A reserve above SoldTotal adds 0.40 up to 24.99 and 0.75 above that, with no percentage
        ' tier.
        ReserveAmount = CDbl(Reserve.Text.PadLeft(2, "0"))
        If ReserveAmount > SoldTotal Then
            If ReserveAmount <= 24.99 Then
                SellingFee += 0.4
            Else
                SellingFee += 0.75
            End If
        End If

        YahooListingFee = SellingFee

    End Function


#End Region


#Region " Listing Fee Rate Reset "

    ''' <summary>
    ''' Restores the default eBay table. Each StartLevel is the top of its tier, and RateLevel7
    ''' covers every Bid above 499.99.
    ''' </summary>
    Private Sub ButtonRateEbayReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRateEbayReset.Click
        StartEbayLevel1.Text = "0.99"
        RateEbayLevel1.Text = "0.25"
        StartEbayLevel2.Text = "9.99"
        RateEbayLevel2.Text = "0.35"
        StartEbayLevel3.Text = "24.99"
        RateEbayLevel3.Text = "0.60"
        StartEbayLevel4.Text = "49.99"
        RateEbayLevel4.Text = "1.20"
        StartEbayLevel5.Text = "199.99"
        RateEbayLevel5.Text = "2.40"
        StartEbayLevel6.Text = "499.99"
        RateEbayLevel6.Text = "3.60"
        RateEbayLevel7.Text = "4.80"

    End Sub
    ''' <summary>
    ''' Copies the level 1 rate into every tier, giving a flat fee whatever the Bid. With equal
    ''' rates, each branch's warning test becomes Bid &lt; previous StartLevel. That branch's own
    ''' bounds already rule this out, so no warning appears.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        RateEbayLevel2.Text = RateEbayLevel1.Text
        RateEbayLevel3.Text = RateEbayLevel1.Text
        RateEbayLevel4.Text = RateEbayLevel1.Text
        RateEbayLevel5.Text = RateEbayLevel1.Text
        RateEbayLevel6.Text = RateEbayLevel1.Text
        RateEbayLevel7.Text = RateEbayLevel1.Text
    End Sub
    ''' <summary>
    ''' Restores the default Overstock table, which has the same bounds as the eBay defaults but
    ''' lower rates.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        StartOverstockLevel1.Text = "0.99"
        RateOverstockLevel1.Text = "0.17"
        StartOverstockLevel2.Text = "9.99"
        RateOverstockLevel2.Text = "0.23"
        StartOverstockLevel3.Text = "24.99"
        RateOverstockLevel3.Text = "0.40"
        StartOverstockLevel4.Text = "49.99"
        RateOverstockLevel4.Text = "0.79"
        StartOverstockLevel5.Text = "199.99"
        RateOverstockLevel5.Text = "1.58"
        StartOverstockLevel6.Text = "499.99"
        RateOverstockLevel6.Text = "2.38"
        RateOverstockLevel7.Text = "3.17"
    End Sub
    ''' <summary>
    ''' Flattens the Overstock rates to level 1, as Button3 does for eBay.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        RateOverstockLevel2.Text = RateOverstockLevel1.Text
        RateOverstockLevel3.Text = RateOverstockLevel1.Text
        RateOverstockLevel4.Text = RateOverstockLevel1.Text
        RateOverstockLevel5.Text = RateOverstockLevel1.Text
        RateOverstockLevel6.Text = RateOverstockLevel1.Text
        RateOverstockLevel7.Text = RateOverstockLevel1.Text
    End Sub
    ''' <summary>
    ''' The default Yahoo table fills only three bounds and blanks levels 4 to 6. YahooListingFee
    ''' reads those blanks as 0, so any Bid above 49.99 goes straight to RateLevel7 (0.75).
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        StartYahooLevel1.Text = "9.99"
        RateYahooLevel1.Text = "0.05"
        StartYahooLevel2.Text = "24.99"
        RateYahooLevel2.Text = "0.15"
        StartYahooLevel3.Text = "49.99"
        RateYahooLevel3.Text = "0.35"
        StartYahooLevel4.Text = ""
        RateYahooLevel4.Text = ""
        StartYahooLevel5.Text = ""
        RateYahooLevel5.Text = ""
        StartYahooLevel6.Text = ""
        RateYahooLevel6.Text = ""
        RateYahooLevel7.Text = "0.75"
    End Sub
    ''' <summary>
    ''' Flattens the Yahoo rates to level 1, as Button3 does for eBay.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        RateYahooLevel2.Text = RateYahooLevel1.Text
        RateYahooLevel3.Text = RateYahooLevel1.Text
        RateYahooLevel4.Text = RateYahooLevel1.Text
        RateYahooLevel5.Text = RateYahooLevel1.Text
        RateYahooLevel6.Text = RateYahooLevel1.Text
        RateYahooLevel7.Text = RateYahooLevel1.Text
    End Sub
#End Region


#Region "Change Fee"

    ''' <summary>
    ''' Income is the per-item sale price plus shipping and insurance income, times QtySold. For
    ''' example, 12.19 + 5 + 0 with 2 sold gives 34.38, and a blank QtySold reads 0 and zeroes the
    ''' total. The formatted text is copied into all three marketplace income boxes before
    ''' ChangePaymentFee is called, so that call sees the new values.
    ''' </summary>
    Public Sub ChangeIncome()
        Dim Income As Double = 0
        Income += CDbl(Soldfor.Text.PadLeft(2, "0"))
        Income += CDbl(Income_Shipping.Text.PadLeft(2, "0"))
        Income += CDbl(Income_Insurance.Text.PadLeft(2, "0"))
        Income *= CDbl(QtySold.Text.PadLeft(1, "0"))
        Me.Income.Text = FormatNumber(Income.ToString, 2)
        Fee_Ebay_Income.Text = Me.Income.Text
        Fee_Overstock_Income.Text = Me.Income.Text
        Fee_Yahoo_Income.Text = Me.Income.Text
        Call ChangePaymentFee()
    End Sub
    ''' <summary>
    ''' Mirrors ChangeIncome on the cost side: unit, shipping and packing costs times QtySold.
    ''' Listing and payment fees are not included in this total.
    ''' </summary>
    Public Sub ChangeExpense()
        Dim Expense As Double = 0
        Expense += CDbl(CostUnit.Text.PadLeft(2, "0"))
        Expense += CDbl(CostShipping.Text.PadLeft(2, "0"))
        Expense += CDbl(CostPacking.Text.PadLeft(2, "0"))
        Expense *= CDbl(QtySold.Text.PadLeft(1, "0"))
        Cost.Text = FormatNumber(Expense.ToString, 2)
    End Sub

    ''' <summary>
    ''' Does nothing until InitializeComplete is set. SoldNotSold runs first, so the three fee
    ''' functions read the form as it leaves it. Each fee is then formatted to two decimals for
    ''' display.
    ''' </summary>
    Public Sub ChangeListingFee()
        If InitializeComplete = False Then Exit Sub
        Call SoldNotSold()
        Fee_Ebay_Listing.Text = FormatNumber(EbayListingFee.ToString, 2)
        Fee_Overstock_Listing.Text = FormatNumber(OverstockListingFee.ToString, 2)
        Fee_Yahoo_Listing.Text = FormatNumber(YahooListingFee.ToString, 2)

    End Sub


#End Region

End Class
