' Handles the calculator form's events and its saved-sale file. Once InitializeComplete is set,
' edits to prices, costs, rates and listing options go through SaleFeeChange or
' Option_ValueChanged, which rerun the fee and net calculations. OpenSaveFile and WriteToSaveFile
' append sales to a CSV file as rows. AddSavesToComboTitle reads them back into SavedRecords and
' the title combo, and picking a title restores that record through RestoreRecordToForm. The
' SaveFile field holds the open file number, or -1 when no file is open, and every path that
' closes the file resets it.
Imports System.Xml  'For LoadXML settings file and save settings
Imports System.Windows.Forms.Application  ' For ProductVersion
Imports Microsoft.VisualBasic.FileIO  '  For FileSystem
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Pointer variables for summary form

    Public WithEvents Fee_Ebay_Expenses As System.Windows.Forms.TextBox

    ''' <summary>
    ''' HL.Visit gets the link label, a target address and True as its third argument, while each of
    ''' the six carrier links below passes MyLicense.Valid in that place instead.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        HL.Visit(sender, "http://www.brataro.com/wiki/index.php/Eyore_Help", True)
    End Sub

    ' -------------------------------------------- Link Labels with embeded links -------------------------------------------
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        HL.Visit(sender, "http://www.fedex.com/us/", MyLicense.Valid)
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        HL.Visit(sender, "http://www.usps.com/send/welcome.htm", MyLicense.Valid)
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        HL.Visit(sender, "http://postcalc.usps.gov/", MyLicense.Valid)
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        HL.Visit(sender, "http://www.ups.com/content/us/en/index.jsx", MyLicense.Valid)
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        HL.Visit(sender, "http://wwwapps.ups.com/calTimeCost?loc=en_US", MyLicense.Valid)
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        HL.Visit(sender, "http://www.fedex.com/ratefinder/home?cc=US&language=en&link=1&lid=//Ship//Pack+Rates+Corp", MyLicense.Valid)
    End Sub

    ''' <summary>
    ''' Start price, quantity and the store choices feed the fee calculation, so any change reruns
    ''' SaleFeeChange and sets the three break-even buttons back to a transparent colour.
    ''' Store_CheckedChanged also handles UseStore30DM, so a change there runs SaleFeeChange from
    ''' both handlers.
    ''' </summary>
    Private Sub StartPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartPrice.TextChanged, UseStore120D.CheckedChanged, UseStore90D.CheckedChanged, UseStore60D.CheckedChanged, UseStore30D.CheckedChanged, UseStore30DM.CheckedChanged, QtyListed.TextChanged
        ' Events raised while the form is still loading values are ignored until
        ' InitializeComplete is True, and each calculating handler in this class uses the same
        ' guard.
        If InitializeComplete = True Then
            SaleFeeChange(sender, e)
            btnBreakEvenOS.BackColor = Color.Transparent
            btnBreakEven.BackColor = Color.Transparent
            btnBreakEvenYA.BackColor = Color.Transparent
        End If
    End Sub


    Private Sub Cost_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cost.TextChanged
        If InitializeComplete = True Then
            ' The single Cost box is copied into the expense box of each of the three marketplace
            ' panels before the recalculation, so all three panels work from the same cost.
            Fee_Ebay_Expenses.Text = Cost.Text
            Fee_Overstock_Expenses.Text = Cost.Text
            Fee_Yahoo_Expenses.Text = Cost.Text
            SaleFeeChange(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Recalculates everything that depends on income and costs, in a fixed order with ChangeNet
    ''' last. An exception in any step skips the remaining steps and shows one general message, so
    ''' the later fields keep their previous values.
    ''' </summary>
    Private Sub SaleFeeChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soldfor.TextChanged, UsePaypalMRate.CheckedChanged, QtySold.TextChanged, CostUnit.TextChanged, CostPacking.TextChanged, CostShipping.TextChanged, Income_Insurance.TextChanged, Income_Shipping.TextChanged, Reserve.TextChanged, PaypalMRate.TextChanged, PayPalSRate.TextChanged, ZeroWhenReserveMissed.CheckedChanged
        If InitializeComplete = True Then
            Try
                ChangeIncome()
                ChangeExpense()
                ChangeListingFee()
                ChangeClosingFee()
                ChangePaymentFee()
                ChangeNet()
            Catch ex As Exception
                MsgBox("Error calculating income or fees.")
            End Try
        End If
    End Sub

    Private Sub Option_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionPictures.ValueChanged, BINPrice.TextChanged, OptionPicturePack.CheckedChanged, OptionSuperSize.CheckedChanged, OptionSlideShow.CheckedChanged, OptionGiftService.CheckedChanged, OptionFeaturedH.CheckedChanged, OptionFeaturedG.CheckedChanged, OptionFeaturedPlus.CheckedChanged, OptionHighlight.CheckedChanged, OptionBorder.CheckedChanged, OptionTenDay.CheckedChanged, OptionScheduled.CheckedChanged, OptionBuyNow.CheckedChanged, OptionBold.CheckedChanged, OptionSubtitle.CheckedChanged, OptionDesigner.CheckedChanged, OptionGallery.CheckedChanged

        If InitializeComplete = True Then
            ' A box that does not parse, empty or a lone sign, counts as 0. Buy Now follows the
            ' BIN price. Setting Checked re-enters this handler only when the value actually
            ' changes, so the second pass stops.
            Dim BuyNowPrice As Double
            ' Example: a BIN price of 25 checks Buy Now, while 0 or -3 clears it.
            If Double.TryParse(BINPrice.Text, BuyNowPrice) AndAlso BuyNowPrice > 0 Then
                OptionBuyNow.Checked = True
            Else
                OptionBuyNow.Checked = False
            End If
            ' Unlike SaleFeeChange, this handler ignores errors from the option fee or net steps
            ' and shows no message.
            Try
                ChangeOptionFee()
                ChangeNet()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Switches the option panel between its store and non-store forms. When checked, it relabels
    ''' the tab and two options and disables six options; when cleared, it restores them.
    ''' TabControl3_SelectedIndexChanged sets Enabled on several of the same options, so whichever
    ''' handler runs last decides their state.
    ''' </summary>
    Private Sub Store_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseStore30DM.CheckedChanged
        If InitializeComplete = True Then
            ' sender.Checked is late-bound and relies on the sender being the UseStore30DM check
            ' box, the only event this handler takes.
            If sender.Checked = True Then
                TabEbayPL.Text = "eBay (S)"
                OptionFeaturedPlus.Text = "Search"
                OptionSlideShow.Text = "Pic Show"

                OptionFeaturedG.Enabled = False
                OptionFeaturedH.Enabled = False
                OptionBuyNow.Enabled = False
                OptionScheduled.Enabled = False
                OptionTenDay.Enabled = False
                OptionGiftService.Enabled = False
            Else
                TabEbayPL.Text = "eBay"
                OptionFeaturedPlus.Text = "Plus"
                OptionSlideShow.Text = "Slide Show"

                OptionFeaturedG.Enabled = True
                OptionFeaturedH.Enabled = True
                OptionBuyNow.Enabled = True
                OptionScheduled.Enabled = True
                OptionTenDay.Enabled = True
                OptionGiftService.Enabled = True
            End If
            ' The fees are recalculated whether the box was checked or cleared.
            SaleFeeChange(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Decides whether the sale went through by comparing the sold amount with the start price and
    ''' the reserve; a sold amount below either one counts as not sold. It then colours the sold
    ''' labels, the closing and payment fee boxes of all three panels, and the start price and
    ''' reserve boxes to match.
    ''' </summary>
    Public Sub SoldNotSold()
        Dim StartPriceF As Double
        Dim ReserveF As Double
        Dim SoldForF As Double
        ' Determin if sale completed.  Change closing fee calc from price to sale amount or not charged if not sold.
        StartPriceF = Double.Parse(StartPrice.Text.PadLeft(2, "0"c))
        SoldForF = Double.Parse(Soldfor.Text.PadLeft(2, "0"c))
        ReserveF = Double.Parse(Reserve.Text.PadLeft(2, "0"c))
        If SoldForF < StartPriceF Or SoldForF < ReserveF Then
            eBaySoldLabel.Text = "Not Sold"
            Fee_Ebay_Closing.BackColor = Color.LightSalmon ' Closing Fee - Label
            Fee_Ebay_Payment.BackColor = Color.LightSalmon ' Payment Fee - Label
            ' The other two panels copy the first panel's colour, so the first panel's boxes must
            ' be set before these lines in both branches.
            Fee_Overstock_Closing.BackColor = Fee_Ebay_Closing.BackColor
            Fee_Overstock_Payment.BackColor = Fee_Ebay_Closing.BackColor
            Fee_Yahoo_Closing.BackColor = Fee_Ebay_Closing.BackColor
            Fee_Yahoo_Payment.BackColor = Fee_Ebay_Closing.BackColor
        Else
            eBaySoldLabel.Text = "Closing Fee"
            Fee_Ebay_Closing.BackColor = Fee_Ebay_Listing.BackColor ' Closing Fee - Label
            ' In the sold case the boxes take the colours of neighbouring fee boxes rather than a
            ' fixed colour.
            Fee_Ebay_Payment.BackColor = Fee_Ebay_Expenses.BackColor ' Payment Fee - Label
            Fee_Overstock_Closing.BackColor = Fee_Ebay_Closing.BackColor
            Fee_Overstock_Payment.BackColor = Fee_Ebay_Expenses.BackColor
            Fee_Yahoo_Closing.BackColor = Fee_Ebay_Closing.BackColor
            Fee_Yahoo_Payment.BackColor = Fee_Ebay_Expenses.BackColor
        End If
        OverstockSoldLabel.Text = eBaySoldLabel.Text
        YahooSoldLabel.Text = eBaySoldLabel.Text
        If SoldForF < StartPriceF Then
            StartPrice.BackColor = Color.LightSalmon
        Else
            ' Income_Insurance's background serves as the normal colour to restore.
            StartPrice.BackColor = Income_Insurance.BackColor
        End If
        If SoldForF < ReserveF Then
            Reserve.BackColor = Color.LightSalmon
        Else
            Reserve.BackColor = Income_Insurance.BackColor
        End If
    End Sub


    ''' <summary>
    ''' Any open save file is closed and its number reset before the settings are written to the
    ''' config file.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If SaveFile > 0 Then
            FileClose(SaveFile)
            SaveFile = -1
        End If

        SaveSettings(sender)
    End Sub

    ''' <summary>
    ''' Settings are written before ValidLicense runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveSettings()
        ValidLicense()
    End Sub

#Region "Labels Warning help click"
    ''' <summary>
    ''' Moves to the settings tab and puts the focus on the merchant rate box.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        TabControl1.SelectedTab = Settings_Tab
        Settings_Tab.Show()
        PaypalMRate.Select()
    End Sub

    ''' <summary>
    ''' Moves to the settings tab with the reserve-missed option focused.
    ''' </summary>
    Private Sub Reserve_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reserve_Label.Click
        TabControl1.SelectedTab = Settings_Tab
        Settings_Tab.Show()
        ZeroWhenReserveMissed.Select()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        MsgBox("Enter payment processing fees you pay in percent (2.9%) and 'add on' rate in cents (0.30) per transaction.  The standard rate will be used unless merchant rate is checked.")
    End Sub

    Private Sub ProgramVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramVersion.Click
        MsgBox("Version: " & Application.ProductVersion)
    End Sub

#End Region

    ''' <summary>
    ''' Enables only the listing options that apply to the selected marketplace tab, chosen by the
    ''' tab's caption; a caption that matches none of the three leaves the options unchanged. The
    ''' third tab shows FeaturedDays and relabels the Plus option, and the other two hide
    ''' FeaturedDays and restore the label.
    ''' </summary>
    Private Sub TabControl3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl3.SelectedIndexChanged
        If TabControl3.SelectedTab.Text = "eBay" Then
            FeaturedDays.Visible = False
            OptionFeaturedPlus.Text = "Plus"
            OptionPictures.Enabled = True
            OptionGallery.Enabled = True
            OptionDesigner.Enabled = True
            OptionSubtitle.Enabled = True
            OptionBold.Enabled = True
            OptionBuyNow.Enabled = True
            OptionScheduled.Enabled = True
            OptionTenDay.Enabled = True
            OptionBorder.Enabled = True
            OptionHighlight.Enabled = True
            OptionFeaturedPlus.Enabled = True
            OptionFeaturedG.Enabled = True
            OptionFeaturedH.Enabled = True
            OptionGiftService.Enabled = True
            OptionSlideShow.Enabled = True
            OptionSuperSize.Enabled = True
            OptionPicturePack.Enabled = True
        End If
        If TabControl3.SelectedTab.Text = "Overstock" Then
            FeaturedDays.Visible = False
            OptionFeaturedPlus.Text = "Plus"
            OptionPictures.Enabled = True
            OptionGallery.Enabled = False
            OptionDesigner.Enabled = False
            OptionSubtitle.Enabled = False
            OptionBold.Enabled = True
            OptionBuyNow.Enabled = False
            OptionScheduled.Enabled = False
            OptionTenDay.Enabled = False
            OptionBorder.Enabled = False
            OptionHighlight.Enabled = True
            OptionFeaturedPlus.Enabled = True
            OptionFeaturedG.Enabled = False
            OptionFeaturedH.Enabled = False
            OptionGiftService.Enabled = False
            OptionSlideShow.Enabled = False
            OptionSuperSize.Enabled = False
            OptionPicturePack.Enabled = False
            ' Overstock has a setting to show slide show images, but it makes no diffeerence if it is on or off.  A slide show is always shown.
        End If
        If TabControl3.SelectedTab.Text = "Yahoo" Then
            FeaturedDays.Visible = True
            OptionFeaturedPlus.Text = "Std - Days"
            OptionPictures.Enabled = False ' images or not on Yahoo don't cut the cost.  a max charge is applied.
            OptionGallery.Enabled = False
            OptionDesigner.Enabled = False
            OptionSubtitle.Enabled = False
            OptionBold.Enabled = False
            OptionBuyNow.Enabled = False
            OptionScheduled.Enabled = False
            OptionTenDay.Enabled = False
            OptionBorder.Enabled = False
            OptionHighlight.Enabled = True
            OptionFeaturedPlus.Enabled = True
            OptionFeaturedG.Enabled = False
            OptionFeaturedH.Enabled = False
            OptionGiftService.Enabled = True
            OptionSlideShow.Enabled = False
            OptionSuperSize.Enabled = False
            OptionPicturePack.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the amount given in a warning label's tooltip: the text after the first $ is parsed
    ''' and subtracted from the start price. Example: a start price of 10.00 and a tip ending in
    ''' $0.50 give 9.5. If the tip has no $, IndexOf returns -1 and the whole tip text is parsed.
    ''' </summary>
    Private Sub ListingFeeWarning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EbayListingFeeWarning.Click, OverstockListingFeeWarning.Click, YahooListingFeeWarning.Click
        Dim sTip As String = ToolTip1.GetToolTip(CType(sender, Control))
        Dim newPrice As Double
        ' Subtract the amount after the $ in the tip from the start price
        newPrice = Double.Parse(StartPrice.Text.PadLeft(1, "0"c)) - Double.Parse(sTip.Substring(sTip.IndexOf("$") + 1))
        ' Setting StartPrice raises its TextChanged handler, which reruns the fee calculation.
        StartPrice.Text = newPrice
    End Sub

    ''' SAVE FORM TO CSV FILE
    '''
    ''' <param name="OMode"></param>
    ''' <remarks></remarks>
    Public Sub OpenSaveFile(ByVal OMode As Integer)

        ' A file is opened only when none is open. If SaveFile already holds a number, that file
        ' stays in use and OMode is not applied to it.
        If SaveFile <= 0 Then
                ' FreeFile gives the next unused file number, which becomes the shared SaveFile
                ' value.
                SaveFile = FreeFile()
                If SaveFileName.Text = "" Then
                    ' An empty name falls back to a default file in myFolder, the application
                    ' folder that SaveSettings also sets.
                    SaveFileName.Text = myFolder + "Eyore_calculations.csv"
                End If
                Try
                    ' A failed open leaves SaveFile at -1 and is passed on to the caller's Try block.
                    FileOpen(SaveFile, SaveFileName.Text, OMode, OpenAccess.Default, OpenShare.Default, -1)
                Catch exp As System.Exception
                    SaveFile = -1
                    Throw
                End Try
                Dim fi As System.IO.FileInfo
                    ' The length is read after opening, so a file that Append has just created
                    ' counts as empty and gets the header.
                    fi = New System.IO.FileInfo(SaveFileName.Text)
                ' The header row is written only to an empty file opened for writing. Its column order
                ' must match the order of values in WriteToSaveFile.
                If fi.Length < 1 And OMode <> OpenMode.Input Then
                    WriteLine(SaveFile, "DateListed", "ItemNo", "Title", "Income", "Expense", "eGross", "eFees", "eNet", "oGross", "oFees", "oNet", "StartPrice", "Reserve", "SoldFor", "inShipping", "inInsurance", "CostUnit", "CostShipping", "CostPacking", "OptionPictures", "OptionBuyNow", "OptionSubtitle", "OptionGallery", "OptionBold", "OptionTenDay", "OptionSlideShow", "OptionHighlight", "OptionSuperSize", "OptionBorder", "OptionPicturePack", "OptionDesigner", "OptionScheduled", "OptionGiftService", "OptionFeaturedPlus", "OptionFeaturedG", "OptionFeaturedH", "yGross", "yFees", "yNet")
                End If
            End If
    End Sub

    '''<summary>
    ''' OpenSaveFile must be called first.
    ''' </summary>
    Public Sub WriteToSaveFile(ByVal FileNum As Integer)
        ' A file number of zero or less writes nothing and raises no error. Empty input boxes are
        ' padded so they save as 0. Computed totals and fees are parsed as they stand, so an empty
        ' or non-numeric one throws FormatException to the caller.
        If FileNum > 0 Then
            WriteLine(FileNum, DateListed.Text, ItemNumber.Text, ComboTitle.Text, Double.Parse(Income.Text), Double.Parse(Cost.Text), Double.Parse(Fee_Ebay_Gross.Text), Double.Parse(Fee_Ebay_Auction.Text), Double.Parse(Fee_Ebay_Net.Text), _
                Double.Parse(Fee_Overstock_Gross.Text), Double.Parse(Fee_Overstock_Auction.Text), Double.Parse(Fee_Overstock_Net.Text), _
                Double.Parse(StartPrice.Text.PadLeft(1, "0"c)), Double.Parse(Reserve.Text.PadLeft(1, "0"c)), Double.Parse(Soldfor.Text.PadLeft(1, "0"c)), _
                Double.Parse(Income_Shipping.Text.PadLeft(1, "0"c)), Double.Parse(Income_Insurance.Text.PadLeft(1, "0"c)), Double.Parse(CostUnit.Text.PadLeft(1, "0"c)), Double.Parse(CostShipping.Text.PadLeft(1, "0"c)), Double.Parse(CostPacking.Text.PadLeft(1, "0"c)), OptionPictures.Text, OptionBuyNow.Checked, OptionSubtitle.Checked, OptionGallery.Checked, OptionBold.Checked, OptionTenDay.Checked, OptionSlideShow.Checked, OptionHighlight.Checked, _
                OptionSuperSize.Checked, OptionBorder.Checked, OptionPicturePack.Checked, OptionDesigner.Checked, OptionScheduled.Checked, OptionGiftService.Checked, OptionFeaturedPlus.Checked, OptionFeaturedG.Checked, OptionFeaturedH.Checked, _
                Double.Parse(Fee_Yahoo_Gross.Text), Double.Parse(Fee_Yahoo_Auction.Text), Double.Parse(Fee_Yahoo_Net.Text))
        End If
    End Sub

    '''<summary>
    ''' Restore form from selected saved record.  Not all form filled items are restored yet.
    '''</summary>
    Public Sub RestoreRecordToForm()
        Dim ar As Eyore_SaveRecord

        ' Combo entries and SavedRecords are filled in the same order, counting only titled
        ' records from 1, so combo index i maps to collection position i + 1.
        ar = SavedRecords.Item(ComboTitle.SelectedIndex + 1)
        ' Numbers are restored in the fixed-point F format, so 12.5 becomes 12.50 where the
        ' culture uses two decimals. Each assignment raises that box's change handler.
        StartPrice.Text = ar.StartPrice.ToString("F")
        Reserve.Text = ar.Reserve.ToString("F")
        Soldfor.Text = ar.SoldFor.ToString("F")
        Income_Shipping.Text = ar.Shipping.ToString("F")
        Income_Insurance.Text = ar.Insurance.ToString("F")
        CostUnit.Text = ar.CostUnit.ToString("F")
        CostPacking.Text = ar.CostPacking.ToString("F")
        CostShipping.Text = ar.CostShipping.ToString("F")
        OptionBuyNow.Checked = ar.OptionBuyNow

        OptionPictures.Text = ar.OptionPictures
        OptionBuyNow.Checked = ar.OptionBuyNow
        OptionSubtitle.Checked = ar.OptionSubtitle
        OptionGallery.Checked = ar.OptionGallery
        OptionBold.Checked = ar.OptionBold
        OptionTenDay.Checked = ar.OptionTenDay
        OptionSlideShow.Checked = ar.OptionSlideShow
        OptionHighlight.Checked = ar.OptionHighlight
        OptionSuperSize.Checked = ar.OptionSuperSize
        OptionBorder.Checked = ar.OptionBorder
        OptionPicturePack.Checked = ar.OptionPicturePack
        OptionDesigner.Checked = ar.OptionDesigner
        OptionScheduled.Checked = ar.OptionScheduled
        OptionGiftService.Checked = ar.OptionGiftService
        OptionFeaturedPlus.Checked = ar.OptionFeaturedPlus
        OptionFeaturedG.Checked = ar.OptionFeaturedG
        OptionFeaturedH.Checked = ar.OptionFeaturedH
        ItemNumber.Text = ar.ItemNo
        DateListed.Value = ar.ListDate
    End Sub

    ''' List all records to the ComboTitles list box on form
    ''' If a record has no title, then ignore the record.
    Public Sub AddSavesToComboTitle()
        ' Reads the save file from the start and adds each record with a non-empty title to
        ' ComboTitle and SavedRecords.
        Dim SaveRecord As Eyore_SaveRecord
        Dim RecCount As Integer
        Dim RecordLoaded As Boolean

        Try
            ' Any failure to open the file, such as a missing file, ends the load quietly with
            ' nothing added.
            OpenSaveFile(OpenMode.Input)
        Catch exp As System.Exception
            Exit Sub
        End Try

        If SaveFile > 0 Then
            RecordLoaded = True
            Do Until EOF(SaveFile) And RecordLoaded = True
                SaveRecord = New Eyore_SaveRecord
                ' LoadRecord reads the next record from the open file and returns whether it
                ' loaded, and the loop condition uses that result.
                RecordLoaded = SaveRecord.LoadRecord(SaveFile)
                If SaveRecord.Title <> "" Then
                ComboTitle.Items.AddRange(New Object() {SaveRecord.Title})
                ' RecCount counts only titled records, which keeps the string keys in step with
                ' the combo positions that RestoreRecordToForm relies on.
                RecCount += 1
                SavedRecords.Add(SaveRecord, RecCount.ToString)
                End If
            Loop
            ' The file is closed and SaveFile reset, so a later save opens the file again in its
            ' own mode.
            FileClose(SaveFile)
            SaveFile = -1
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick the CSV path. Any open file is closed first, so the next save opens the
    ''' newly chosen name rather than writing to the old file.
    ''' </summary>
    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click
        If SaveFile > 0 Then
            FileClose(SaveFile)
            SaveFile = -1
        End If

        With OpenFileDialog
            .InitialDirectory = myFolder
            .Title = "Save Calculations To..."
            .FileName = IIf(SaveFileName.Text <> "", SaveFileName.Text, "Eyore_calculations.csv")
            .Filter = "csv files (*.csv)|*.csv"
            .DefaultExt = "csv"
            .AddExtension = True
            ' CheckFileExists is off so a new file name can be entered; the file is created on the
            ' next save.
            .CheckFileExists = False
            .ShowDialog()
            ' Only a non-empty name replaces SaveFileName.
            If .FileName <> "" Then
                SaveFileName.Text = .FileName
            End If
        End With
    End Sub

    ''' Save current values into a sale record.
    Private Sub ButtonRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecord.Click
        ' Append mode keeps earlier rows, and a new or empty file first gets the header row from
        ' OpenSaveFile.
        Try
            OpenSaveFile(OpenMode.Append)
        Catch exp As System.Exception
            MsgBox("Could not open save file " + SaveFileName.Text, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try


        ' The file stays open after writing, so repeated clicks append to it until it is closed by
        ' the close button, by Browse or by closing the form.
        WriteToSaveFile(SaveFile)
        SoundInst.PlaySoundFile(Me, "chaching.WAV")

    End Sub

    Private Sub ButtonCloseSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloseSaveFile.Click
        If SaveFile > 0 Then
            FileClose(SaveFile)
            SaveFile = -1
        End If
    End Sub

    ''' Make all values current on form the default start values if you change the form settings.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveSettings()
    End Sub

    Private Sub ComboTitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboTitle.SelectedIndexChanged
        ' Restoring sets many boxes and check boxes, and each raises its own handler. The listing
        ' fee and net are then recalculated once more, and any error there is ignored.
        RestoreRecordToForm()
        SoundInst.PlaySoundFile(Me, "restoreitem.WAV")
        Try
            ChangeListingFee()
            ChangeNet()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the config file next to the running executable. The folder is recomputed from the
    ''' executing assembly's location, which also refreshes the myFolder used for the default
    ''' save-file path.
    ''' </summary>
    Public Sub SaveSettings(Optional ByVal sender As Object = Nothing)
        'Gets rid of any references for example if reinstalled to c:\FileClerk2 instead of c:\VisualStudio
        Dim thisAssembly As Reflection.Assembly
        Dim fi As System.IO.FileInfo
        Dim xdoc As XmlDocument

        thisAssembly = System.Reflection.Assembly.GetExecutingAssembly
        myFolder = System.IO.Path.GetDirectoryName(thisAssembly.Location) + "\"
        fi = New System.IO.FileInfo(myFolder + "Eyore.exe.config")
        xdoc = New Xml.XmlDocument
        ' No error handling surrounds this call, so a missing or invalid config file makes Load
        ' throw to the caller, including the form's Closing handler.
        xdoc.Load(fi.FullName)

        ' SaveNodes writes the form values into the loaded document before it is saved back over
        ' the same file.
        SaveNodes(xdoc)
        xdoc.Save(fi.FullName)

        SoundInst.PlaySoundFile(Me, "saveitem.WAV")
    End Sub
End Class
