' Declares the state and control fields of the partial Form1 window, which inherits Form. A few
' public fields hold program state that any code can read or write directly. A large set of Friend
' WithEvents controls exposes the form's inputs and outputs. There are no methods here, so every
' value is set and used by other members of the class, and until then Booleans read False,
' Integers 0 and references Nothing. The control families repeat once per rate tab, and their
' index counts differ, so code that walks them by number must follow the counts noted below.
Imports System.Xml.XPath
Imports Microsoft.Win32
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being public, this flag can be set from anywhere, so its value means only what the code that
    ''' assigns it makes it mean; before any assignment it reads False.
    ''' </summary>
    Public InitializeComplete As Boolean
    ''' <summary>
    ''' UseCount and MaxEntries both start at 0 until assigned, so a test such as UseCount &lt;
    ''' MaxEntries evaluates 0 &lt; 0, which is False, before MaxEntries is given a value.
    ''' </summary>
    Public UseCount As Integer
    Public MaxEntries As Integer
    ''' <summary>
    ''' Nothing until assigned; VB string concatenation treats Nothing as an empty string, but
    ''' calling a String method on it throws NullReferenceException.
    ''' </summary>
    Public myFolder As String
    ''' <summary>
    ''' Holds a SoundClass reference that stays Nothing until an instance is created and stored
    ''' here.
    ''' </summary>
    Public SoundInst As SoundClass
    Public SaveFile As Integer

    ''' <summary>
    ''' These are Microsoft.VisualBasic.Collection objects, indexed from 1 and optionally keyed by
    ''' string. Both stay Nothing until a New Collection is assigned, so Add or Count before that
    ''' throws. Adding a duplicate key raises ArgumentException.
    ''' </summary>
    Public SavedRecords As Collection
    Public StoreCheckBoxes As Collection

    Private HL As HyperLink
    ''' <summary>
    ''' Like the designer controls below, these are declared WithEvents, so any method with a
    ''' Handles clause naming them is bound to their events when the field is assigned and unbound
    ''' when it is reassigned.
    ''' </summary>
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' These three buttons differ only by suffix. Each needs its own handler, or one shared handler
    ''' that lists all three in its Handles clause and checks the sender.
    ''' </summary>
    Friend WithEvents btnBreakEven As System.Windows.Forms.Button
    Friend WithEvents btnBreakEvenOS As System.Windows.Forms.Button
    Friend WithEvents btnBreakEvenYA As System.Windows.Forms.Button
    ''' <summary>
    ''' Private and Nothing until assigned, so it is reachable only from members of this class.
    ''' </summary>
    Private MyLicense As License

#Region " Windows Form Designer generated code "

#Region " Item Description "
    ''' <summary>
    ''' This is the one field in the region not declared WithEvents, so no Handles clause can bind
    ''' to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ProgramVersion As System.Windows.Forms.Label
    ''' <summary>
    ''' The field has the same name as its type. Inside this class the bare name OpenFileDialog
    ''' resolves to the field, which is why the declaration has to spell out the type fully
    ''' qualified.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Drawing happens only in a handler for this object's PrintPage event. That handler can bind
    ''' through Handles PrintDocument1.PrintPage because the field is WithEvents.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnGhost As System.Windows.Forms.Button
    Friend WithEvents Fees_Tab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Both quantity boxes expose their content only as a String in Text. Any arithmetic must
    ''' convert it first, and an empty or non-numeric entry has to be handled at that conversion.
    ''' </summary>
    Friend WithEvents QtySold As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents QtyListed As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a DateTime that the control keeps between its MinDate and MaxDate, so reading it
    ''' needs no parsing, unlike the text boxes.
    ''' </summary>
    Friend WithEvents DateListed As System.Windows.Forms.DateTimePicker
    Friend WithEvents ItemNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboTitle As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRecord As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Value on each NumericUpDown is a Decimal clamped to the control's Minimum and Maximum.
    ''' Out-of-range input is corrected by the control rather than left for the reader.
    ''' </summary>
    Friend WithEvents FeaturedDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents OptionPictures As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged just as a user click does. Handlers bound to
    ''' these option boxes therefore also run whenever their state is restored programmatically.
    ''' </summary>
    Friend WithEvents OptionPicturePack As System.Windows.Forms.CheckBox
    Friend WithEvents OptionSuperSize As System.Windows.Forms.CheckBox
    Friend WithEvents OptionSlideShow As System.Windows.Forms.CheckBox
    Friend WithEvents LabelOptionPictures As System.Windows.Forms.Label
    Friend WithEvents OptionGiftService As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents OptionFeaturedH As System.Windows.Forms.CheckBox
    Friend WithEvents OptionFeaturedG As System.Windows.Forms.CheckBox
    Friend WithEvents OptionFeaturedPlus As System.Windows.Forms.CheckBox
    Friend WithEvents OptionHighlight As System.Windows.Forms.CheckBox
    Friend WithEvents OptionBorder As System.Windows.Forms.CheckBox
    Friend WithEvents OptionTenDay As System.Windows.Forms.CheckBox
    Friend WithEvents OptionScheduled As System.Windows.Forms.CheckBox
    Friend WithEvents OptionBuyNow As System.Windows.Forms.CheckBox
    Friend WithEvents OptionBold As System.Windows.Forms.CheckBox
    Friend WithEvents OptionSubtitle As System.Windows.Forms.CheckBox
    Friend WithEvents OptionDesigner As System.Windows.Forms.CheckBox
    Friend WithEvents OptionGallery As System.Windows.Forms.CheckBox
    Friend WithEvents CostGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The cost fields are plain TextBoxes, so each value reaches calculations as text that must be
    ''' converted. A blank box and a zero are different strings.
    ''' </summary>
    Friend WithEvents CostUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents CostPacking As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CostShipping As System.Windows.Forms.TextBox
    Friend WithEvents CostShipping_Label As System.Windows.Forms.Label
    Friend WithEvents Cost As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Reserve As System.Windows.Forms.TextBox
    Friend WithEvents Reserve_Label As System.Windows.Forms.Label
    Friend WithEvents StartPrice_Label As System.Windows.Forms.Label
    Friend WithEvents StartPrice As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabEbayPL As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This PictureBox and its counterpart OverstockListingFeeWarning are separate controls, one on
    ''' each profit tab, so showing or hiding one has no effect on the other.
    ''' </summary>
    Friend WithEvents EbayListingFeeWarning As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Fee_Ebay_Auction As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Fee_Ebay_Gross As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Fee_Ebay_Options As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Fee_Ebay_Net As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Fee_Ebay_Closing As System.Windows.Forms.TextBox
    Friend WithEvents Fee_Ebay_Payment As System.Windows.Forms.TextBox
    Friend WithEvents eBaySoldLabel As System.Windows.Forms.Label
    Friend WithEvents Fee_Ebay_Listing As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabOverstockPL As System.Windows.Forms.TabPage
    Friend WithEvents OverstockListingFeeWarning As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckBox whose Checked value is read as a Boolean. Changing it from code raises
    ''' CheckedChanged.
    ''' </summary>
    Friend WithEvents ZeroWhenReserveMissed As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents tabEbaySettings As System.Windows.Forms.TabPage
    ''' <summary>
    ''' There are five store checkboxes in all: UseStore30D, UseStore60D, UseStore90D, UseStore120D
    ''' here, and UseStore30DM at the end of the region. They are independent CheckBoxes, so nothing
    ''' in the control type stops several from being checked together.
    ''' </summary>
    Friend WithEvents UseStore120D As System.Windows.Forms.CheckBox
    Friend WithEvents UseStore90D As System.Windows.Forms.CheckBox
    Friend WithEvents UseStore60D As System.Windows.Forms.CheckBox
    Friend WithEvents UseStore30D As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents eBayUserID As System.Windows.Forms.TextBox
    Friend WithEvents tabOverstockSettings As System.Windows.Forms.TabPage
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents OverstockUserID As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These are two CheckBoxes rather than RadioButtons. Both can be checked at once unless
    ''' handler code clears one when the other is set.
    ''' </summary>
    Friend WithEvents ClubOGoldMember As System.Windows.Forms.CheckBox
    Friend WithEvents ClubOMember As System.Windows.Forms.CheckBox
    Friend WithEvents tabYahooSettings As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents YahooUserID As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PaymentPerXactionFee As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents PayPalSRate As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Boolean in UsePaypalMRate.Checked is separate from the text in PaypalMRate. Either can
    ''' change without the other, so code reading the rate should check both.
    ''' </summary>
    Friend WithEvents UsePaypalMRate As System.Windows.Forms.CheckBox
    Friend WithEvents PaypalMRate As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LicenseProductID As System.Windows.Forms.TextBox
    Friend WithEvents LabelEmail As System.Windows.Forms.Label
    Friend WithEvents LicenseEmail As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Panel hosting the LicenseBinFlag PictureBox. Its drop behaviour, if any, depends on
    ''' AllowDrop and on the DragEnter and DragDrop handlers bound to it.
    ''' </summary>
    Friend WithEvents LicenseBinDrop As System.Windows.Forms.Panel
    Friend WithEvents LicenseBinFlag As System.Windows.Forms.PictureBox
    Friend WithEvents Rate_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents BINPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_eBayRates As System.Windows.Forms.TabPage
    Friend WithEvents ebayOptionRateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' The buy-it-now option fields are uneven: three level boxes (ebayOptionBINLvl1 to 3) and four
    ''' rate boxes (ebayOptionBINRate1 to 4). Code pairing them by index must give the fourth rate
    ''' its own case.
    ''' </summary>
    Friend WithEvents ebayOptionTenDayRate As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents ebayOptionBoldRateST As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents ebayOptionBoldRate As System.Windows.Forms.TextBox
    Friend WithEvents ebayOptionBINRate4 As System.Windows.Forms.TextBox
    Friend WithEvents ebayOptionBINLvl3 As System.Windows.Forms.TextBox
    Friend WithEvents ebayOptionBINRate3 As System.Windows.Forms.TextBox
    Friend WithEvents ebayOptionBINLvl2 As System.Windows.Forms.TextBox
    Friend WithEvents ebayOptionBINRate2 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents ebayOptionBINLvl1 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents ebayOptionBINRate1 As System.Windows.Forms.TextBox
    Friend WithEvents ebayOptionGalleryRateST As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents ebayOptionGalleryRate As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each rate tab follows the same shape: six Start boxes (levels 1 to 6) and seven Rate boxes
    ''' (levels 1 to 7). Rate level 7 has no matching Start box, so a loop over Start and Rate pairs
    ''' covers levels 1 to 6 and handles level 7 separately.
    ''' </summary>
    Friend WithEvents RateEbayLevel7 As System.Windows.Forms.TextBox
    Friend WithEvents RateEbayLevel6 As System.Windows.Forms.TextBox
    Friend WithEvents StartEbayLevel6 As System.Windows.Forms.TextBox
    Friend WithEvents RateEbayLevel5 As System.Windows.Forms.TextBox
    Friend WithEvents StartEbayLevel5 As System.Windows.Forms.TextBox
    Friend WithEvents RateEbayLevel4 As System.Windows.Forms.TextBox
    Friend WithEvents StartEbayLevel4 As System.Windows.Forms.TextBox
    Friend WithEvents RateEbayLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents StartEbayLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents RateEbayLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents StartEbayLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRateEbayReset As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents RateEbayLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents StartEbayLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents Tab_OverstockRates As System.Windows.Forms.TabPage
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Same shape as the first rate tab: StartOverstockLevel1 to 6 and RateOverstockLevel1 to 7,
    ''' with level 7 unpaired.
    ''' </summary>
    Friend WithEvents RateOverstockLevel7 As System.Windows.Forms.TextBox
    Friend WithEvents RateOverstockLevel6 As System.Windows.Forms.TextBox
    Friend WithEvents StartOverstockLevel6 As System.Windows.Forms.TextBox
    Friend WithEvents RateOverstockLevel5 As System.Windows.Forms.TextBox
    Friend WithEvents StartOverstockLevel5 As System.Windows.Forms.TextBox
    Friend WithEvents RateOverstockLevel4 As System.Windows.Forms.TextBox
    Friend WithEvents StartOverstockLevel4 As System.Windows.Forms.TextBox
    Friend WithEvents RateOverstockLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents StartOverstockLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents RateOverstockLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents StartOverstockLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RateOverstockLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents StartOverstockLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents Tab_YahooRates As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same shape again: StartYahooLevel1 to 6 and RateYahooLevel1 to 7, with level 7 unpaired.
    ''' </summary>
    Friend WithEvents RateYahooLevel7 As System.Windows.Forms.TextBox
    Friend WithEvents RateYahooLevel6 As System.Windows.Forms.TextBox
    Friend WithEvents StartYahooLevel6 As System.Windows.Forms.TextBox
    Friend WithEvents RateYahooLevel5 As System.Windows.Forms.TextBox
    Friend WithEvents StartYahooLevel5 As System.Windows.Forms.TextBox
    Friend WithEvents RateYahooLevel4 As System.Windows.Forms.TextBox
    Friend WithEvents StartYahooLevel4 As System.Windows.Forms.TextBox
    Friend WithEvents RateYahooLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents StartYahooLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents RateYahooLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents StartYahooLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents RateYahooLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents StartYahooLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' The closing fields have their own counts: three ClosePctEbayLevel boxes, three
    ''' CloseStorePctEbayLevel boxes, and only two CloseEbayLevel boxes. The third percentage in
    ''' each set has no CloseEbayLevel partner.
    ''' </summary>
    Friend WithEvents ClosePctEbayLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents CloseEbayLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents ClosePctEbayLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents CloseEbayLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents CloseStorePctEbayLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents CloseStorePctEbayLevel1 As System.Windows.Forms.TextBox
    Friend WithEvents ClosePctEbayLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents CloseStorePctEbayLevel3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The fifth store checkbox, declared apart from the other four and, like them, independent of
    ''' them.
    ''' </summary>
    Friend WithEvents UseStore30DM As System.Windows.Forms.CheckBox
#End Region

#End Region

End Class
