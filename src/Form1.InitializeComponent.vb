Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim AppReader As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.ProgramVersion = New System.Windows.Forms.Label
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.ButtonCloseSaveFile = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonRateEbayReset = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.btnBreakEven = New System.Windows.Forms.Button
        Me.btnBreakEvenOS = New System.Windows.Forms.Button
        Me.btnBreakEvenYA = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.btnGhost = New System.Windows.Forms.Button
        Me.Fees_Tab = New System.Windows.Forms.TabPage
        Me.Label68 = New System.Windows.Forms.Label
        Me.BINPrice = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.QtySold = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.QtyListed = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.DateListed = New System.Windows.Forms.DateTimePicker
        Me.ItemNumber = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboTitle = New System.Windows.Forms.ComboBox
        Me.ButtonRecord = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.FeaturedDays = New System.Windows.Forms.NumericUpDown
        Me.OptionPictures = New System.Windows.Forms.NumericUpDown
        Me.OptionPicturePack = New System.Windows.Forms.CheckBox
        Me.OptionSuperSize = New System.Windows.Forms.CheckBox
        Me.OptionSlideShow = New System.Windows.Forms.CheckBox
        Me.LabelOptionPictures = New System.Windows.Forms.Label
        Me.OptionGiftService = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.OptionFeaturedH = New System.Windows.Forms.CheckBox
        Me.OptionFeaturedG = New System.Windows.Forms.CheckBox
        Me.OptionFeaturedPlus = New System.Windows.Forms.CheckBox
        Me.OptionHighlight = New System.Windows.Forms.CheckBox
        Me.OptionBorder = New System.Windows.Forms.CheckBox
        Me.OptionTenDay = New System.Windows.Forms.CheckBox
        Me.OptionScheduled = New System.Windows.Forms.CheckBox
        Me.OptionBuyNow = New System.Windows.Forms.CheckBox
        Me.OptionBold = New System.Windows.Forms.CheckBox
        Me.OptionSubtitle = New System.Windows.Forms.CheckBox
        Me.OptionDesigner = New System.Windows.Forms.CheckBox
        Me.OptionGallery = New System.Windows.Forms.CheckBox
        Me.CostGroup = New System.Windows.Forms.GroupBox
        Me.CostUnit = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.CostPacking = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CostShipping = New System.Windows.Forms.TextBox
        Me.CostShipping_Label = New System.Windows.Forms.Label
        Me.Cost = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Reserve = New System.Windows.Forms.TextBox
        Me.Reserve_Label = New System.Windows.Forms.Label
        Me.StartPrice_Label = New System.Windows.Forms.Label
        Me.StartPrice = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabEbayPL = New System.Windows.Forms.TabPage
        Me.UseStore30DM = New System.Windows.Forms.CheckBox
        Me.EbayListingFeeWarning = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Fee_Ebay_Auction = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Fee_Ebay_Gross = New System.Windows.Forms.TextBox
        Me.Fee_Ebay_Options = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Fee_Ebay_Income = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Fee_Ebay_Net = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Fee_Ebay_Expenses = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Fee_Ebay_Closing = New System.Windows.Forms.TextBox
        Me.Fee_Ebay_Payment = New System.Windows.Forms.TextBox
        Me.eBaySoldLabel = New System.Windows.Forms.Label
        Me.Fee_Ebay_Listing = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabYahooPL = New System.Windows.Forms.TabPage
        Me.YahooListingFeeWarning = New System.Windows.Forms.PictureBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.YahooSoldLabel = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Fee_Yahoo_Auction = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Gross = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Options = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Income = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Net = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Expenses = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Payment = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Closing = New System.Windows.Forms.TextBox
        Me.Fee_Yahoo_Listing = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label64 = New System.Windows.Forms.Label
        Me.TabOverstockPL = New System.Windows.Forms.TabPage
        Me.OverstockListingFeeWarning = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.OverstockSoldLabel = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Fee_Overstock_Auction = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Gross = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Options = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Income = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Net = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Expenses = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Payment = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Closing = New System.Windows.Forms.TextBox
        Me.Fee_Overstock_Listing = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Income_Insurance = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Soldfor = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Income_Shipping = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Income = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.Web_Tab = New System.Windows.Forms.TabPage
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.Settings_Tab = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.tbarOpacity = New System.Windows.Forms.TrackBar
        Me.Label42 = New System.Windows.Forms.Label
        Me.CheckBoxSound = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonBrowse = New System.Windows.Forms.Button
        Me.SaveFileName = New System.Windows.Forms.TextBox
        Me.LabelSaveFile = New System.Windows.Forms.Label
        Me.ZeroWhenReserveMissed = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.tabEbaySettings = New System.Windows.Forms.TabPage
        Me.UseStore120D = New System.Windows.Forms.CheckBox
        Me.UseStore90D = New System.Windows.Forms.CheckBox
        Me.UseStore60D = New System.Windows.Forms.CheckBox
        Me.UseStore30D = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.eBayUserID = New System.Windows.Forms.TextBox
        Me.tabYahooSettings = New System.Windows.Forms.TabPage
        Me.Label28 = New System.Windows.Forms.Label
        Me.YahooUserID = New System.Windows.Forms.TextBox
        Me.tabOverstockSettings = New System.Windows.Forms.TabPage
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.OverstockUserID = New System.Windows.Forms.TextBox
        Me.ClubOGoldMember = New System.Windows.Forms.CheckBox
        Me.ClubOMember = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PaymentPerXactionFee = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.PayPalSRate = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.UsePaypalMRate = New System.Windows.Forms.CheckBox
        Me.PaypalMRate = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.LicenseProductID = New System.Windows.Forms.TextBox
        Me.LabelEmail = New System.Windows.Forms.Label
        Me.LicenseEmail = New System.Windows.Forms.TextBox
        Me.LicenseBinDrop = New System.Windows.Forms.Panel
        Me.LicenseBinFlag = New System.Windows.Forms.PictureBox
        Me.Rate_Tab = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.Tab_eBayRates = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.CloseStorePctEbayLevel3 = New System.Windows.Forms.TextBox
        Me.CloseStorePctEbayLevel2 = New System.Windows.Forms.TextBox
        Me.CloseStorePctEbayLevel1 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.ClosePctEbayLevel3 = New System.Windows.Forms.TextBox
        Me.ClosePctEbayLevel2 = New System.Windows.Forms.TextBox
        Me.CloseEbayLevel2 = New System.Windows.Forms.TextBox
        Me.ClosePctEbayLevel1 = New System.Windows.Forms.TextBox
        Me.CloseEbayLevel1 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.ebayOptionRateGroup = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.ebayOptionTenDayRate = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.ebayOptionBoldRateST = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.ebayOptionBoldRate = New System.Windows.Forms.TextBox
        Me.ebayOptionBINRate4 = New System.Windows.Forms.TextBox
        Me.ebayOptionBINLvl3 = New System.Windows.Forms.TextBox
        Me.ebayOptionBINRate3 = New System.Windows.Forms.TextBox
        Me.ebayOptionBINLvl2 = New System.Windows.Forms.TextBox
        Me.ebayOptionBINRate2 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.ebayOptionBINLvl1 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.ebayOptionBINRate1 = New System.Windows.Forms.TextBox
        Me.ebayOptionGalleryRateST = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.ebayOptionGalleryRate = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.RateEbayLevel7 = New System.Windows.Forms.TextBox
        Me.RateEbayLevel6 = New System.Windows.Forms.TextBox
        Me.StartEbayLevel6 = New System.Windows.Forms.TextBox
        Me.RateEbayLevel5 = New System.Windows.Forms.TextBox
        Me.StartEbayLevel5 = New System.Windows.Forms.TextBox
        Me.RateEbayLevel4 = New System.Windows.Forms.TextBox
        Me.StartEbayLevel4 = New System.Windows.Forms.TextBox
        Me.RateEbayLevel3 = New System.Windows.Forms.TextBox
        Me.StartEbayLevel3 = New System.Windows.Forms.TextBox
        Me.RateEbayLevel2 = New System.Windows.Forms.TextBox
        Me.StartEbayLevel2 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.RateEbayLevel1 = New System.Windows.Forms.TextBox
        Me.StartEbayLevel1 = New System.Windows.Forms.TextBox
        Me.Tab_YahooRates = New System.Windows.Forms.TabPage
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.RateYahooLevel7 = New System.Windows.Forms.TextBox
        Me.RateYahooLevel6 = New System.Windows.Forms.TextBox
        Me.StartYahooLevel6 = New System.Windows.Forms.TextBox
        Me.RateYahooLevel5 = New System.Windows.Forms.TextBox
        Me.StartYahooLevel5 = New System.Windows.Forms.TextBox
        Me.RateYahooLevel4 = New System.Windows.Forms.TextBox
        Me.StartYahooLevel4 = New System.Windows.Forms.TextBox
        Me.RateYahooLevel3 = New System.Windows.Forms.TextBox
        Me.StartYahooLevel3 = New System.Windows.Forms.TextBox
        Me.RateYahooLevel2 = New System.Windows.Forms.TextBox
        Me.StartYahooLevel2 = New System.Windows.Forms.TextBox
        Me.RateYahooLevel1 = New System.Windows.Forms.TextBox
        Me.StartYahooLevel1 = New System.Windows.Forms.TextBox
        Me.Tab_OverstockRates = New System.Windows.Forms.TabPage
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.RateOverstockLevel7 = New System.Windows.Forms.TextBox
        Me.RateOverstockLevel6 = New System.Windows.Forms.TextBox
        Me.StartOverstockLevel6 = New System.Windows.Forms.TextBox
        Me.RateOverstockLevel5 = New System.Windows.Forms.TextBox
        Me.StartOverstockLevel5 = New System.Windows.Forms.TextBox
        Me.RateOverstockLevel4 = New System.Windows.Forms.TextBox
        Me.StartOverstockLevel4 = New System.Windows.Forms.TextBox
        Me.RateOverstockLevel3 = New System.Windows.Forms.TextBox
        Me.StartOverstockLevel3 = New System.Windows.Forms.TextBox
        Me.RateOverstockLevel2 = New System.Windows.Forms.TextBox
        Me.StartOverstockLevel2 = New System.Windows.Forms.TextBox
        Me.RateOverstockLevel1 = New System.Windows.Forms.TextBox
        Me.StartOverstockLevel1 = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Fees_Tab.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.FeaturedDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CostGroup.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabEbayPL.SuspendLayout()
        CType(Me.EbayListingFeeWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabYahooPL.SuspendLayout()
        CType(Me.YahooListingFeeWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabOverstockPL.SuspendLayout()
        CType(Me.OverstockListingFeeWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Web_Tab.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Settings_Tab.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.tbarOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.tabEbaySettings.SuspendLayout()
        Me.tabYahooSettings.SuspendLayout()
        Me.tabOverstockSettings.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.LicenseBinDrop.SuspendLayout()
        CType(Me.LicenseBinFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Rate_Tab.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Tab_eBayRates.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.ebayOptionRateGroup.SuspendLayout()
        Me.Tab_YahooRates.SuspendLayout()
        Me.Tab_OverstockRates.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(288, 440)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(280, 23)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 440)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 23)
        Me.Label8.TabIndex = 9
        '
        'ProgramVersion
        '
        Me.ProgramVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramVersion.Location = New System.Drawing.Point(51, 440)
        Me.ProgramVersion.Name = "ProgramVersion"
        Me.ProgramVersion.Size = New System.Drawing.Size(100, 23)
        Me.ProgramVersion.TabIndex = 10
        '
        'OpenFileDialog
        '
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Silver
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(32, 176)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 23)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Auction Fees"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        '
        'Label23
        '
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(56, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 23)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "Gross"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label23, "Your starting profit before the auction and payment processing companies take the" & _
                "ir share.")
        '
        'Label10
        '
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(56, 248)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 23)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Net"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label10, "How much you will earn if the item sells for the ""sold for"" price.  Red means you" & _
                " are loosing money.")
        '
        'Label50
        '
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(56, 248)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 23)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Net"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label50, "How much you will earn if the item sells for the ""sold for"" price.  Red means you" & _
                " are loosing money.")
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Silver
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(32, 176)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 23)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "Auction Fees"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label45, resources.GetString("Label45.ToolTip"))
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Gross"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label2, "Your starting profit before the auction and payment processing companies take the" & _
                "ir share.")
        '
        'Label57
        '
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(56, 248)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 23)
        Me.Label57.TabIndex = 79
        Me.Label57.Text = "Net"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label57, "How much you will earn if the item sells for the ""sold for"" price.  Red means you" & _
                " are loosing money.")
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Silver
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(32, 176)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(75, 23)
        Me.Label58.TabIndex = 75
        Me.Label58.Text = "Auction Fees"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label58, resources.GetString("Label58.ToolTip"))
        '
        'Label61
        '
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(56, 64)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(48, 23)
        Me.Label61.TabIndex = 67
        Me.Label61.Text = "Gross"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label61, "Your starting profit before the auction and payment processing companies take the" & _
                "ir share.")
        '
        'ButtonCloseSaveFile
        '
        Me.ButtonCloseSaveFile.Location = New System.Drawing.Point(208, 72)
        Me.ButtonCloseSaveFile.Name = "ButtonCloseSaveFile"
        Me.ButtonCloseSaveFile.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCloseSaveFile.TabIndex = 6
        Me.ButtonCloseSaveFile.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.ButtonCloseSaveFile, "Close the save file so it can be opened in another program without leaving Auctic" & _
                "us.")
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(472, 368)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.Button2, "Save all rate schedules.")
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(32, 204)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "All The Same"
        Me.ToolTip1.SetToolTip(Me.Button3, "Set all insertion fees to the first entry.")
        '
        'ButtonRateEbayReset
        '
        Me.ButtonRateEbayReset.Location = New System.Drawing.Point(424, 296)
        Me.ButtonRateEbayReset.Name = "ButtonRateEbayReset"
        Me.ButtonRateEbayReset.Size = New System.Drawing.Size(88, 23)
        Me.ButtonRateEbayReset.TabIndex = 17
        Me.ButtonRateEbayReset.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.ButtonRateEbayReset, "Reset rates to January 2005 rate schedule.")
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(32, 204)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 23)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "All The Same"
        Me.ToolTip1.SetToolTip(Me.Button4, "Set all insertion fees to the first entry.")
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(424, 296)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 23)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button5, "Reset rates to January 2005 rate schedule.")
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(32, 204)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 23)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "All The Same"
        Me.ToolTip1.SetToolTip(Me.Button6, "Set all insertion fees to the first entry.")
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(424, 296)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(88, 23)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button7, "Reset rates to January 2005 rate schedule.")
        '
        'btnBreakEven
        '
        Me.btnBreakEven.Location = New System.Drawing.Point(71, 274)
        Me.btnBreakEven.Name = "btnBreakEven"
        Me.btnBreakEven.Size = New System.Drawing.Size(105, 23)
        Me.btnBreakEven.TabIndex = 54
        Me.btnBreakEven.Text = "Break Even"
        Me.ToolTip1.SetToolTip(Me.btnBreakEven, "Calculate break even pricing.")
        Me.btnBreakEven.UseVisualStyleBackColor = True
        '
        'btnBreakEvenOS
        '
        Me.btnBreakEvenOS.Location = New System.Drawing.Point(71, 274)
        Me.btnBreakEvenOS.Name = "btnBreakEvenOS"
        Me.btnBreakEvenOS.Size = New System.Drawing.Size(105, 23)
        Me.btnBreakEvenOS.TabIndex = 64
        Me.btnBreakEvenOS.Text = "Break Even"
        Me.ToolTip1.SetToolTip(Me.btnBreakEvenOS, "Calculate break even pricing.")
        Me.btnBreakEvenOS.UseVisualStyleBackColor = True
        '
        'btnBreakEvenYA
        '
        Me.btnBreakEvenYA.Location = New System.Drawing.Point(71, 274)
        Me.btnBreakEvenYA.Name = "btnBreakEvenYA"
        Me.btnBreakEvenYA.Size = New System.Drawing.Size(105, 23)
        Me.btnBreakEvenYA.TabIndex = 87
        Me.btnBreakEvenYA.Text = "Break Even"
        Me.ToolTip1.SetToolTip(Me.btnBreakEvenYA, "Calculate break even pricing.")
        Me.btnBreakEvenYA.UseVisualStyleBackColor = True
        '
        'btnGhost
        '
        Me.btnGhost.Location = New System.Drawing.Point(512, 1)
        Me.btnGhost.Name = "btnGhost"
        Me.btnGhost.Size = New System.Drawing.Size(56, 24)
        Me.btnGhost.TabIndex = 11
        Me.btnGhost.Text = "ghost"
        '
        'Fees_Tab
        '
        Me.Fees_Tab.Controls.Add(Me.Label68)
        Me.Fees_Tab.Controls.Add(Me.BINPrice)
        Me.Fees_Tab.Controls.Add(Me.Label38)
        Me.Fees_Tab.Controls.Add(Me.QtySold)
        Me.Fees_Tab.Controls.Add(Me.Label47)
        Me.Fees_Tab.Controls.Add(Me.QtyListed)
        Me.Fees_Tab.Controls.Add(Me.Label40)
        Me.Fees_Tab.Controls.Add(Me.DateListed)
        Me.Fees_Tab.Controls.Add(Me.ItemNumber)
        Me.Fees_Tab.Controls.Add(Me.Label39)
        Me.Fees_Tab.Controls.Add(Me.ComboTitle)
        Me.Fees_Tab.Controls.Add(Me.ButtonRecord)
        Me.Fees_Tab.Controls.Add(Me.GroupBox5)
        Me.Fees_Tab.Controls.Add(Me.CostGroup)
        Me.Fees_Tab.Controls.Add(Me.Reserve)
        Me.Fees_Tab.Controls.Add(Me.Reserve_Label)
        Me.Fees_Tab.Controls.Add(Me.StartPrice_Label)
        Me.Fees_Tab.Controls.Add(Me.StartPrice)
        Me.Fees_Tab.Controls.Add(Me.GroupBox1)
        Me.Fees_Tab.Controls.Add(Me.GroupBox2)
        Me.Fees_Tab.Controls.Add(Me.LabelTitle)
        Me.Fees_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Fees_Tab.Name = "Fees_Tab"
        Me.Fees_Tab.Size = New System.Drawing.Size(552, 398)
        Me.Fees_Tab.TabIndex = 0
        Me.Fees_Tab.Text = "Fees"
        Me.Fees_Tab.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(8, 32)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(64, 24)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "BIN Price"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BINPrice
        '
        Me.BINPrice.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BINPrice.Location = New System.Drawing.Point(80, 32)
        Me.BINPrice.Name = "BINPrice"
        Me.BINPrice.Size = New System.Drawing.Size(64, 20)
        Me.BINPrice.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(258, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(8, 23)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "/"
        '
        'QtySold
        '
        Me.QtySold.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.QtySold.Location = New System.Drawing.Point(232, 32)
        Me.QtySold.MaxLength = 5
        Me.QtySold.Name = "QtySold"
        Me.QtySold.Size = New System.Drawing.Size(24, 20)
        Me.QtySold.TabIndex = 3
        Me.QtySold.Text = "1"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(136, 32)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 24)
        Me.Label47.TabIndex = 4
        Me.Label47.Text = "Qty Sold/Listed"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'QtyListed
        '
        Me.QtyListed.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.QtyListed.Location = New System.Drawing.Point(272, 32)
        Me.QtyListed.MaxLength = 5
        Me.QtyListed.Name = "QtyListed"
        Me.QtyListed.Size = New System.Drawing.Size(24, 20)
        Me.QtyListed.TabIndex = 4
        Me.QtyListed.Text = "1"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 368)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 16)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = "Date"
        '
        'DateListed
        '
        Me.DateListed.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateListed.Location = New System.Drawing.Point(40, 368)
        Me.DateListed.Name = "DateListed"
        Me.DateListed.Size = New System.Drawing.Size(88, 20)
        Me.DateListed.TabIndex = 12
        Me.DateListed.Value = New Date(2005, 8, 29, 23, 32, 23, 826)
        '
        'ItemNumber
        '
        Me.ItemNumber.Location = New System.Drawing.Point(176, 368)
        Me.ItemNumber.Name = "ItemNumber"
        Me.ItemNumber.Size = New System.Drawing.Size(88, 20)
        Me.ItemNumber.TabIndex = 14
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(136, 368)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 23)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "Item #"
        '
        'ComboTitle
        '
        Me.ComboTitle.ItemHeight = 13
        Me.ComboTitle.Location = New System.Drawing.Point(312, 368)
        Me.ComboTitle.Name = "ComboTitle"
        Me.ComboTitle.Size = New System.Drawing.Size(152, 21)
        Me.ComboTitle.TabIndex = 16
        '
        'ButtonRecord
        '
        Me.ButtonRecord.Location = New System.Drawing.Point(472, 368)
        Me.ButtonRecord.Name = "ButtonRecord"
        Me.ButtonRecord.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRecord.TabIndex = 17
        Me.ButtonRecord.Text = "Record"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.FeaturedDays)
        Me.GroupBox5.Controls.Add(Me.OptionPictures)
        Me.GroupBox5.Controls.Add(Me.OptionPicturePack)
        Me.GroupBox5.Controls.Add(Me.OptionSuperSize)
        Me.GroupBox5.Controls.Add(Me.OptionSlideShow)
        Me.GroupBox5.Controls.Add(Me.LabelOptionPictures)
        Me.GroupBox5.Controls.Add(Me.OptionGiftService)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.OptionFeaturedH)
        Me.GroupBox5.Controls.Add(Me.OptionFeaturedG)
        Me.GroupBox5.Controls.Add(Me.OptionFeaturedPlus)
        Me.GroupBox5.Controls.Add(Me.OptionHighlight)
        Me.GroupBox5.Controls.Add(Me.OptionBorder)
        Me.GroupBox5.Controls.Add(Me.OptionTenDay)
        Me.GroupBox5.Controls.Add(Me.OptionScheduled)
        Me.GroupBox5.Controls.Add(Me.OptionBuyNow)
        Me.GroupBox5.Controls.Add(Me.OptionBold)
        Me.GroupBox5.Controls.Add(Me.OptionSubtitle)
        Me.GroupBox5.Controls.Add(Me.OptionDesigner)
        Me.GroupBox5.Controls.Add(Me.OptionGallery)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 192)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(296, 168)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Listing Options"
        '
        'FeaturedDays
        '
        Me.FeaturedDays.Location = New System.Drawing.Point(248, 72)
        Me.FeaturedDays.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.FeaturedDays.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FeaturedDays.Name = "FeaturedDays"
        Me.FeaturedDays.Size = New System.Drawing.Size(40, 20)
        Me.FeaturedDays.TabIndex = 19
        Me.FeaturedDays.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FeaturedDays.Visible = False
        '
        'OptionPictures
        '
        Me.OptionPictures.Location = New System.Drawing.Point(56, 16)
        Me.OptionPictures.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.OptionPictures.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OptionPictures.Name = "OptionPictures"
        Me.OptionPictures.Size = New System.Drawing.Size(40, 20)
        Me.OptionPictures.TabIndex = 1
        Me.OptionPictures.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OptionPicturePack
        '
        Me.OptionPicturePack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionPicturePack.Location = New System.Drawing.Point(8, 112)
        Me.OptionPicturePack.Name = "OptionPicturePack"
        Me.OptionPicturePack.Size = New System.Drawing.Size(88, 24)
        Me.OptionPicturePack.TabIndex = 13
        Me.OptionPicturePack.Text = "Picture Pack"
        '
        'OptionSuperSize
        '
        Me.OptionSuperSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionSuperSize.Location = New System.Drawing.Point(8, 88)
        Me.OptionSuperSize.Name = "OptionSuperSize"
        Me.OptionSuperSize.Size = New System.Drawing.Size(80, 24)
        Me.OptionSuperSize.TabIndex = 10
        Me.OptionSuperSize.Text = "Supersize"
        '
        'OptionSlideShow
        '
        Me.OptionSlideShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionSlideShow.Location = New System.Drawing.Point(8, 64)
        Me.OptionSlideShow.Name = "OptionSlideShow"
        Me.OptionSlideShow.Size = New System.Drawing.Size(80, 24)
        Me.OptionSlideShow.TabIndex = 7
        Me.OptionSlideShow.Text = "Slide Show"
        '
        'LabelOptionPictures
        '
        Me.LabelOptionPictures.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOptionPictures.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelOptionPictures.Location = New System.Drawing.Point(8, 16)
        Me.LabelOptionPictures.Name = "LabelOptionPictures"
        Me.LabelOptionPictures.Size = New System.Drawing.Size(48, 23)
        Me.LabelOptionPictures.TabIndex = 0
        Me.LabelOptionPictures.Text = "Pictures"
        Me.LabelOptionPictures.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionGiftService
        '
        Me.OptionGiftService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGiftService.Location = New System.Drawing.Point(104, 136)
        Me.OptionGiftService.Name = "OptionGiftService"
        Me.OptionGiftService.Size = New System.Drawing.Size(88, 24)
        Me.OptionGiftService.TabIndex = 17
        Me.OptionGiftService.Text = "Gift Service"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(200, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Featured"
        '
        'OptionFeaturedH
        '
        Me.OptionFeaturedH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionFeaturedH.Location = New System.Drawing.Point(208, 136)
        Me.OptionFeaturedH.Name = "OptionFeaturedH"
        Me.OptionFeaturedH.Size = New System.Drawing.Size(79, 24)
        Me.OptionFeaturedH.TabIndex = 18
        Me.OptionFeaturedH.Text = "Homepage"
        '
        'OptionFeaturedG
        '
        Me.OptionFeaturedG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionFeaturedG.Location = New System.Drawing.Point(208, 112)
        Me.OptionFeaturedG.Name = "OptionFeaturedG"
        Me.OptionFeaturedG.Size = New System.Drawing.Size(79, 24)
        Me.OptionFeaturedG.TabIndex = 15
        Me.OptionFeaturedG.Text = "Gallery"
        '
        'OptionFeaturedPlus
        '
        Me.OptionFeaturedPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionFeaturedPlus.Location = New System.Drawing.Point(208, 88)
        Me.OptionFeaturedPlus.Name = "OptionFeaturedPlus"
        Me.OptionFeaturedPlus.Size = New System.Drawing.Size(84, 24)
        Me.OptionFeaturedPlus.TabIndex = 12
        Me.OptionFeaturedPlus.Text = "Plus"
        '
        'OptionHighlight
        '
        Me.OptionHighlight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionHighlight.Location = New System.Drawing.Point(104, 64)
        Me.OptionHighlight.Name = "OptionHighlight"
        Me.OptionHighlight.Size = New System.Drawing.Size(96, 24)
        Me.OptionHighlight.TabIndex = 8
        Me.OptionHighlight.Text = "Highlight"
        '
        'OptionBorder
        '
        Me.OptionBorder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionBorder.Location = New System.Drawing.Point(104, 88)
        Me.OptionBorder.Name = "OptionBorder"
        Me.OptionBorder.Size = New System.Drawing.Size(96, 24)
        Me.OptionBorder.TabIndex = 11
        Me.OptionBorder.Text = "Border"
        '
        'OptionTenDay
        '
        Me.OptionTenDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionTenDay.Location = New System.Drawing.Point(200, 40)
        Me.OptionTenDay.Name = "OptionTenDay"
        Me.OptionTenDay.Size = New System.Drawing.Size(72, 24)
        Me.OptionTenDay.TabIndex = 6
        Me.OptionTenDay.Text = "10 Day"
        '
        'OptionScheduled
        '
        Me.OptionScheduled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionScheduled.Location = New System.Drawing.Point(8, 136)
        Me.OptionScheduled.Name = "OptionScheduled"
        Me.OptionScheduled.Size = New System.Drawing.Size(96, 24)
        Me.OptionScheduled.TabIndex = 16
        Me.OptionScheduled.Text = "Scheduled"
        '
        'OptionBuyNow
        '
        Me.OptionBuyNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionBuyNow.Location = New System.Drawing.Point(104, 16)
        Me.OptionBuyNow.Name = "OptionBuyNow"
        Me.OptionBuyNow.Size = New System.Drawing.Size(96, 24)
        Me.OptionBuyNow.TabIndex = 2
        Me.OptionBuyNow.Text = "Buy Now"
        Me.OptionBuyNow.Visible = False
        '
        'OptionBold
        '
        Me.OptionBold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionBold.Location = New System.Drawing.Point(104, 40)
        Me.OptionBold.Name = "OptionBold"
        Me.OptionBold.Size = New System.Drawing.Size(96, 24)
        Me.OptionBold.TabIndex = 5
        Me.OptionBold.Text = "Bold"
        '
        'OptionSubtitle
        '
        Me.OptionSubtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionSubtitle.Location = New System.Drawing.Point(200, 16)
        Me.OptionSubtitle.Name = "OptionSubtitle"
        Me.OptionSubtitle.Size = New System.Drawing.Size(72, 24)
        Me.OptionSubtitle.TabIndex = 3
        Me.OptionSubtitle.Text = "Subtitle"
        '
        'OptionDesigner
        '
        Me.OptionDesigner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionDesigner.Location = New System.Drawing.Point(104, 112)
        Me.OptionDesigner.Name = "OptionDesigner"
        Me.OptionDesigner.Size = New System.Drawing.Size(96, 24)
        Me.OptionDesigner.TabIndex = 14
        Me.OptionDesigner.Text = "List Designer"
        '
        'OptionGallery
        '
        Me.OptionGallery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGallery.Location = New System.Drawing.Point(8, 40)
        Me.OptionGallery.Name = "OptionGallery"
        Me.OptionGallery.Size = New System.Drawing.Size(64, 24)
        Me.OptionGallery.TabIndex = 4
        Me.OptionGallery.Text = "Gallery"
        '
        'CostGroup
        '
        Me.CostGroup.Controls.Add(Me.CostUnit)
        Me.CostGroup.Controls.Add(Me.Label12)
        Me.CostGroup.Controls.Add(Me.PictureBox3)
        Me.CostGroup.Controls.Add(Me.CostPacking)
        Me.CostGroup.Controls.Add(Me.Label6)
        Me.CostGroup.Controls.Add(Me.CostShipping)
        Me.CostGroup.Controls.Add(Me.CostShipping_Label)
        Me.CostGroup.Controls.Add(Me.Cost)
        Me.CostGroup.Controls.Add(Me.Label3)
        Me.CostGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostGroup.Location = New System.Drawing.Point(160, 64)
        Me.CostGroup.Name = "CostGroup"
        Me.CostGroup.Size = New System.Drawing.Size(144, 128)
        Me.CostGroup.TabIndex = 9
        Me.CostGroup.TabStop = False
        Me.CostGroup.Text = "Expenses"
        '
        'CostUnit
        '
        Me.CostUnit.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CostUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostUnit.Location = New System.Drawing.Point(72, 16)
        Me.CostUnit.Name = "CostUnit"
        Me.CostUnit.Size = New System.Drawing.Size(64, 20)
        Me.CostUnit.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Unit Cost"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(8, 88)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(128, 8)
        Me.PictureBox3.TabIndex = 32
        Me.PictureBox3.TabStop = False
        '
        'CostPacking
        '
        Me.CostPacking.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CostPacking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostPacking.Location = New System.Drawing.Point(72, 62)
        Me.CostPacking.Name = "CostPacking"
        Me.CostPacking.Size = New System.Drawing.Size(64, 20)
        Me.CostPacking.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Packing"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CostShipping
        '
        Me.CostShipping.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CostShipping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostShipping.Location = New System.Drawing.Point(72, 38)
        Me.CostShipping.Name = "CostShipping"
        Me.CostShipping.Size = New System.Drawing.Size(64, 20)
        Me.CostShipping.TabIndex = 1
        '
        'CostShipping_Label
        '
        Me.CostShipping_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostShipping_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CostShipping_Label.Location = New System.Drawing.Point(8, 38)
        Me.CostShipping_Label.Name = "CostShipping_Label"
        Me.CostShipping_Label.Size = New System.Drawing.Size(56, 24)
        Me.CostShipping_Label.TabIndex = 2
        Me.CostShipping_Label.Text = "Shipping"
        Me.CostShipping_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cost
        '
        Me.Cost.BackColor = System.Drawing.SystemColors.Window
        Me.Cost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cost.Enabled = False
        Me.Cost.Location = New System.Drawing.Point(72, 96)
        Me.Cost.Name = "Cost"
        Me.Cost.Size = New System.Drawing.Size(64, 20)
        Me.Cost.TabIndex = 7
        Me.Cost.Text = "0.00"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Total"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Reserve
        '
        Me.Reserve.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Reserve.Location = New System.Drawing.Point(232, 8)
        Me.Reserve.Name = "Reserve"
        Me.Reserve.Size = New System.Drawing.Size(64, 20)
        Me.Reserve.TabIndex = 1
        '
        'Reserve_Label
        '
        Me.Reserve_Label.Cursor = System.Windows.Forms.Cursors.PanEast
        Me.Reserve_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reserve_Label.ForeColor = System.Drawing.Color.Blue
        Me.Reserve_Label.Location = New System.Drawing.Point(168, 8)
        Me.Reserve_Label.Name = "Reserve_Label"
        Me.Reserve_Label.Size = New System.Drawing.Size(56, 24)
        Me.Reserve_Label.TabIndex = 2
        Me.Reserve_Label.Text = "Reserve"
        Me.Reserve_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartPrice_Label
        '
        Me.StartPrice_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartPrice_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StartPrice_Label.Location = New System.Drawing.Point(8, 8)
        Me.StartPrice_Label.Name = "StartPrice_Label"
        Me.StartPrice_Label.Size = New System.Drawing.Size(64, 24)
        Me.StartPrice_Label.TabIndex = 0
        Me.StartPrice_Label.Text = "Start Price"
        Me.StartPrice_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartPrice
        '
        Me.StartPrice.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.StartPrice.Location = New System.Drawing.Point(80, 8)
        Me.StartPrice.Name = "StartPrice"
        Me.StartPrice.Size = New System.Drawing.Size(64, 20)
        Me.StartPrice.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TabControl3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(312, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 352)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Profit / Loss"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabEbayPL)
        Me.TabControl3.Controls.Add(Me.TabYahooPL)
        Me.TabControl3.Controls.Add(Me.TabOverstockPL)
        Me.TabControl3.ItemSize = New System.Drawing.Size(48, 18)
        Me.TabControl3.Location = New System.Drawing.Point(8, 16)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(216, 328)
        Me.TabControl3.TabIndex = 0
        '
        'TabEbayPL
        '
        Me.TabEbayPL.Controls.Add(Me.btnBreakEven)
        Me.TabEbayPL.Controls.Add(Me.UseStore30DM)
        Me.TabEbayPL.Controls.Add(Me.EbayListingFeeWarning)
        Me.TabEbayPL.Controls.Add(Me.Label7)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Auction)
        Me.TabEbayPL.Controls.Add(Me.Label24)
        Me.TabEbayPL.Controls.Add(Me.PictureBox5)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Gross)
        Me.TabEbayPL.Controls.Add(Me.Label23)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Options)
        Me.TabEbayPL.Controls.Add(Me.Label19)
        Me.TabEbayPL.Controls.Add(Me.PictureBox2)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Income)
        Me.TabEbayPL.Controls.Add(Me.Label11)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Net)
        Me.TabEbayPL.Controls.Add(Me.Label10)
        Me.TabEbayPL.Controls.Add(Me.PictureBox1)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Expenses)
        Me.TabEbayPL.Controls.Add(Me.Label9)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Closing)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Payment)
        Me.TabEbayPL.Controls.Add(Me.eBaySoldLabel)
        Me.TabEbayPL.Controls.Add(Me.Fee_Ebay_Listing)
        Me.TabEbayPL.Controls.Add(Me.Panel1)
        Me.TabEbayPL.Controls.Add(Me.Label4)
        Me.TabEbayPL.Location = New System.Drawing.Point(4, 22)
        Me.TabEbayPL.Name = "TabEbayPL"
        Me.TabEbayPL.Size = New System.Drawing.Size(208, 302)
        Me.TabEbayPL.TabIndex = 0
        Me.TabEbayPL.Text = "eBay"
        Me.TabEbayPL.UseVisualStyleBackColor = True
        '
        'UseStore30DM
        '
        Me.UseStore30DM.AutoSize = True
        Me.UseStore30DM.Location = New System.Drawing.Point(3, 3)
        Me.UseStore30DM.Name = "UseStore30DM"
        Me.UseStore30DM.Size = New System.Drawing.Size(56, 17)
        Me.UseStore30DM.TabIndex = 53
        Me.UseStore30DM.Text = "Store"
        Me.UseStore30DM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EbayListingFeeWarning
        '
        Me.EbayListingFeeWarning.Image = CType(resources.GetObject("EbayListingFeeWarning.Image"), System.Drawing.Image)
        Me.EbayListingFeeWarning.Location = New System.Drawing.Point(178, 92)
        Me.EbayListingFeeWarning.Name = "EbayListingFeeWarning"
        Me.EbayListingFeeWarning.Size = New System.Drawing.Size(25, 25)
        Me.EbayListingFeeWarning.TabIndex = 52
        Me.EbayListingFeeWarning.TabStop = False
        Me.EbayListingFeeWarning.Visible = False
        '
        'Label7
        '
        Me.Label7.Cursor = System.Windows.Forms.Cursors.PanEast
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(24, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 23)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Payment Fee"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fee_Ebay_Auction
        '
        Me.Fee_Ebay_Auction.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Ebay_Auction.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Auction.Enabled = False
        Me.Fee_Ebay_Auction.Location = New System.Drawing.Point(112, 176)
        Me.Fee_Ebay_Auction.Name = "Fee_Ebay_Auction"
        Me.Fee_Ebay_Auction.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Auction.TabIndex = 45
        Me.Fee_Ebay_Auction.Text = "0.00"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Silver
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(64, 168)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox5.TabIndex = 43
        Me.PictureBox5.TabStop = False
        '
        'Fee_Ebay_Gross
        '
        Me.Fee_Ebay_Gross.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Fee_Ebay_Gross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Gross.Enabled = False
        Me.Fee_Ebay_Gross.Location = New System.Drawing.Point(112, 64)
        Me.Fee_Ebay_Gross.Name = "Fee_Ebay_Gross"
        Me.Fee_Ebay_Gross.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Gross.TabIndex = 41
        Me.Fee_Ebay_Gross.Text = "0.00"
        '
        'Fee_Ebay_Options
        '
        Me.Fee_Ebay_Options.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Ebay_Options.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Options.Enabled = False
        Me.Fee_Ebay_Options.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Ebay_Options.Location = New System.Drawing.Point(112, 120)
        Me.Fee_Ebay_Options.Name = "Fee_Ebay_Options"
        Me.Fee_Ebay_Options.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Options.TabIndex = 38
        Me.Fee_Ebay_Options.Text = "0.00"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(32, 120)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 23)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Option Fees"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(64, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
        '
        'Fee_Ebay_Income
        '
        Me.Fee_Ebay_Income.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Ebay_Income.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Income.Enabled = False
        Me.Fee_Ebay_Income.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Ebay_Income.Location = New System.Drawing.Point(112, 8)
        Me.Fee_Ebay_Income.Name = "Fee_Ebay_Income"
        Me.Fee_Ebay_Income.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Income.TabIndex = 3
        Me.Fee_Ebay_Income.Text = "0.00"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 23)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Income"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fee_Ebay_Net
        '
        Me.Fee_Ebay_Net.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Fee_Ebay_Net.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Net.Enabled = False
        Me.Fee_Ebay_Net.Location = New System.Drawing.Point(112, 248)
        Me.Fee_Ebay_Net.Name = "Fee_Ebay_Net"
        Me.Fee_Ebay_Net.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Net.TabIndex = 18
        Me.Fee_Ebay_Net.Text = "0.00"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(64, 240)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'Fee_Ebay_Expenses
        '
        Me.Fee_Ebay_Expenses.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Ebay_Expenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Expenses.Enabled = False
        Me.Fee_Ebay_Expenses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Ebay_Expenses.Location = New System.Drawing.Point(112, 32)
        Me.Fee_Ebay_Expenses.Name = "Fee_Ebay_Expenses"
        Me.Fee_Ebay_Expenses.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Expenses.TabIndex = 6
        Me.Fee_Ebay_Expenses.Text = "0.00"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 23)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "- Expense"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fee_Ebay_Closing
        '
        Me.Fee_Ebay_Closing.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Ebay_Closing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Closing.Enabled = False
        Me.Fee_Ebay_Closing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Ebay_Closing.Location = New System.Drawing.Point(112, 144)
        Me.Fee_Ebay_Closing.Name = "Fee_Ebay_Closing"
        Me.Fee_Ebay_Closing.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Closing.TabIndex = 12
        Me.Fee_Ebay_Closing.Text = "0.00"
        '
        'Fee_Ebay_Payment
        '
        Me.Fee_Ebay_Payment.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Ebay_Payment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Payment.Enabled = False
        Me.Fee_Ebay_Payment.Location = New System.Drawing.Point(112, 216)
        Me.Fee_Ebay_Payment.Name = "Fee_Ebay_Payment"
        Me.Fee_Ebay_Payment.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Payment.TabIndex = 15
        Me.Fee_Ebay_Payment.Text = "0.00"
        '
        'eBaySoldLabel
        '
        Me.eBaySoldLabel.BackColor = System.Drawing.Color.Silver
        Me.eBaySoldLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eBaySoldLabel.Location = New System.Drawing.Point(32, 144)
        Me.eBaySoldLabel.Name = "eBaySoldLabel"
        Me.eBaySoldLabel.Size = New System.Drawing.Size(72, 23)
        Me.eBaySoldLabel.TabIndex = 11
        Me.eBaySoldLabel.Text = "Closing Fee"
        Me.eBaySoldLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fee_Ebay_Listing
        '
        Me.Fee_Ebay_Listing.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Ebay_Listing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Ebay_Listing.Enabled = False
        Me.Fee_Ebay_Listing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Ebay_Listing.Location = New System.Drawing.Point(112, 96)
        Me.Fee_Ebay_Listing.Name = "Fee_Ebay_Listing"
        Me.Fee_Ebay_Listing.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Ebay_Listing.TabIndex = 9
        Me.Fee_Ebay_Listing.Text = "0.00"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Location = New System.Drawing.Point(24, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(152, 112)
        Me.Panel1.TabIndex = 47
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Silver
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 23)
        Me.Label51.TabIndex = 52
        Me.Label51.Text = "Listing Fee"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(40, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Listing Fee"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabYahooPL
        '
        Me.TabYahooPL.Controls.Add(Me.btnBreakEvenYA)
        Me.TabYahooPL.Controls.Add(Me.YahooListingFeeWarning)
        Me.TabYahooPL.Controls.Add(Me.Label55)
        Me.TabYahooPL.Controls.Add(Me.Label57)
        Me.TabYahooPL.Controls.Add(Me.PictureBox9)
        Me.TabYahooPL.Controls.Add(Me.Label58)
        Me.TabYahooPL.Controls.Add(Me.PictureBox10)
        Me.TabYahooPL.Controls.Add(Me.Label59)
        Me.TabYahooPL.Controls.Add(Me.YahooSoldLabel)
        Me.TabYahooPL.Controls.Add(Me.Label61)
        Me.TabYahooPL.Controls.Add(Me.PictureBox11)
        Me.TabYahooPL.Controls.Add(Me.Label62)
        Me.TabYahooPL.Controls.Add(Me.Label63)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Auction)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Gross)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Options)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Income)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Net)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Expenses)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Payment)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Closing)
        Me.TabYahooPL.Controls.Add(Me.Fee_Yahoo_Listing)
        Me.TabYahooPL.Controls.Add(Me.Panel3)
        Me.TabYahooPL.Location = New System.Drawing.Point(4, 22)
        Me.TabYahooPL.Name = "TabYahooPL"
        Me.TabYahooPL.Size = New System.Drawing.Size(208, 302)
        Me.TabYahooPL.TabIndex = 2
        Me.TabYahooPL.Text = "Yahoo"
        Me.TabYahooPL.UseVisualStyleBackColor = True
        '
        'YahooListingFeeWarning
        '
        Me.YahooListingFeeWarning.Image = CType(resources.GetObject("YahooListingFeeWarning.Image"), System.Drawing.Image)
        Me.YahooListingFeeWarning.Location = New System.Drawing.Point(178, 92)
        Me.YahooListingFeeWarning.Name = "YahooListingFeeWarning"
        Me.YahooListingFeeWarning.Size = New System.Drawing.Size(25, 25)
        Me.YahooListingFeeWarning.TabIndex = 86
        Me.YahooListingFeeWarning.TabStop = False
        Me.YahooListingFeeWarning.Visible = False
        '
        'Label55
        '
        Me.Label55.Cursor = System.Windows.Forms.Cursors.PanEast
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(24, 216)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 23)
        Me.Label55.TabIndex = 77
        Me.Label55.Text = "Payment Fee"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(64, 240)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox9.TabIndex = 85
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Silver
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(64, 168)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox10.TabIndex = 84
        Me.PictureBox10.TabStop = False
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Silver
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(32, 120)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(72, 23)
        Me.Label59.TabIndex = 71
        Me.Label59.Text = "Option Fees"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YahooSoldLabel
        '
        Me.YahooSoldLabel.BackColor = System.Drawing.Color.Silver
        Me.YahooSoldLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YahooSoldLabel.Location = New System.Drawing.Point(32, 144)
        Me.YahooSoldLabel.Name = "YahooSoldLabel"
        Me.YahooSoldLabel.Size = New System.Drawing.Size(72, 23)
        Me.YahooSoldLabel.TabIndex = 73
        Me.YahooSoldLabel.Text = "Closing Fee"
        Me.YahooSoldLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(64, 56)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox11.TabIndex = 83
        Me.PictureBox11.TabStop = False
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(48, 8)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(56, 23)
        Me.Label62.TabIndex = 63
        Me.Label62.Text = "Income"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(32, 32)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 23)
        Me.Label63.TabIndex = 65
        Me.Label63.Text = "- Expense"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fee_Yahoo_Auction
        '
        Me.Fee_Yahoo_Auction.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Yahoo_Auction.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Auction.Enabled = False
        Me.Fee_Yahoo_Auction.Location = New System.Drawing.Point(112, 176)
        Me.Fee_Yahoo_Auction.Name = "Fee_Yahoo_Auction"
        Me.Fee_Yahoo_Auction.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Auction.TabIndex = 76
        Me.Fee_Yahoo_Auction.Text = "0.00"
        '
        'Fee_Yahoo_Gross
        '
        Me.Fee_Yahoo_Gross.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Fee_Yahoo_Gross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Gross.Enabled = False
        Me.Fee_Yahoo_Gross.Location = New System.Drawing.Point(112, 64)
        Me.Fee_Yahoo_Gross.Name = "Fee_Yahoo_Gross"
        Me.Fee_Yahoo_Gross.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Gross.TabIndex = 68
        Me.Fee_Yahoo_Gross.Text = "0.00"
        '
        'Fee_Yahoo_Options
        '
        Me.Fee_Yahoo_Options.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Yahoo_Options.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Options.Enabled = False
        Me.Fee_Yahoo_Options.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Yahoo_Options.Location = New System.Drawing.Point(112, 120)
        Me.Fee_Yahoo_Options.Name = "Fee_Yahoo_Options"
        Me.Fee_Yahoo_Options.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Options.TabIndex = 72
        Me.Fee_Yahoo_Options.Text = "0.00"
        '
        'Fee_Yahoo_Income
        '
        Me.Fee_Yahoo_Income.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Yahoo_Income.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Income.Enabled = False
        Me.Fee_Yahoo_Income.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Yahoo_Income.Location = New System.Drawing.Point(112, 8)
        Me.Fee_Yahoo_Income.Name = "Fee_Yahoo_Income"
        Me.Fee_Yahoo_Income.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Income.TabIndex = 64
        Me.Fee_Yahoo_Income.Text = "0.00"
        '
        'Fee_Yahoo_Net
        '
        Me.Fee_Yahoo_Net.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Fee_Yahoo_Net.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Net.Enabled = False
        Me.Fee_Yahoo_Net.Location = New System.Drawing.Point(112, 248)
        Me.Fee_Yahoo_Net.Name = "Fee_Yahoo_Net"
        Me.Fee_Yahoo_Net.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Net.TabIndex = 80
        Me.Fee_Yahoo_Net.Text = "0.00"
        '
        'Fee_Yahoo_Expenses
        '
        Me.Fee_Yahoo_Expenses.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Yahoo_Expenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Expenses.Enabled = False
        Me.Fee_Yahoo_Expenses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Yahoo_Expenses.Location = New System.Drawing.Point(112, 32)
        Me.Fee_Yahoo_Expenses.Name = "Fee_Yahoo_Expenses"
        Me.Fee_Yahoo_Expenses.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Expenses.TabIndex = 66
        Me.Fee_Yahoo_Expenses.Text = "0.00"
        '
        'Fee_Yahoo_Payment
        '
        Me.Fee_Yahoo_Payment.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Yahoo_Payment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Payment.Enabled = False
        Me.Fee_Yahoo_Payment.Location = New System.Drawing.Point(112, 216)
        Me.Fee_Yahoo_Payment.Name = "Fee_Yahoo_Payment"
        Me.Fee_Yahoo_Payment.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Payment.TabIndex = 78
        Me.Fee_Yahoo_Payment.Text = "0.00"
        '
        'Fee_Yahoo_Closing
        '
        Me.Fee_Yahoo_Closing.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Yahoo_Closing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Closing.Enabled = False
        Me.Fee_Yahoo_Closing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Yahoo_Closing.Location = New System.Drawing.Point(112, 144)
        Me.Fee_Yahoo_Closing.Name = "Fee_Yahoo_Closing"
        Me.Fee_Yahoo_Closing.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Closing.TabIndex = 74
        Me.Fee_Yahoo_Closing.Text = "0.00"
        '
        'Fee_Yahoo_Listing
        '
        Me.Fee_Yahoo_Listing.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Yahoo_Listing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Yahoo_Listing.Enabled = False
        Me.Fee_Yahoo_Listing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Yahoo_Listing.Location = New System.Drawing.Point(112, 96)
        Me.Fee_Yahoo_Listing.Name = "Fee_Yahoo_Listing"
        Me.Fee_Yahoo_Listing.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Yahoo_Listing.TabIndex = 70
        Me.Fee_Yahoo_Listing.Text = "0.00"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.Label64)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(24, 88)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(152, 112)
        Me.Panel3.TabIndex = 69
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Silver
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(8, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(72, 23)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "Listing Fee"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabOverstockPL
        '
        Me.TabOverstockPL.Controls.Add(Me.btnBreakEvenOS)
        Me.TabOverstockPL.Controls.Add(Me.OverstockListingFeeWarning)
        Me.TabOverstockPL.Controls.Add(Me.Label48)
        Me.TabOverstockPL.Controls.Add(Me.Label50)
        Me.TabOverstockPL.Controls.Add(Me.PictureBox8)
        Me.TabOverstockPL.Controls.Add(Me.Label45)
        Me.TabOverstockPL.Controls.Add(Me.PictureBox7)
        Me.TabOverstockPL.Controls.Add(Me.Label46)
        Me.TabOverstockPL.Controls.Add(Me.OverstockSoldLabel)
        Me.TabOverstockPL.Controls.Add(Me.Label2)
        Me.TabOverstockPL.Controls.Add(Me.PictureBox6)
        Me.TabOverstockPL.Controls.Add(Me.Label43)
        Me.TabOverstockPL.Controls.Add(Me.Label44)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Auction)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Gross)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Options)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Income)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Net)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Expenses)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Payment)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Closing)
        Me.TabOverstockPL.Controls.Add(Me.Fee_Overstock_Listing)
        Me.TabOverstockPL.Controls.Add(Me.Panel2)
        Me.TabOverstockPL.Location = New System.Drawing.Point(4, 22)
        Me.TabOverstockPL.Name = "TabOverstockPL"
        Me.TabOverstockPL.Size = New System.Drawing.Size(208, 302)
        Me.TabOverstockPL.TabIndex = 1
        Me.TabOverstockPL.Text = "Overstock"
        Me.TabOverstockPL.UseVisualStyleBackColor = True
        '
        'OverstockListingFeeWarning
        '
        Me.OverstockListingFeeWarning.Image = CType(resources.GetObject("OverstockListingFeeWarning.Image"), System.Drawing.Image)
        Me.OverstockListingFeeWarning.Location = New System.Drawing.Point(178, 92)
        Me.OverstockListingFeeWarning.Name = "OverstockListingFeeWarning"
        Me.OverstockListingFeeWarning.Size = New System.Drawing.Size(25, 25)
        Me.OverstockListingFeeWarning.TabIndex = 63
        Me.OverstockListingFeeWarning.TabStop = False
        Me.OverstockListingFeeWarning.Visible = False
        '
        'Label48
        '
        Me.Label48.Cursor = System.Windows.Forms.Cursors.PanEast
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(24, 216)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 23)
        Me.Label48.TabIndex = 14
        Me.Label48.Text = "Payment Fee"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(64, 240)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox8.TabIndex = 62
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Silver
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(64, 168)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox7.TabIndex = 58
        Me.PictureBox7.TabStop = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Silver
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(32, 120)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 23)
        Me.Label46.TabIndex = 8
        Me.Label46.Text = "Option Fees"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OverstockSoldLabel
        '
        Me.OverstockSoldLabel.BackColor = System.Drawing.Color.Silver
        Me.OverstockSoldLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverstockSoldLabel.Location = New System.Drawing.Point(32, 144)
        Me.OverstockSoldLabel.Name = "OverstockSoldLabel"
        Me.OverstockSoldLabel.Size = New System.Drawing.Size(72, 23)
        Me.OverstockSoldLabel.TabIndex = 10
        Me.OverstockSoldLabel.Text = "Closing Fee"
        Me.OverstockSoldLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(64, 56)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(104, 8)
        Me.PictureBox6.TabIndex = 53
        Me.PictureBox6.TabStop = False
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(48, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(56, 23)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Income"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(32, 32)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 23)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "- Expense"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fee_Overstock_Auction
        '
        Me.Fee_Overstock_Auction.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Overstock_Auction.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Auction.Enabled = False
        Me.Fee_Overstock_Auction.Location = New System.Drawing.Point(112, 176)
        Me.Fee_Overstock_Auction.Name = "Fee_Overstock_Auction"
        Me.Fee_Overstock_Auction.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Auction.TabIndex = 13
        Me.Fee_Overstock_Auction.Text = "0.00"
        '
        'Fee_Overstock_Gross
        '
        Me.Fee_Overstock_Gross.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Fee_Overstock_Gross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Gross.Enabled = False
        Me.Fee_Overstock_Gross.Location = New System.Drawing.Point(112, 64)
        Me.Fee_Overstock_Gross.Name = "Fee_Overstock_Gross"
        Me.Fee_Overstock_Gross.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Gross.TabIndex = 5
        Me.Fee_Overstock_Gross.Text = "0.00"
        '
        'Fee_Overstock_Options
        '
        Me.Fee_Overstock_Options.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Overstock_Options.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Options.Enabled = False
        Me.Fee_Overstock_Options.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Overstock_Options.Location = New System.Drawing.Point(112, 120)
        Me.Fee_Overstock_Options.Name = "Fee_Overstock_Options"
        Me.Fee_Overstock_Options.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Options.TabIndex = 9
        Me.Fee_Overstock_Options.Text = "0.00"
        '
        'Fee_Overstock_Income
        '
        Me.Fee_Overstock_Income.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Overstock_Income.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Income.Enabled = False
        Me.Fee_Overstock_Income.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Overstock_Income.Location = New System.Drawing.Point(112, 8)
        Me.Fee_Overstock_Income.Name = "Fee_Overstock_Income"
        Me.Fee_Overstock_Income.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Income.TabIndex = 1
        Me.Fee_Overstock_Income.Text = "0.00"
        '
        'Fee_Overstock_Net
        '
        Me.Fee_Overstock_Net.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.Fee_Overstock_Net.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Net.Enabled = False
        Me.Fee_Overstock_Net.Location = New System.Drawing.Point(112, 248)
        Me.Fee_Overstock_Net.Name = "Fee_Overstock_Net"
        Me.Fee_Overstock_Net.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Net.TabIndex = 17
        Me.Fee_Overstock_Net.Text = "0.00"
        '
        'Fee_Overstock_Expenses
        '
        Me.Fee_Overstock_Expenses.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Overstock_Expenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Expenses.Enabled = False
        Me.Fee_Overstock_Expenses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Overstock_Expenses.Location = New System.Drawing.Point(112, 32)
        Me.Fee_Overstock_Expenses.Name = "Fee_Overstock_Expenses"
        Me.Fee_Overstock_Expenses.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Expenses.TabIndex = 3
        Me.Fee_Overstock_Expenses.Text = "0.00"
        '
        'Fee_Overstock_Payment
        '
        Me.Fee_Overstock_Payment.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Overstock_Payment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Payment.Enabled = False
        Me.Fee_Overstock_Payment.Location = New System.Drawing.Point(112, 216)
        Me.Fee_Overstock_Payment.Name = "Fee_Overstock_Payment"
        Me.Fee_Overstock_Payment.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Payment.TabIndex = 15
        Me.Fee_Overstock_Payment.Text = "0.00"
        '
        'Fee_Overstock_Closing
        '
        Me.Fee_Overstock_Closing.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Overstock_Closing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Closing.Enabled = False
        Me.Fee_Overstock_Closing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Overstock_Closing.Location = New System.Drawing.Point(112, 144)
        Me.Fee_Overstock_Closing.Name = "Fee_Overstock_Closing"
        Me.Fee_Overstock_Closing.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Closing.TabIndex = 11
        Me.Fee_Overstock_Closing.Text = "0.00"
        '
        'Fee_Overstock_Listing
        '
        Me.Fee_Overstock_Listing.BackColor = System.Drawing.SystemColors.Window
        Me.Fee_Overstock_Listing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fee_Overstock_Listing.Enabled = False
        Me.Fee_Overstock_Listing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fee_Overstock_Listing.Location = New System.Drawing.Point(112, 96)
        Me.Fee_Overstock_Listing.Name = "Fee_Overstock_Listing"
        Me.Fee_Overstock_Listing.Size = New System.Drawing.Size(56, 20)
        Me.Fee_Overstock_Listing.TabIndex = 7
        Me.Fee_Overstock_Listing.Text = "0.00"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(24, 88)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(152, 112)
        Me.Panel2.TabIndex = 6
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Silver
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 23)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Listing Fee"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Income_Insurance)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Soldfor)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.PictureBox4)
        Me.GroupBox2.Controls.Add(Me.Income_Shipping)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Income)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(144, 128)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Income"
        '
        'Income_Insurance
        '
        Me.Income_Insurance.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Income_Insurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Income_Insurance.Location = New System.Drawing.Point(72, 64)
        Me.Income_Insurance.Name = "Income_Insurance"
        Me.Income_Insurance.Size = New System.Drawing.Size(64, 20)
        Me.Income_Insurance.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 24)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Insurance"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Soldfor
        '
        Me.Soldfor.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Soldfor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soldfor.Location = New System.Drawing.Point(72, 16)
        Me.Soldfor.Name = "Soldfor"
        Me.Soldfor.Size = New System.Drawing.Size(64, 20)
        Me.Soldfor.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Sold For"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(8, 88)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(128, 8)
        Me.PictureBox4.TabIndex = 32
        Me.PictureBox4.TabStop = False
        '
        'Income_Shipping
        '
        Me.Income_Shipping.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Income_Shipping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Income_Shipping.Location = New System.Drawing.Point(72, 38)
        Me.Income_Shipping.Name = "Income_Shipping"
        Me.Income_Shipping.Size = New System.Drawing.Size(64, 20)
        Me.Income_Shipping.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 24)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Shipping"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Income
        '
        Me.Income.BackColor = System.Drawing.SystemColors.Window
        Me.Income.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Income.Enabled = False
        Me.Income.Location = New System.Drawing.Point(72, 96)
        Me.Income.Name = "Income"
        Me.Income.Size = New System.Drawing.Size(64, 20)
        Me.Income.TabIndex = 7
        Me.Income.Text = "0.00"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(8, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 24)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Total"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTitle
        '
        Me.LabelTitle.Location = New System.Drawing.Point(272, 368)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(32, 16)
        Me.LabelTitle.TabIndex = 15
        Me.LabelTitle.Text = "Title"
        '
        'Web_Tab
        '
        Me.Web_Tab.Controls.Add(Me.LinkLabel10)
        Me.Web_Tab.Controls.Add(Me.LinkLabel9)
        Me.Web_Tab.Controls.Add(Me.LinkLabel8)
        Me.Web_Tab.Controls.Add(Me.GroupBox6)
        Me.Web_Tab.Controls.Add(Me.LinkLabel7)
        Me.Web_Tab.Controls.Add(Me.GroupBox10)
        Me.Web_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Web_Tab.Name = "Web_Tab"
        Me.Web_Tab.Size = New System.Drawing.Size(552, 398)
        Me.Web_Tab.TabIndex = 2
        Me.Web_Tab.Text = "Websites"
        Me.Web_Tab.UseVisualStyleBackColor = True
        '
        'LinkLabel10
        '
        Me.LinkLabel10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel10.Location = New System.Drawing.Point(4, 77)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(79, 23)
        Me.LinkLabel10.TabIndex = 0
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Eyore Home"
        Me.LinkLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel9
        '
        Me.LinkLabel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel9.Location = New System.Drawing.Point(5, 54)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(75, 23)
        Me.LinkLabel9.TabIndex = 1
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Eyore Help"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel8
        '
        Me.LinkLabel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel8.Location = New System.Drawing.Point(5, 31)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(78, 23)
        Me.LinkLabel8.TabIndex = 3
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "My Overstock Listings"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LinkLabel2)
        Me.GroupBox6.Controls.Add(Me.LinkLabel19)
        Me.GroupBox6.Controls.Add(Me.LinkLabel18)
        Me.GroupBox6.Controls.Add(Me.LinkLabel17)
        Me.GroupBox6.Controls.Add(Me.LinkLabel3)
        Me.GroupBox6.Controls.Add(Me.LinkLabel6)
        Me.GroupBox6.Controls.Add(Me.LinkLabel4)
        Me.GroupBox6.Location = New System.Drawing.Point(99, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(133, 116)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Auction Related Sites"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.Location = New System.Drawing.Point(3, 66)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(48, 23)
        Me.LinkLabel2.TabIndex = 7
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Yahoo"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel19
        '
        Me.LinkLabel19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel19.Location = New System.Drawing.Point(91, 40)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(40, 23)
        Me.LinkLabel19.TabIndex = 6
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "Fees"
        Me.LinkLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel18
        '
        Me.LinkLabel18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel18.Location = New System.Drawing.Point(91, 16)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(40, 23)
        Me.LinkLabel18.TabIndex = 5
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "Fees"
        Me.LinkLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel17
        '
        Me.LinkLabel17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel17.Location = New System.Drawing.Point(3, 89)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(48, 23)
        Me.LinkLabel17.TabIndex = 4
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "Paypal"
        Me.LinkLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel3.Location = New System.Drawing.Point(3, 16)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(40, 23)
        Me.LinkLabel3.TabIndex = 1
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "eBay"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel6
        '
        Me.LinkLabel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel6.Location = New System.Drawing.Point(91, 89)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(40, 23)
        Me.LinkLabel6.TabIndex = 3
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Fees"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel4.Location = New System.Drawing.Point(3, 40)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(64, 23)
        Me.LinkLabel4.TabIndex = 2
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Overstock"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel7
        '
        Me.LinkLabel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel7.Location = New System.Drawing.Point(4, 8)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel7.TabIndex = 1
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "My eBay Listings"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.LinkLabel16)
        Me.GroupBox10.Controls.Add(Me.LinkLabel15)
        Me.GroupBox10.Controls.Add(Me.LinkLabel12)
        Me.GroupBox10.Controls.Add(Me.LinkLabel11)
        Me.GroupBox10.Controls.Add(Me.LinkLabel13)
        Me.GroupBox10.Controls.Add(Me.LinkLabel14)
        Me.GroupBox10.Location = New System.Drawing.Point(238, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(137, 93)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Packing and Shipping"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel16.Location = New System.Drawing.Point(101, 16)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(35, 24)
        Me.LinkLabel16.TabIndex = 1
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "Fees"
        Me.LinkLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel15
        '
        Me.LinkLabel15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel15.Location = New System.Drawing.Point(101, 40)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(35, 23)
        Me.LinkLabel15.TabIndex = 3
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Fees"
        Me.LinkLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel12
        '
        Me.LinkLabel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel12.Location = New System.Drawing.Point(101, 63)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(30, 23)
        Me.LinkLabel12.TabIndex = 5
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Fees"
        Me.LinkLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel11
        '
        Me.LinkLabel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel11.Location = New System.Drawing.Point(8, 39)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(81, 23)
        Me.LinkLabel11.TabIndex = 2
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "UPS"
        Me.LinkLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel13
        '
        Me.LinkLabel13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel13.Location = New System.Drawing.Point(8, 16)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(87, 23)
        Me.LinkLabel13.TabIndex = 0
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Federal Express"
        Me.LinkLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel14
        '
        Me.LinkLabel14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel14.Location = New System.Drawing.Point(8, 63)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(98, 23)
        Me.LinkLabel14.TabIndex = 4
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "US Postal Service"
        Me.LinkLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Settings_Tab
        '
        Me.Settings_Tab.Controls.Add(Me.GroupBox9)
        Me.Settings_Tab.Controls.Add(Me.GroupBox4)
        Me.Settings_Tab.Controls.Add(Me.Button1)
        Me.Settings_Tab.Controls.Add(Me.GroupBox3)
        Me.Settings_Tab.Controls.Add(Me.GroupBox12)
        Me.Settings_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Settings_Tab.Name = "Settings_Tab"
        Me.Settings_Tab.Size = New System.Drawing.Size(552, 398)
        Me.Settings_Tab.TabIndex = 1
        Me.Settings_Tab.Text = "Settings"
        Me.Settings_Tab.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.tbarOpacity)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.ButtonCloseSaveFile)
        Me.GroupBox9.Controls.Add(Me.CheckBoxSound)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.ButtonBrowse)
        Me.GroupBox9.Controls.Add(Me.SaveFileName)
        Me.GroupBox9.Controls.Add(Me.LabelSaveFile)
        Me.GroupBox9.Controls.Add(Me.ZeroWhenReserveMissed)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(536, 136)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Behaviour"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(296, 96)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(72, 23)
        Me.Label69.TabIndex = 9
        Me.Label69.Text = "Ghost Level"
        '
        'tbarOpacity
        '
        Me.tbarOpacity.BackColor = System.Drawing.SystemColors.Window
        Me.tbarOpacity.Location = New System.Drawing.Point(368, 88)
        Me.tbarOpacity.Maximum = 90
        Me.tbarOpacity.Minimum = 20
        Me.tbarOpacity.Name = "tbarOpacity"
        Me.tbarOpacity.Size = New System.Drawing.Size(104, 45)
        Me.tbarOpacity.TabIndex = 8
        Me.tbarOpacity.TickFrequency = 10
        Me.tbarOpacity.Value = CType(AppReader.GetValue("tbarOpacity.Value", GetType(System.Int32)), Integer)
        '
        'Label42
        '
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(296, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(168, 16)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "General Settings"
        '
        'CheckBoxSound
        '
        Me.CheckBoxSound.Checked = CType(AppReader.GetValue("CheckBoxSound.Checked", GetType(System.Boolean)), Boolean)
        Me.CheckBoxSound.Location = New System.Drawing.Point(296, 64)
        Me.CheckBoxSound.Name = "CheckBoxSound"
        Me.CheckBoxSound.Size = New System.Drawing.Size(112, 24)
        Me.CheckBoxSound.TabIndex = 5
        Me.CheckBoxSound.Text = "Sounds Enabled"
        '
        'Label1
        '
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Calculations Recorded To"
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Location = New System.Drawing.Point(72, 72)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(75, 23)
        Me.ButtonBrowse.TabIndex = 4
        Me.ButtonBrowse.Text = "Browse..."
        '
        'SaveFileName
        '
        Me.SaveFileName.Location = New System.Drawing.Point(72, 40)
        Me.SaveFileName.Name = "SaveFileName"
        Me.SaveFileName.Size = New System.Drawing.Size(208, 20)
        Me.SaveFileName.TabIndex = 3
        Me.SaveFileName.Text = CType(AppReader.GetValue("SaveFileName.Text", GetType(System.String)), String)
        '
        'LabelSaveFile
        '
        Me.LabelSaveFile.Location = New System.Drawing.Point(8, 40)
        Me.LabelSaveFile.Name = "LabelSaveFile"
        Me.LabelSaveFile.Size = New System.Drawing.Size(72, 16)
        Me.LabelSaveFile.TabIndex = 2
        Me.LabelSaveFile.Text = "File Name:"
        '
        'ZeroWhenReserveMissed
        '
        Me.ZeroWhenReserveMissed.Checked = CType(AppReader.GetValue("ZeroWhenReserveMissed.Checked", GetType(System.Boolean)), Boolean)
        Me.ZeroWhenReserveMissed.Location = New System.Drawing.Point(296, 32)
        Me.ZeroWhenReserveMissed.Name = "ZeroWhenReserveMissed"
        Me.ZeroWhenReserveMissed.Size = New System.Drawing.Size(192, 32)
        Me.ZeroWhenReserveMissed.TabIndex = 0
        Me.ZeroWhenReserveMissed.Text = "Zero closing and payment fee when reserve not met."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TabControl5)
        Me.GroupBox4.Location = New System.Drawing.Point(240, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(304, 144)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Auction Sites"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.tabEbaySettings)
        Me.TabControl5.Controls.Add(Me.tabYahooSettings)
        Me.TabControl5.Controls.Add(Me.tabOverstockSettings)
        Me.TabControl5.Location = New System.Drawing.Point(8, 16)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(288, 120)
        Me.TabControl5.TabIndex = 0
        '
        'tabEbaySettings
        '
        Me.tabEbaySettings.Controls.Add(Me.UseStore120D)
        Me.tabEbaySettings.Controls.Add(Me.UseStore90D)
        Me.tabEbaySettings.Controls.Add(Me.UseStore60D)
        Me.tabEbaySettings.Controls.Add(Me.UseStore30D)
        Me.tabEbaySettings.Controls.Add(Me.Label31)
        Me.tabEbaySettings.Controls.Add(Me.Label21)
        Me.tabEbaySettings.Controls.Add(Me.eBayUserID)
        Me.tabEbaySettings.Location = New System.Drawing.Point(4, 22)
        Me.tabEbaySettings.Name = "tabEbaySettings"
        Me.tabEbaySettings.Size = New System.Drawing.Size(280, 94)
        Me.tabEbaySettings.TabIndex = 0
        Me.tabEbaySettings.Text = "eBay"
        Me.tabEbaySettings.UseVisualStyleBackColor = True
        '
        'UseStore120D
        '
        Me.UseStore120D.Checked = CType(AppReader.GetValue("UseStore120D.Checked", GetType(System.Boolean)), Boolean)
        Me.UseStore120D.Location = New System.Drawing.Point(200, 32)
        Me.UseStore120D.Name = "UseStore120D"
        Me.UseStore120D.Size = New System.Drawing.Size(48, 24)
        Me.UseStore120D.TabIndex = 21
        Me.UseStore120D.Text = "120d"
        '
        'UseStore90D
        '
        Me.UseStore90D.Checked = CType(AppReader.GetValue("UseStore90D.Checked", GetType(System.Boolean)), Boolean)
        Me.UseStore90D.Location = New System.Drawing.Point(160, 32)
        Me.UseStore90D.Name = "UseStore90D"
        Me.UseStore90D.Size = New System.Drawing.Size(48, 24)
        Me.UseStore90D.TabIndex = 20
        Me.UseStore90D.Text = "90d"
        '
        'UseStore60D
        '
        Me.UseStore60D.Checked = CType(AppReader.GetValue("UseStore60D.Checked", GetType(System.Boolean)), Boolean)
        Me.UseStore60D.Location = New System.Drawing.Point(120, 32)
        Me.UseStore60D.Name = "UseStore60D"
        Me.UseStore60D.Size = New System.Drawing.Size(48, 24)
        Me.UseStore60D.TabIndex = 19
        Me.UseStore60D.Text = "60d"
        '
        'UseStore30D
        '
        Me.UseStore30D.Checked = CType(AppReader.GetValue("UseStore30D.Checked", GetType(System.Boolean)), Boolean)
        Me.UseStore30D.Location = New System.Drawing.Point(80, 32)
        Me.UseStore30D.Name = "UseStore30D"
        Me.UseStore30D.Size = New System.Drawing.Size(48, 24)
        Me.UseStore30D.TabIndex = 18
        Me.UseStore30D.Text = "30d"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 23)
        Me.Label31.TabIndex = 17
        Me.Label31.Text = "Store Fees"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 23)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "User ID"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'eBayUserID
        '
        Me.eBayUserID.Location = New System.Drawing.Point(80, 8)
        Me.eBayUserID.Name = "eBayUserID"
        Me.eBayUserID.Size = New System.Drawing.Size(168, 20)
        Me.eBayUserID.TabIndex = 16
        Me.eBayUserID.Text = CType(AppReader.GetValue("eBayUserID.Text", GetType(System.String)), String)
        '
        'tabYahooSettings
        '
        Me.tabYahooSettings.Controls.Add(Me.Label28)
        Me.tabYahooSettings.Controls.Add(Me.YahooUserID)
        Me.tabYahooSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabYahooSettings.Name = "tabYahooSettings"
        Me.tabYahooSettings.Size = New System.Drawing.Size(280, 94)
        Me.tabYahooSettings.TabIndex = 2
        Me.tabYahooSettings.Text = "Yahoo"
        Me.tabYahooSettings.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 23)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "User ID"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YahooUserID
        '
        Me.YahooUserID.Location = New System.Drawing.Point(80, 8)
        Me.YahooUserID.Name = "YahooUserID"
        Me.YahooUserID.Size = New System.Drawing.Size(168, 20)
        Me.YahooUserID.TabIndex = 28
        Me.YahooUserID.Text = CType(AppReader.GetValue("YahooUserID.Text", GetType(System.String)), String)
        '
        'tabOverstockSettings
        '
        Me.tabOverstockSettings.Controls.Add(Me.Label27)
        Me.tabOverstockSettings.Controls.Add(Me.Label26)
        Me.tabOverstockSettings.Controls.Add(Me.OverstockUserID)
        Me.tabOverstockSettings.Controls.Add(Me.ClubOGoldMember)
        Me.tabOverstockSettings.Controls.Add(Me.ClubOMember)
        Me.tabOverstockSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabOverstockSettings.Name = "tabOverstockSettings"
        Me.tabOverstockSettings.Size = New System.Drawing.Size(280, 94)
        Me.tabOverstockSettings.TabIndex = 1
        Me.tabOverstockSettings.Text = "Overstock"
        Me.tabOverstockSettings.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 23)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "Club O"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 23)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "User ID"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OverstockUserID
        '
        Me.OverstockUserID.Location = New System.Drawing.Point(80, 8)
        Me.OverstockUserID.Name = "OverstockUserID"
        Me.OverstockUserID.Size = New System.Drawing.Size(168, 20)
        Me.OverstockUserID.TabIndex = 26
        Me.OverstockUserID.Text = CType(AppReader.GetValue("OverstockUserID.Text", GetType(System.String)), String)
        '
        'ClubOGoldMember
        '
        Me.ClubOGoldMember.Checked = CType(AppReader.GetValue("ClubOGoldMember.Checked", GetType(System.Boolean)), Boolean)
        Me.ClubOGoldMember.Location = New System.Drawing.Point(176, 32)
        Me.ClubOGoldMember.Name = "ClubOGoldMember"
        Me.ClubOGoldMember.Size = New System.Drawing.Size(80, 24)
        Me.ClubOGoldMember.TabIndex = 24
        Me.ClubOGoldMember.Text = "Gold (10%)"
        '
        'ClubOMember
        '
        Me.ClubOMember.Checked = CType(AppReader.GetValue("ClubOMember.Checked", GetType(System.Boolean)), Boolean)
        Me.ClubOMember.Location = New System.Drawing.Point(80, 32)
        Me.ClubOMember.Name = "ClubOMember"
        Me.ClubOMember.Size = New System.Drawing.Size(96, 24)
        Me.ClubOMember.TabIndex = 23
        Me.ClubOMember.Text = "Standard (5%)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(472, 368)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Save"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PaymentPerXactionFee)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.LinkLabel5)
        Me.GroupBox3.Controls.Add(Me.PayPalSRate)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.UsePaypalMRate)
        Me.GroupBox3.Controls.Add(Me.PaypalMRate)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(224, 144)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Payment Fees"
        '
        'PaymentPerXactionFee
        '
        Me.PaymentPerXactionFee.Location = New System.Drawing.Point(144, 88)
        Me.PaymentPerXactionFee.Name = "PaymentPerXactionFee"
        Me.PaymentPerXactionFee.Size = New System.Drawing.Size(40, 20)
        Me.PaymentPerXactionFee.TabIndex = 6
        Me.PaymentPerXactionFee.Text = CType(AppReader.GetValue("PaymentPerXactionFee.Text", GetType(System.String)), String)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 23)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "+ per transaction fee"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel5.Location = New System.Drawing.Point(8, 112)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(168, 23)
        Me.LinkLabel5.TabIndex = 7
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Paypal Fee Schedule"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PayPalSRate
        '
        Me.PayPalSRate.Location = New System.Drawing.Point(144, 64)
        Me.PayPalSRate.Name = "PayPalSRate"
        Me.PayPalSRate.Size = New System.Drawing.Size(40, 20)
        Me.PayPalSRate.TabIndex = 4
        Me.PayPalSRate.Text = CType(AppReader.GetValue("PayPalSRate.Text", GetType(System.String)), String)
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(168, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "My default processing fee is ..."
        '
        'UsePaypalMRate
        '
        Me.UsePaypalMRate.Checked = CType(AppReader.GetValue("UsePaypalMRate.Checked", GetType(System.Boolean)), Boolean)
        Me.UsePaypalMRate.Location = New System.Drawing.Point(24, 40)
        Me.UsePaypalMRate.Name = "UsePaypalMRate"
        Me.UsePaypalMRate.Size = New System.Drawing.Size(120, 24)
        Me.UsePaypalMRate.TabIndex = 1
        Me.UsePaypalMRate.Text = "Use merchant rate"
        '
        'PaypalMRate
        '
        Me.PaypalMRate.Location = New System.Drawing.Point(144, 40)
        Me.PaypalMRate.Name = "PaypalMRate"
        Me.PaypalMRate.Size = New System.Drawing.Size(40, 20)
        Me.PaypalMRate.TabIndex = 2
        Me.PaypalMRate.Text = CType(AppReader.GetValue("PaypalMRate.Text", GetType(System.String)), String)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 23)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "standard rate"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label41)
        Me.GroupBox12.Controls.Add(Me.LicenseProductID)
        Me.GroupBox12.Controls.Add(Me.LabelEmail)
        Me.GroupBox12.Controls.Add(Me.LicenseEmail)
        Me.GroupBox12.Controls.Add(Me.LicenseBinDrop)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(8, 304)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(328, 88)
        Me.GroupBox12.TabIndex = 7
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "License Info"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 23)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Product ID"
        '
        'LicenseProductID
        '
        Me.LicenseProductID.BackColor = System.Drawing.Color.LightSalmon
        Me.LicenseProductID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LicenseProductID.Enabled = False
        Me.LicenseProductID.Location = New System.Drawing.Point(72, 48)
        Me.LicenseProductID.Name = "LicenseProductID"
        Me.LicenseProductID.Size = New System.Drawing.Size(184, 20)
        Me.LicenseProductID.TabIndex = 2
        Me.LicenseProductID.Text = "EYORE-STD-2.0"
        '
        'LabelEmail
        '
        Me.LabelEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEmail.Location = New System.Drawing.Point(32, 24)
        Me.LabelEmail.Name = "LabelEmail"
        Me.LabelEmail.Size = New System.Drawing.Size(40, 23)
        Me.LabelEmail.TabIndex = 1
        Me.LabelEmail.Text = "Email"
        '
        'LicenseEmail
        '
        Me.LicenseEmail.BackColor = System.Drawing.Color.LightSalmon
        Me.LicenseEmail.Location = New System.Drawing.Point(72, 24)
        Me.LicenseEmail.Name = "LicenseEmail"
        Me.LicenseEmail.Size = New System.Drawing.Size(184, 20)
        Me.LicenseEmail.TabIndex = 0
        Me.LicenseEmail.Text = CType(AppReader.GetValue("LicenseEmail.Text", GetType(System.String)), String)
        '
        'LicenseBinDrop
        '
        Me.LicenseBinDrop.AllowDrop = True
        Me.LicenseBinDrop.BackgroundImage = CType(resources.GetObject("LicenseBinDrop.BackgroundImage"), System.Drawing.Image)
        Me.LicenseBinDrop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LicenseBinDrop.Controls.Add(Me.LicenseBinFlag)
        Me.LicenseBinDrop.Location = New System.Drawing.Point(263, 16)
        Me.LicenseBinDrop.Name = "LicenseBinDrop"
        Me.LicenseBinDrop.Size = New System.Drawing.Size(56, 50)
        Me.LicenseBinDrop.TabIndex = 8
        '
        'LicenseBinFlag
        '
        Me.LicenseBinFlag.Image = CType(resources.GetObject("LicenseBinFlag.Image"), System.Drawing.Image)
        Me.LicenseBinFlag.Location = New System.Drawing.Point(0, 0)
        Me.LicenseBinFlag.Name = "LicenseBinFlag"
        Me.LicenseBinFlag.Size = New System.Drawing.Size(56, 50)
        Me.LicenseBinFlag.TabIndex = 4
        Me.LicenseBinFlag.TabStop = False
        '
        'Rate_Tab
        '
        Me.Rate_Tab.Controls.Add(Me.TabControl2)
        Me.Rate_Tab.Controls.Add(Me.Button2)
        Me.Rate_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Rate_Tab.Name = "Rate_Tab"
        Me.Rate_Tab.Size = New System.Drawing.Size(552, 398)
        Me.Rate_Tab.TabIndex = 3
        Me.Rate_Tab.Text = "Rate Schedule"
        Me.Rate_Tab.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.Tab_eBayRates)
        Me.TabControl2.Controls.Add(Me.Tab_YahooRates)
        Me.TabControl2.Controls.Add(Me.Tab_OverstockRates)
        Me.TabControl2.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControl2.Location = New System.Drawing.Point(16, 8)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(528, 352)
        Me.TabControl2.TabIndex = 2
        '
        'Tab_eBayRates
        '
        Me.Tab_eBayRates.BackColor = System.Drawing.Color.Transparent
        Me.Tab_eBayRates.Controls.Add(Me.GroupBox11)
        Me.Tab_eBayRates.Controls.Add(Me.ebayOptionRateGroup)
        Me.Tab_eBayRates.Controls.Add(Me.Button3)
        Me.Tab_eBayRates.Controls.Add(Me.Label34)
        Me.Tab_eBayRates.Controls.Add(Me.RateEbayLevel7)
        Me.Tab_eBayRates.Controls.Add(Me.RateEbayLevel6)
        Me.Tab_eBayRates.Controls.Add(Me.StartEbayLevel6)
        Me.Tab_eBayRates.Controls.Add(Me.RateEbayLevel5)
        Me.Tab_eBayRates.Controls.Add(Me.StartEbayLevel5)
        Me.Tab_eBayRates.Controls.Add(Me.RateEbayLevel4)
        Me.Tab_eBayRates.Controls.Add(Me.StartEbayLevel4)
        Me.Tab_eBayRates.Controls.Add(Me.RateEbayLevel3)
        Me.Tab_eBayRates.Controls.Add(Me.StartEbayLevel3)
        Me.Tab_eBayRates.Controls.Add(Me.RateEbayLevel2)
        Me.Tab_eBayRates.Controls.Add(Me.StartEbayLevel2)
        Me.Tab_eBayRates.Controls.Add(Me.ButtonRateEbayReset)
        Me.Tab_eBayRates.Controls.Add(Me.Label33)
        Me.Tab_eBayRates.Controls.Add(Me.Label32)
        Me.Tab_eBayRates.Controls.Add(Me.RateEbayLevel1)
        Me.Tab_eBayRates.Controls.Add(Me.StartEbayLevel1)
        Me.Tab_eBayRates.Location = New System.Drawing.Point(4, 22)
        Me.Tab_eBayRates.Name = "Tab_eBayRates"
        Me.Tab_eBayRates.Size = New System.Drawing.Size(520, 326)
        Me.Tab_eBayRates.TabIndex = 0
        Me.Tab_eBayRates.Text = "eBay"
        Me.Tab_eBayRates.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CloseStorePctEbayLevel3)
        Me.GroupBox11.Controls.Add(Me.CloseStorePctEbayLevel2)
        Me.GroupBox11.Controls.Add(Me.CloseStorePctEbayLevel1)
        Me.GroupBox11.Controls.Add(Me.Label78)
        Me.GroupBox11.Controls.Add(Me.Label77)
        Me.GroupBox11.Controls.Add(Me.Label76)
        Me.GroupBox11.Controls.Add(Me.ClosePctEbayLevel3)
        Me.GroupBox11.Controls.Add(Me.ClosePctEbayLevel2)
        Me.GroupBox11.Controls.Add(Me.CloseEbayLevel2)
        Me.GroupBox11.Controls.Add(Me.ClosePctEbayLevel1)
        Me.GroupBox11.Controls.Add(Me.CloseEbayLevel1)
        Me.GroupBox11.Controls.Add(Me.Label75)
        Me.GroupBox11.Controls.Add(Me.Label53)
        Me.GroupBox11.Location = New System.Drawing.Point(328, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(176, 240)
        Me.GroupBox11.TabIndex = 18
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Closing Fees"
        '
        'CloseStorePctEbayLevel3
        '
        Me.CloseStorePctEbayLevel3.Location = New System.Drawing.Point(128, 104)
        Me.CloseStorePctEbayLevel3.Name = "CloseStorePctEbayLevel3"
        Me.CloseStorePctEbayLevel3.Size = New System.Drawing.Size(40, 20)
        Me.CloseStorePctEbayLevel3.TabIndex = 18
        Me.CloseStorePctEbayLevel3.Text = CType(AppReader.GetValue("CloseStorePctEbayLevel3.Text", GetType(System.String)), String)
        '
        'CloseStorePctEbayLevel2
        '
        Me.CloseStorePctEbayLevel2.Location = New System.Drawing.Point(128, 80)
        Me.CloseStorePctEbayLevel2.Name = "CloseStorePctEbayLevel2"
        Me.CloseStorePctEbayLevel2.Size = New System.Drawing.Size(40, 20)
        Me.CloseStorePctEbayLevel2.TabIndex = 17
        Me.CloseStorePctEbayLevel2.Text = CType(AppReader.GetValue("CloseStorePctEbayLevel2.Text", GetType(System.String)), String)
        '
        'CloseStorePctEbayLevel1
        '
        Me.CloseStorePctEbayLevel1.Location = New System.Drawing.Point(128, 56)
        Me.CloseStorePctEbayLevel1.Name = "CloseStorePctEbayLevel1"
        Me.CloseStorePctEbayLevel1.Size = New System.Drawing.Size(40, 20)
        Me.CloseStorePctEbayLevel1.TabIndex = 16
        Me.CloseStorePctEbayLevel1.Text = CType(AppReader.GetValue("CloseStorePctEbayLevel1.Text", GetType(System.String)), String)
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(128, 32)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(32, 16)
        Me.Label78.TabIndex = 15
        Me.Label78.Text = "Store"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(80, 32)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(48, 16)
        Me.Label77.TabIndex = 14
        Me.Label77.Text = "Auction"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(16, 104)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 23)
        Me.Label76.TabIndex = 13
        Me.Label76.Text = "All others..."
        '
        'ClosePctEbayLevel3
        '
        Me.ClosePctEbayLevel3.Location = New System.Drawing.Point(80, 104)
        Me.ClosePctEbayLevel3.Name = "ClosePctEbayLevel3"
        Me.ClosePctEbayLevel3.Size = New System.Drawing.Size(40, 20)
        Me.ClosePctEbayLevel3.TabIndex = 8
        Me.ClosePctEbayLevel3.Text = CType(AppReader.GetValue("ClosePctEbayLevel3.Text", GetType(System.String)), String)
        '
        'ClosePctEbayLevel2
        '
        Me.ClosePctEbayLevel2.Location = New System.Drawing.Point(80, 80)
        Me.ClosePctEbayLevel2.Name = "ClosePctEbayLevel2"
        Me.ClosePctEbayLevel2.Size = New System.Drawing.Size(40, 20)
        Me.ClosePctEbayLevel2.TabIndex = 6
        Me.ClosePctEbayLevel2.Text = CType(AppReader.GetValue("ClosePctEbayLevel2.Text", GetType(System.String)), String)
        '
        'CloseEbayLevel2
        '
        Me.CloseEbayLevel2.Location = New System.Drawing.Point(16, 80)
        Me.CloseEbayLevel2.Name = "CloseEbayLevel2"
        Me.CloseEbayLevel2.Size = New System.Drawing.Size(56, 20)
        Me.CloseEbayLevel2.TabIndex = 5
        Me.CloseEbayLevel2.Text = CType(AppReader.GetValue("CloseEbayLevel2.Text", GetType(System.String)), String)
        '
        'ClosePctEbayLevel1
        '
        Me.ClosePctEbayLevel1.Location = New System.Drawing.Point(80, 56)
        Me.ClosePctEbayLevel1.Name = "ClosePctEbayLevel1"
        Me.ClosePctEbayLevel1.Size = New System.Drawing.Size(40, 20)
        Me.ClosePctEbayLevel1.TabIndex = 4
        Me.ClosePctEbayLevel1.Text = CType(AppReader.GetValue("ClosePctEbayLevel1.Text", GetType(System.String)), String)
        '
        'CloseEbayLevel1
        '
        Me.CloseEbayLevel1.Location = New System.Drawing.Point(16, 56)
        Me.CloseEbayLevel1.Name = "CloseEbayLevel1"
        Me.CloseEbayLevel1.Size = New System.Drawing.Size(56, 20)
        Me.CloseEbayLevel1.TabIndex = 3
        Me.CloseEbayLevel1.Text = CType(AppReader.GetValue("CloseEbayLevel1.Text", GetType(System.String)), String)
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(120, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(32, 16)
        Me.Label75.TabIndex = 2
        Me.Label75.Text = "%"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(64, 24)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "Sold For at or below"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ebayOptionRateGroup
        '
        Me.ebayOptionRateGroup.Controls.Add(Me.Label73)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionTenDayRate)
        Me.ebayOptionRateGroup.Controls.Add(Me.Label72)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBoldRateST)
        Me.ebayOptionRateGroup.Controls.Add(Me.Label71)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBoldRate)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBINRate4)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBINLvl3)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBINRate3)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBINLvl2)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBINRate2)
        Me.ebayOptionRateGroup.Controls.Add(Me.Label67)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBINLvl1)
        Me.ebayOptionRateGroup.Controls.Add(Me.Label70)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionBINRate1)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionGalleryRateST)
        Me.ebayOptionRateGroup.Controls.Add(Me.Label66)
        Me.ebayOptionRateGroup.Controls.Add(Me.Label65)
        Me.ebayOptionRateGroup.Controls.Add(Me.Label60)
        Me.ebayOptionRateGroup.Controls.Add(Me.ebayOptionGalleryRate)
        Me.ebayOptionRateGroup.Location = New System.Drawing.Point(144, 8)
        Me.ebayOptionRateGroup.Name = "ebayOptionRateGroup"
        Me.ebayOptionRateGroup.Size = New System.Drawing.Size(168, 240)
        Me.ebayOptionRateGroup.TabIndex = 13
        Me.ebayOptionRateGroup.TabStop = False
        Me.ebayOptionRateGroup.Text = "Option Fees"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(8, 80)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(44, 23)
        Me.Label73.TabIndex = 36
        Me.Label73.Text = "10 Day"
        '
        'ebayOptionTenDayRate
        '
        Me.ebayOptionTenDayRate.Location = New System.Drawing.Point(72, 80)
        Me.ebayOptionTenDayRate.Name = "ebayOptionTenDayRate"
        Me.ebayOptionTenDayRate.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionTenDayRate.TabIndex = 35
        Me.ebayOptionTenDayRate.Text = "0.40"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(56, 208)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(64, 23)
        Me.Label72.TabIndex = 14
        Me.Label72.Text = "All others..."
        '
        'ebayOptionBoldRateST
        '
        Me.ebayOptionBoldRateST.Location = New System.Drawing.Point(120, 56)
        Me.ebayOptionBoldRateST.Name = "ebayOptionBoldRateST"
        Me.ebayOptionBoldRateST.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBoldRateST.TabIndex = 5
        Me.ebayOptionBoldRateST.Text = "1.00"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(8, 56)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(44, 23)
        Me.Label71.TabIndex = 34
        Me.Label71.Text = "Bold"
        '
        'ebayOptionBoldRate
        '
        Me.ebayOptionBoldRate.Location = New System.Drawing.Point(72, 56)
        Me.ebayOptionBoldRate.Name = "ebayOptionBoldRate"
        Me.ebayOptionBoldRate.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBoldRate.TabIndex = 4
        Me.ebayOptionBoldRate.Text = "1.00"
        '
        'ebayOptionBINRate4
        '
        Me.ebayOptionBINRate4.Location = New System.Drawing.Point(120, 208)
        Me.ebayOptionBINRate4.Name = "ebayOptionBINRate4"
        Me.ebayOptionBINRate4.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBINRate4.TabIndex = 15
        Me.ebayOptionBINRate4.Text = "0.25"
        '
        'ebayOptionBINLvl3
        '
        Me.ebayOptionBINLvl3.Location = New System.Drawing.Point(72, 184)
        Me.ebayOptionBINLvl3.Name = "ebayOptionBINLvl3"
        Me.ebayOptionBINLvl3.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBINLvl3.TabIndex = 11
        Me.ebayOptionBINLvl3.Text = "49.99"
        '
        'ebayOptionBINRate3
        '
        Me.ebayOptionBINRate3.Location = New System.Drawing.Point(120, 184)
        Me.ebayOptionBINRate3.Name = "ebayOptionBINRate3"
        Me.ebayOptionBINRate3.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBINRate3.TabIndex = 12
        Me.ebayOptionBINRate3.Text = "0.20"
        '
        'ebayOptionBINLvl2
        '
        Me.ebayOptionBINLvl2.Location = New System.Drawing.Point(72, 160)
        Me.ebayOptionBINLvl2.Name = "ebayOptionBINLvl2"
        Me.ebayOptionBINLvl2.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBINLvl2.TabIndex = 8
        Me.ebayOptionBINLvl2.Text = "24.99"
        '
        'ebayOptionBINRate2
        '
        Me.ebayOptionBINRate2.Location = New System.Drawing.Point(120, 160)
        Me.ebayOptionBINRate2.Name = "ebayOptionBINRate2"
        Me.ebayOptionBINRate2.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBINRate2.TabIndex = 9
        Me.ebayOptionBINRate2.Text = "0.10"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(120, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(40, 16)
        Me.Label67.TabIndex = 26
        Me.Label67.Text = "Fee"
        '
        'ebayOptionBINLvl1
        '
        Me.ebayOptionBINLvl1.Location = New System.Drawing.Point(72, 136)
        Me.ebayOptionBINLvl1.Name = "ebayOptionBINLvl1"
        Me.ebayOptionBINLvl1.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBINLvl1.TabIndex = 7
        Me.ebayOptionBINLvl1.Text = "9.99"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(8, 120)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(112, 16)
        Me.Label70.TabIndex = 24
        Me.Label70.Text = "BIN Price at or below"
        '
        'ebayOptionBINRate1
        '
        Me.ebayOptionBINRate1.Location = New System.Drawing.Point(120, 136)
        Me.ebayOptionBINRate1.Name = "ebayOptionBINRate1"
        Me.ebayOptionBINRate1.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionBINRate1.TabIndex = 7
        Me.ebayOptionBINRate1.Text = "0.05"
        '
        'ebayOptionGalleryRateST
        '
        Me.ebayOptionGalleryRateST.Location = New System.Drawing.Point(120, 32)
        Me.ebayOptionGalleryRateST.Name = "ebayOptionGalleryRateST"
        Me.ebayOptionGalleryRateST.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionGalleryRateST.TabIndex = 3
        Me.ebayOptionGalleryRateST.Text = "0.01"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(120, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 16)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Store"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(72, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(48, 16)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "Auction"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(8, 32)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 23)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "Gallery"
        '
        'ebayOptionGalleryRate
        '
        Me.ebayOptionGalleryRate.Location = New System.Drawing.Point(72, 32)
        Me.ebayOptionGalleryRate.Name = "ebayOptionGalleryRate"
        Me.ebayOptionGalleryRate.Size = New System.Drawing.Size(40, 20)
        Me.ebayOptionGalleryRate.TabIndex = 2
        Me.ebayOptionGalleryRate.Text = "0.35"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(16, 178)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 23)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "All others..."
        '
        'RateEbayLevel7
        '
        Me.RateEbayLevel7.Location = New System.Drawing.Point(80, 178)
        Me.RateEbayLevel7.Name = "RateEbayLevel7"
        Me.RateEbayLevel7.Size = New System.Drawing.Size(40, 20)
        Me.RateEbayLevel7.TabIndex = 12
        Me.RateEbayLevel7.Text = "4.80"
        '
        'RateEbayLevel6
        '
        Me.RateEbayLevel6.Location = New System.Drawing.Point(80, 154)
        Me.RateEbayLevel6.Name = "RateEbayLevel6"
        Me.RateEbayLevel6.Size = New System.Drawing.Size(40, 20)
        Me.RateEbayLevel6.TabIndex = 11
        Me.RateEbayLevel6.Text = "3.60"
        '
        'StartEbayLevel6
        '
        Me.StartEbayLevel6.Location = New System.Drawing.Point(16, 154)
        Me.StartEbayLevel6.Name = "StartEbayLevel6"
        Me.StartEbayLevel6.Size = New System.Drawing.Size(56, 20)
        Me.StartEbayLevel6.TabIndex = 10
        Me.StartEbayLevel6.Text = "499.99"
        '
        'RateEbayLevel5
        '
        Me.RateEbayLevel5.Location = New System.Drawing.Point(80, 130)
        Me.RateEbayLevel5.Name = "RateEbayLevel5"
        Me.RateEbayLevel5.Size = New System.Drawing.Size(40, 20)
        Me.RateEbayLevel5.TabIndex = 9
        Me.RateEbayLevel5.Text = "2.40"
        '
        'StartEbayLevel5
        '
        Me.StartEbayLevel5.Location = New System.Drawing.Point(16, 130)
        Me.StartEbayLevel5.Name = "StartEbayLevel5"
        Me.StartEbayLevel5.Size = New System.Drawing.Size(56, 20)
        Me.StartEbayLevel5.TabIndex = 8
        Me.StartEbayLevel5.Text = "199.99"
        '
        'RateEbayLevel4
        '
        Me.RateEbayLevel4.Location = New System.Drawing.Point(80, 106)
        Me.RateEbayLevel4.Name = "RateEbayLevel4"
        Me.RateEbayLevel4.Size = New System.Drawing.Size(40, 20)
        Me.RateEbayLevel4.TabIndex = 7
        Me.RateEbayLevel4.Text = "1.20"
        '
        'StartEbayLevel4
        '
        Me.StartEbayLevel4.Location = New System.Drawing.Point(16, 106)
        Me.StartEbayLevel4.Name = "StartEbayLevel4"
        Me.StartEbayLevel4.Size = New System.Drawing.Size(56, 20)
        Me.StartEbayLevel4.TabIndex = 6
        Me.StartEbayLevel4.Text = "49.99"
        '
        'RateEbayLevel3
        '
        Me.RateEbayLevel3.Location = New System.Drawing.Point(80, 82)
        Me.RateEbayLevel3.Name = "RateEbayLevel3"
        Me.RateEbayLevel3.Size = New System.Drawing.Size(40, 20)
        Me.RateEbayLevel3.TabIndex = 5
        Me.RateEbayLevel3.Text = "0.60"
        '
        'StartEbayLevel3
        '
        Me.StartEbayLevel3.Location = New System.Drawing.Point(16, 82)
        Me.StartEbayLevel3.Name = "StartEbayLevel3"
        Me.StartEbayLevel3.Size = New System.Drawing.Size(56, 20)
        Me.StartEbayLevel3.TabIndex = 4
        Me.StartEbayLevel3.Text = "24.99"
        '
        'RateEbayLevel2
        '
        Me.RateEbayLevel2.Location = New System.Drawing.Point(80, 58)
        Me.RateEbayLevel2.Name = "RateEbayLevel2"
        Me.RateEbayLevel2.Size = New System.Drawing.Size(40, 20)
        Me.RateEbayLevel2.TabIndex = 3
        Me.RateEbayLevel2.Text = "0.40"
        '
        'StartEbayLevel2
        '
        Me.StartEbayLevel2.Location = New System.Drawing.Point(16, 58)
        Me.StartEbayLevel2.Name = "StartEbayLevel2"
        Me.StartEbayLevel2.Size = New System.Drawing.Size(56, 20)
        Me.StartEbayLevel2.TabIndex = 2
        Me.StartEbayLevel2.Text = "9.99"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(80, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 23)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Fee"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 24)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Start Price at or below"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RateEbayLevel1
        '
        Me.RateEbayLevel1.Location = New System.Drawing.Point(80, 34)
        Me.RateEbayLevel1.Name = "RateEbayLevel1"
        Me.RateEbayLevel1.Size = New System.Drawing.Size(40, 20)
        Me.RateEbayLevel1.TabIndex = 1
        Me.RateEbayLevel1.Text = CType(AppReader.GetValue("RateEbayLevel1.Text", GetType(System.String)), String)
        '
        'StartEbayLevel1
        '
        Me.StartEbayLevel1.Location = New System.Drawing.Point(16, 34)
        Me.StartEbayLevel1.Name = "StartEbayLevel1"
        Me.StartEbayLevel1.Size = New System.Drawing.Size(56, 20)
        Me.StartEbayLevel1.TabIndex = 0
        Me.StartEbayLevel1.Text = CType(AppReader.GetValue("StartEbayLevel1.Text", GetType(System.String)), String)
        '
        'Tab_YahooRates
        '
        Me.Tab_YahooRates.BackColor = System.Drawing.Color.Transparent
        Me.Tab_YahooRates.Controls.Add(Me.Label74)
        Me.Tab_YahooRates.Controls.Add(Me.Label54)
        Me.Tab_YahooRates.Controls.Add(Me.Button6)
        Me.Tab_YahooRates.Controls.Add(Me.Label29)
        Me.Tab_YahooRates.Controls.Add(Me.RateYahooLevel7)
        Me.Tab_YahooRates.Controls.Add(Me.RateYahooLevel6)
        Me.Tab_YahooRates.Controls.Add(Me.StartYahooLevel6)
        Me.Tab_YahooRates.Controls.Add(Me.RateYahooLevel5)
        Me.Tab_YahooRates.Controls.Add(Me.StartYahooLevel5)
        Me.Tab_YahooRates.Controls.Add(Me.RateYahooLevel4)
        Me.Tab_YahooRates.Controls.Add(Me.StartYahooLevel4)
        Me.Tab_YahooRates.Controls.Add(Me.RateYahooLevel3)
        Me.Tab_YahooRates.Controls.Add(Me.StartYahooLevel3)
        Me.Tab_YahooRates.Controls.Add(Me.RateYahooLevel2)
        Me.Tab_YahooRates.Controls.Add(Me.StartYahooLevel2)
        Me.Tab_YahooRates.Controls.Add(Me.Button7)
        Me.Tab_YahooRates.Controls.Add(Me.RateYahooLevel1)
        Me.Tab_YahooRates.Controls.Add(Me.StartYahooLevel1)
        Me.Tab_YahooRates.Location = New System.Drawing.Point(4, 22)
        Me.Tab_YahooRates.Name = "Tab_YahooRates"
        Me.Tab_YahooRates.Size = New System.Drawing.Size(520, 326)
        Me.Tab_YahooRates.TabIndex = 2
        Me.Tab_YahooRates.Text = "Yahoo"
        Me.Tab_YahooRates.UseVisualStyleBackColor = True
        Me.Tab_YahooRates.Visible = False
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(80, 15)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 16)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "Fee"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(64, 24)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "Start Price at or below"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(16, 178)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 16)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "All others..."
        '
        'RateYahooLevel7
        '
        Me.RateYahooLevel7.Location = New System.Drawing.Point(80, 178)
        Me.RateYahooLevel7.Name = "RateYahooLevel7"
        Me.RateYahooLevel7.Size = New System.Drawing.Size(40, 20)
        Me.RateYahooLevel7.TabIndex = 12
        Me.RateYahooLevel7.Text = "0.75"
        '
        'RateYahooLevel6
        '
        Me.RateYahooLevel6.Location = New System.Drawing.Point(80, 154)
        Me.RateYahooLevel6.Name = "RateYahooLevel6"
        Me.RateYahooLevel6.Size = New System.Drawing.Size(40, 20)
        Me.RateYahooLevel6.TabIndex = 11
        '
        'StartYahooLevel6
        '
        Me.StartYahooLevel6.Location = New System.Drawing.Point(16, 154)
        Me.StartYahooLevel6.Name = "StartYahooLevel6"
        Me.StartYahooLevel6.Size = New System.Drawing.Size(56, 20)
        Me.StartYahooLevel6.TabIndex = 10
        '
        'RateYahooLevel5
        '
        Me.RateYahooLevel5.Location = New System.Drawing.Point(80, 130)
        Me.RateYahooLevel5.Name = "RateYahooLevel5"
        Me.RateYahooLevel5.Size = New System.Drawing.Size(40, 20)
        Me.RateYahooLevel5.TabIndex = 9
        '
        'StartYahooLevel5
        '
        Me.StartYahooLevel5.Location = New System.Drawing.Point(16, 130)
        Me.StartYahooLevel5.Name = "StartYahooLevel5"
        Me.StartYahooLevel5.Size = New System.Drawing.Size(56, 20)
        Me.StartYahooLevel5.TabIndex = 8
        '
        'RateYahooLevel4
        '
        Me.RateYahooLevel4.Location = New System.Drawing.Point(80, 106)
        Me.RateYahooLevel4.Name = "RateYahooLevel4"
        Me.RateYahooLevel4.Size = New System.Drawing.Size(40, 20)
        Me.RateYahooLevel4.TabIndex = 7
        '
        'StartYahooLevel4
        '
        Me.StartYahooLevel4.Location = New System.Drawing.Point(16, 106)
        Me.StartYahooLevel4.Name = "StartYahooLevel4"
        Me.StartYahooLevel4.Size = New System.Drawing.Size(56, 20)
        Me.StartYahooLevel4.TabIndex = 6
        '
        'RateYahooLevel3
        '
        Me.RateYahooLevel3.Location = New System.Drawing.Point(80, 82)
        Me.RateYahooLevel3.Name = "RateYahooLevel3"
        Me.RateYahooLevel3.Size = New System.Drawing.Size(40, 20)
        Me.RateYahooLevel3.TabIndex = 5
        Me.RateYahooLevel3.Text = "0.35"
        '
        'StartYahooLevel3
        '
        Me.StartYahooLevel3.Location = New System.Drawing.Point(16, 82)
        Me.StartYahooLevel3.Name = "StartYahooLevel3"
        Me.StartYahooLevel3.Size = New System.Drawing.Size(56, 20)
        Me.StartYahooLevel3.TabIndex = 4
        Me.StartYahooLevel3.Text = "49.99"
        '
        'RateYahooLevel2
        '
        Me.RateYahooLevel2.Location = New System.Drawing.Point(80, 58)
        Me.RateYahooLevel2.Name = "RateYahooLevel2"
        Me.RateYahooLevel2.Size = New System.Drawing.Size(40, 20)
        Me.RateYahooLevel2.TabIndex = 3
        Me.RateYahooLevel2.Text = "0.15"
        '
        'StartYahooLevel2
        '
        Me.StartYahooLevel2.Location = New System.Drawing.Point(16, 58)
        Me.StartYahooLevel2.Name = "StartYahooLevel2"
        Me.StartYahooLevel2.Size = New System.Drawing.Size(56, 20)
        Me.StartYahooLevel2.TabIndex = 2
        Me.StartYahooLevel2.Text = "24.99"
        '
        'RateYahooLevel1
        '
        Me.RateYahooLevel1.Location = New System.Drawing.Point(80, 34)
        Me.RateYahooLevel1.Name = "RateYahooLevel1"
        Me.RateYahooLevel1.Size = New System.Drawing.Size(40, 20)
        Me.RateYahooLevel1.TabIndex = 1
        Me.RateYahooLevel1.Text = "0.05"
        '
        'StartYahooLevel1
        '
        Me.StartYahooLevel1.Location = New System.Drawing.Point(16, 34)
        Me.StartYahooLevel1.Name = "StartYahooLevel1"
        Me.StartYahooLevel1.Size = New System.Drawing.Size(56, 20)
        Me.StartYahooLevel1.TabIndex = 0
        Me.StartYahooLevel1.Text = "9.99"
        '
        'Tab_OverstockRates
        '
        Me.Tab_OverstockRates.BackColor = System.Drawing.Color.Transparent
        Me.Tab_OverstockRates.Controls.Add(Me.Label37)
        Me.Tab_OverstockRates.Controls.Add(Me.Label36)
        Me.Tab_OverstockRates.Controls.Add(Me.Label35)
        Me.Tab_OverstockRates.Controls.Add(Me.Button4)
        Me.Tab_OverstockRates.Controls.Add(Me.RateOverstockLevel7)
        Me.Tab_OverstockRates.Controls.Add(Me.RateOverstockLevel6)
        Me.Tab_OverstockRates.Controls.Add(Me.StartOverstockLevel6)
        Me.Tab_OverstockRates.Controls.Add(Me.RateOverstockLevel5)
        Me.Tab_OverstockRates.Controls.Add(Me.StartOverstockLevel5)
        Me.Tab_OverstockRates.Controls.Add(Me.RateOverstockLevel4)
        Me.Tab_OverstockRates.Controls.Add(Me.StartOverstockLevel4)
        Me.Tab_OverstockRates.Controls.Add(Me.RateOverstockLevel3)
        Me.Tab_OverstockRates.Controls.Add(Me.StartOverstockLevel3)
        Me.Tab_OverstockRates.Controls.Add(Me.RateOverstockLevel2)
        Me.Tab_OverstockRates.Controls.Add(Me.StartOverstockLevel2)
        Me.Tab_OverstockRates.Controls.Add(Me.Button5)
        Me.Tab_OverstockRates.Controls.Add(Me.RateOverstockLevel1)
        Me.Tab_OverstockRates.Controls.Add(Me.StartOverstockLevel1)
        Me.Tab_OverstockRates.Location = New System.Drawing.Point(4, 22)
        Me.Tab_OverstockRates.Name = "Tab_OverstockRates"
        Me.Tab_OverstockRates.Size = New System.Drawing.Size(520, 326)
        Me.Tab_OverstockRates.TabIndex = 1
        Me.Tab_OverstockRates.Text = "Overstock"
        Me.Tab_OverstockRates.UseVisualStyleBackColor = True
        Me.Tab_OverstockRates.Visible = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 24)
        Me.Label37.TabIndex = 25
        Me.Label37.Text = "Start Price at or below"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(80, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 16)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "Fee"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(16, 178)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 23)
        Me.Label35.TabIndex = 23
        Me.Label35.Text = "All others..."
        '
        'RateOverstockLevel7
        '
        Me.RateOverstockLevel7.Location = New System.Drawing.Point(80, 178)
        Me.RateOverstockLevel7.Name = "RateOverstockLevel7"
        Me.RateOverstockLevel7.Size = New System.Drawing.Size(40, 20)
        Me.RateOverstockLevel7.TabIndex = 12
        Me.RateOverstockLevel7.Text = "3.17"
        '
        'RateOverstockLevel6
        '
        Me.RateOverstockLevel6.Location = New System.Drawing.Point(80, 154)
        Me.RateOverstockLevel6.Name = "RateOverstockLevel6"
        Me.RateOverstockLevel6.Size = New System.Drawing.Size(40, 20)
        Me.RateOverstockLevel6.TabIndex = 11
        Me.RateOverstockLevel6.Text = "2.38"
        '
        'StartOverstockLevel6
        '
        Me.StartOverstockLevel6.Location = New System.Drawing.Point(16, 154)
        Me.StartOverstockLevel6.Name = "StartOverstockLevel6"
        Me.StartOverstockLevel6.Size = New System.Drawing.Size(56, 20)
        Me.StartOverstockLevel6.TabIndex = 10
        Me.StartOverstockLevel6.Text = "499.99"
        '
        'RateOverstockLevel5
        '
        Me.RateOverstockLevel5.Location = New System.Drawing.Point(80, 130)
        Me.RateOverstockLevel5.Name = "RateOverstockLevel5"
        Me.RateOverstockLevel5.Size = New System.Drawing.Size(40, 20)
        Me.RateOverstockLevel5.TabIndex = 9
        Me.RateOverstockLevel5.Text = "1.58"
        '
        'StartOverstockLevel5
        '
        Me.StartOverstockLevel5.Location = New System.Drawing.Point(16, 130)
        Me.StartOverstockLevel5.Name = "StartOverstockLevel5"
        Me.StartOverstockLevel5.Size = New System.Drawing.Size(56, 20)
        Me.StartOverstockLevel5.TabIndex = 8
        Me.StartOverstockLevel5.Text = "199.99"
        '
        'RateOverstockLevel4
        '
        Me.RateOverstockLevel4.Location = New System.Drawing.Point(80, 106)
        Me.RateOverstockLevel4.Name = "RateOverstockLevel4"
        Me.RateOverstockLevel4.Size = New System.Drawing.Size(40, 20)
        Me.RateOverstockLevel4.TabIndex = 7
        Me.RateOverstockLevel4.Text = "0.79"
        '
        'StartOverstockLevel4
        '
        Me.StartOverstockLevel4.Location = New System.Drawing.Point(16, 106)
        Me.StartOverstockLevel4.Name = "StartOverstockLevel4"
        Me.StartOverstockLevel4.Size = New System.Drawing.Size(56, 20)
        Me.StartOverstockLevel4.TabIndex = 6
        Me.StartOverstockLevel4.Text = "49.99"
        '
        'RateOverstockLevel3
        '
        Me.RateOverstockLevel3.Location = New System.Drawing.Point(80, 82)
        Me.RateOverstockLevel3.Name = "RateOverstockLevel3"
        Me.RateOverstockLevel3.Size = New System.Drawing.Size(40, 20)
        Me.RateOverstockLevel3.TabIndex = 5
        Me.RateOverstockLevel3.Text = "0.40"
        '
        'StartOverstockLevel3
        '
        Me.StartOverstockLevel3.Location = New System.Drawing.Point(16, 82)
        Me.StartOverstockLevel3.Name = "StartOverstockLevel3"
        Me.StartOverstockLevel3.Size = New System.Drawing.Size(56, 20)
        Me.StartOverstockLevel3.TabIndex = 4
        Me.StartOverstockLevel3.Text = "24.99"
        '
        'RateOverstockLevel2
        '
        Me.RateOverstockLevel2.Location = New System.Drawing.Point(80, 58)
        Me.RateOverstockLevel2.Name = "RateOverstockLevel2"
        Me.RateOverstockLevel2.Size = New System.Drawing.Size(40, 20)
        Me.RateOverstockLevel2.TabIndex = 3
        Me.RateOverstockLevel2.Text = "0.23"
        '
        'StartOverstockLevel2
        '
        Me.StartOverstockLevel2.Location = New System.Drawing.Point(16, 58)
        Me.StartOverstockLevel2.Name = "StartOverstockLevel2"
        Me.StartOverstockLevel2.Size = New System.Drawing.Size(56, 20)
        Me.StartOverstockLevel2.TabIndex = 2
        Me.StartOverstockLevel2.Text = "9.99"
        '
        'RateOverstockLevel1
        '
        Me.RateOverstockLevel1.Location = New System.Drawing.Point(80, 34)
        Me.RateOverstockLevel1.Name = "RateOverstockLevel1"
        Me.RateOverstockLevel1.Size = New System.Drawing.Size(40, 20)
        Me.RateOverstockLevel1.TabIndex = 1
        Me.RateOverstockLevel1.Text = "0.17"
        '
        'StartOverstockLevel1
        '
        Me.StartOverstockLevel1.Location = New System.Drawing.Point(16, 34)
        Me.StartOverstockLevel1.Name = "StartOverstockLevel1"
        Me.StartOverstockLevel1.Size = New System.Drawing.Size(56, 20)
        Me.StartOverstockLevel1.TabIndex = 0
        Me.StartOverstockLevel1.Text = "0.99"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Fees_Tab)
        Me.TabControl1.Controls.Add(Me.Settings_Tab)
        Me.TabControl1.Controls.Add(Me.Web_Tab)
        Me.TabControl1.Controls.Add(Me.Rate_Tab)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(560, 424)
        Me.TabControl1.TabIndex = 3
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(576, 462)
        Me.Controls.Add(Me.btnGhost)
        Me.Controls.Add(Me.ProgramVersion)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eyore - Auction Fee Calculator"
        Me.Fees_Tab.ResumeLayout(False)
        Me.Fees_Tab.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.FeaturedDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionPictures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CostGroup.ResumeLayout(False)
        Me.CostGroup.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabEbayPL.ResumeLayout(False)
        Me.TabEbayPL.PerformLayout()
        CType(Me.EbayListingFeeWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabYahooPL.ResumeLayout(False)
        Me.TabYahooPL.PerformLayout()
        CType(Me.YahooListingFeeWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.TabOverstockPL.ResumeLayout(False)
        Me.TabOverstockPL.PerformLayout()
        CType(Me.OverstockListingFeeWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Web_Tab.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.Settings_Tab.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.tbarOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.tabEbaySettings.ResumeLayout(False)
        Me.tabEbaySettings.PerformLayout()
        Me.tabYahooSettings.ResumeLayout(False)
        Me.tabYahooSettings.PerformLayout()
        Me.tabOverstockSettings.ResumeLayout(False)
        Me.tabOverstockSettings.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.LicenseBinDrop.ResumeLayout(False)
        CType(Me.LicenseBinFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Rate_Tab.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.Tab_eBayRates.ResumeLayout(False)
        Me.Tab_eBayRates.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ebayOptionRateGroup.ResumeLayout(False)
        Me.ebayOptionRateGroup.PerformLayout()
        Me.Tab_YahooRates.ResumeLayout(False)
        Me.Tab_YahooRates.PerformLayout()
        Me.Tab_OverstockRates.ResumeLayout(False)
        Me.Tab_OverstockRates.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
