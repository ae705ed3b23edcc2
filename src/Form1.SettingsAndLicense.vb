' Stores the form's fee, rate, account and option settings in the appSettings section of an XML
' configuration document. It also checks the license, using the license text boxes and a license
' file dropped onto the form. SaveNodes only rewrites values in the in-memory document and leaves
' writing it out to its caller. The constructor sets up the shared state before and after
' InitializeComponent: the sound player, the collections, the program folder and the License
' object. ValidLicense is the single place that re-checks the license and recolours the license
' controls, and it does nothing until the constructor sets InitializeComplete.
Imports System.Math
Imports System.IO
Imports System.Xml
Imports System.Drawing.Color
Imports System.Reflection


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Walks every child of configuration/appSettings. For each add element, it compares the key
    ''' attribute with a fixed set of control-property names and overwrites the value attribute with
    ''' the matching control's current state. Keys with no matching branch keep their old value. No
    ''' add element is ever created, so the document must already contain every key that should be
    ''' saved. Every add element needs a key attribute, and matched ones need a value attribute,
    ''' because GetNamedItem returns Nothing for a missing attribute and reading its Value then
    ''' throws.
    ''' </summary>
    Public Sub SaveNodes(ByVal XmlDocument As XmlDocument)

        ' Item returns Nothing when configuration or appSettings is absent, so the loop then fails
        ' with a NullReferenceException before any node is changed.
        For Each node As XmlNode In XmlDocument.Item("configuration").Item("appSettings")
            ' set the "value" attribute value based on the "key" atrribute value
            If node.Name = "add" Then
                ' The tests are separate Ifs rather than ElseIf, so every test runs for every add
                ' node, and a node is written by whichever test matches its key.
                If node.Attributes.GetNamedItem("key").Value = "UsePaypalMRate.Checked" Then
                    ' Checked is a Boolean assigned to a string attribute, so Visual Basic's
                    ' implicit conversion stores the text True or False.
                    node.Attributes.GetNamedItem("value").Value = UsePaypalMRate.Checked
                End If
                If node.Attributes.GetNamedItem("key").Value = "PaypalMRate.Text" Then
                    ' Text boxes are copied verbatim with no numeric check, so whatever the user
                    ' typed, including an empty string, goes into the document.
                    node.Attributes.GetNamedItem("value").Value = PaypalMRate.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "PayPalSRate.Text" Then
                    node.Attributes.GetNamedItem("value").Value = PayPalSRate.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "PaymentPerXactionFee.Text" Then
                    node.Attributes.GetNamedItem("value").Value = PaymentPerXactionFee.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "eBayUserID.Text" Then
                    node.Attributes.GetNamedItem("value").Value = eBayUserID.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "OverstockUserID.Text" Then
                    node.Attributes.GetNamedItem("value").Value = OverstockUserID.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "YahooUserID.Text" Then
                    node.Attributes.GetNamedItem("value").Value = YahooUserID.Text
                End If
                ' Each store-duration checkbox is saved under its own key as True or False.
                If node.Attributes.GetNamedItem("key").Value = "UseStore30D.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = UseStore30D.Checked
                End If
                If node.Attributes.GetNamedItem("key").Value = "UseStore60D.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = UseStore60D.Checked
                End If
                If node.Attributes.GetNamedItem("key").Value = "UseStore90D.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = UseStore90D.Checked
                End If
                If node.Attributes.GetNamedItem("key").Value = "UseStore120D.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = UseStore120D.Checked
                End If

                If node.Attributes.GetNamedItem("key").Value = "ClubOMember.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = ClubOMember.Checked
                End If

                If node.Attributes.GetNamedItem("key").Value = "ClubOGoldMember.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = ClubOGoldMember.Checked
                End If

                If node.Attributes.GetNamedItem("key").Value = "OverstockUserID.Text" Then
                    node.Attributes.GetNamedItem("value").Value = OverstockUserID.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "ZeroWhenReserveMissed.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = ZeroWhenReserveMissed.Checked
                End If
                If node.Attributes.GetNamedItem("key").Value = "CheckBoxSound.Checked" Then
                    node.Attributes.GetNamedItem("value").Value = CheckBoxSound.Checked
                End If

                ' The trackbar's integer Value is stored as its decimal string. This key ends in
                ' Value(), while a later key ends in Value, so either spelling in the file
                ' receives the same number.
                If node.Attributes.GetNamedItem("key").Value = "tbarOpacity.Value()" Then
                    node.Attributes.GetNamedItem("value").Value = tbarOpacity.Value
                End If
                If node.Attributes.GetNamedItem("key").Value = "SaveFileName.Text" Then
                    node.Attributes.GetNamedItem("value").Value = SaveFileName.Text
                End If
                ' The license e-mail and product ID go into the same section as the fee settings,
                ' as plain attribute text.
                If node.Attributes.GetNamedItem("key").Value = "LicenseEmail.Text" Then
                    node.Attributes.GetNamedItem("value").Value = LicenseEmail.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "LicenseProductID.Text" Then
                    node.Attributes.GetNamedItem("value").Value = LicenseProductID.Text
                End If

                ' Six StartEbayLevel keys and seven RateEbayLevel keys are written, one per level.
                ' Adding a level needs both a new branch here and a new add element in the file,
                ' since this method never creates nodes.
                If node.Attributes.GetNamedItem("key").Value = "StartEbayLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartEbayLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartEbayLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartEbayLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartEbayLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartEbayLevel3.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartEbayLevel4.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartEbayLevel4.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartEbayLevel5.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartEbayLevel5.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartEbayLevel6.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartEbayLevel6.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateEbayLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateEbayLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateEbayLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateEbayLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateEbayLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateEbayLevel3.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateEbayLevel4.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateEbayLevel4.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateEbayLevel5.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateEbayLevel5.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateEbayLevel6.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateEbayLevel6.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateEbayLevel7.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateEbayLevel7.Text
                End If

                ' Option rates come in pairs, a plain key and an ST-suffixed key, and each is
                ' stored as separate text.
                If node.Attributes.GetNamedItem("key").Value = "ebayOptionGalleryRate.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionGalleryRate.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "ebayOptionGalleryRateST.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionGalleryRateST.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBoldRate.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBoldRate.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBoldRateST.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBoldRateST.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "ebayOptionTenDayRate.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionTenDayRate.Text
                End If


                ' Four BINRate keys and three BINLvl keys are saved independently as text.
                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBINRate1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBINRate1.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBINRate2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBINRate2.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBINRate3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBINRate3.Text
                End If
                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBINRate4.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBINRate4.Text
                End If


                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBINLvl1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBINLvl1.Text
                End If


                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBINLvl2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBINLvl2.Text
                End If


                If node.Attributes.GetNamedItem("key").Value = "ebayOptionBINLvl3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ebayOptionBINLvl3.Text
                End If

                ' Two CloseEbayLevel keys, three ClosePctEbayLevel keys and three
                ' CloseStorePctEbayLevel keys follow, each copied as text.
                If node.Attributes.GetNamedItem("key").Value = "CloseEbayLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = CloseEbayLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "CloseEbayLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = CloseEbayLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "ClosePctEbayLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ClosePctEbayLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "ClosePctEbayLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ClosePctEbayLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "ClosePctEbayLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = ClosePctEbayLevel3.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "CloseStorePctEbayLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = CloseStorePctEbayLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "CloseStorePctEbayLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = CloseStorePctEbayLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "CloseStorePctEbayLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = CloseStorePctEbayLevel3.Text
                End If

                ' The Overstock block and the Yahoo block below repeat the eBay layout, with six
                ' Start keys and seven Rate keys each.
                If node.Attributes.GetNamedItem("key").Value = "StartOverstockLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartOverstockLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartOverstockLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartOverstockLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartOverstockLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartOverstockLevel3.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartOverstockLevel4.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartOverstockLevel4.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartOverstockLevel5.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartOverstockLevel5.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartOverstockLevel6.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartOverstockLevel6.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateOverstockLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateOverstockLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateOverstockLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateOverstockLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateOverstockLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateOverstockLevel3.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateOverstockLevel4.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateOverstockLevel4.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateOverstockLevel5.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateOverstockLevel5.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateOverstockLevel6.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateOverstockLevel6.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateOverstockLevel7.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateOverstockLevel7.Text
                End If



                If node.Attributes.GetNamedItem("key").Value = "StartYahooLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartYahooLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartYahooLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartYahooLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartYahooLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartYahooLevel3.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartYahooLevel4.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartYahooLevel4.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartYahooLevel5.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartYahooLevel5.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "StartYahooLevel6.Text" Then
                    node.Attributes.GetNamedItem("value").Value = StartYahooLevel6.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateYahooLevel1.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateYahooLevel1.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateYahooLevel2.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateYahooLevel2.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateYahooLevel3.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateYahooLevel3.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateYahooLevel4.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateYahooLevel4.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateYahooLevel5.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateYahooLevel5.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateYahooLevel6.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateYahooLevel6.Text
                End If

                If node.Attributes.GetNamedItem("key").Value = "RateYahooLevel7.Text" Then
                    node.Attributes.GetNamedItem("value").Value = RateYahooLevel7.Text
                End If

                ' Second spelling of the opacity key; it receives the same trackbar value as the
                ' Value() key above.
                If node.Attributes.GetNamedItem("key").Value = "tbarOpacity.Value" Then
                    node.Attributes.GetNamedItem("value").Value = tbarOpacity.Value
                End If
            End If
        Next


    End Sub

#End Region

    ''' <summary>
    ''' Every keystroke in the e-mail box re-runs ValidLicense. Once a license has been found valid,
    ''' later edits no longer re-validate it.
    ''' </summary>
    Private Sub LicenseEmail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LicenseEmail.TextChanged
        ValidLicense()
    End Sub

    ''' <summary>
    ''' As with the e-mail box, each edit of the product ID re-runs the license check.
    ''' </summary>
    Private Sub LicenseProductID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LicenseProductID.TextChanged
        ValidLicense()
    End Sub

    ''' <summary>
    ''' Sets the drag cursor over the license drop target. File drops and Unicode text are accepted
    ''' as copies, and anything else is refused, so DragDrop is not raised for it.
    ''' </summary>
    Private Sub LicenseBinDrop_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LicenseBinDrop.DragEnter
        'See if the data includes a filedrop (meaning it came from explorer)
        'using the "GetDataPresent" method.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'If so, copy the effects (cursor).
            e.Effect = DragDropEffects.Copy

            'Else, if the drop data is unicode text, then copy the effects.
        ElseIf e.Data.GetDataPresent("UnicodeText") Then
            e.Effect = DragDropEffects.Copy

            'Else, don't allow the drop to occur.
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' For a file drop, only the first file in the list is copied and any others are ignored. For
    ''' Unicode text, the text is shown in a message box. A drop that carries both formats goes
    ''' through both branches.
    ''' </summary>
    Private Sub LicenseBinDrop_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LicenseBinDrop.DragDrop
        'Does the drop data include a filedrop?
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'Assign the file or files dropped to an array called MyFiles().  
            Dim MyFiles() As String

            'Assign the files to an array.
            MyFiles = CType(e.Data.GetData(DataFormats.FileDrop), String())
            ' The outer Try only guards setting the wait cursor. Failures during the copy and
            ' check are caught by the inner Try, so the cursor is restored afterwards whether or
            ' not they succeed.
            Try

                Dim destination As String
                Me.Cursor = Cursors.WaitCursor
                Try

                    ' myFolder already ends in a backslash, so this names license.bin inside the
                    ' program's folder. Because the overwrite flag is True, an existing
                    ' license.bin is replaced.
                    destination = myFolder + "license.bin"
                    ' If the copy throws, for example when the program folder is not writable, the
                    ' UI updates and the license check below are skipped and only the error
                    ' message is shown.
                    File.Copy(MyFiles(0), destination, True)

                    ' The border and flag are first shown as if the license were valid.
                    ' ValidLicense then restores the bordered state and hides the flag again if
                    ' the license is still invalid.
                    LicenseBinDrop.BorderStyle = BorderStyle.None
                    LicenseBinFlag.Visible = True
                    ValidLicense()
                    ' The sound is feedback only: cheer.wav when the license is now valid, pop.wav
                    ' otherwise.
                    If MyLicense.Valid Then
                        SoundInst.PlaySoundFile(Me, "cheer.wav")
                    Else
                        SoundInst.PlaySoundFile(Me, "pop.wav")
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        End If

        'Get the data and display it.
        If e.Data.GetDataPresent("UnicodeText") Then
            ' Text drops play no part in licensing; the dropped string is only displayed.
            MsgBox(e.Data.GetData("UnicodeText"))
        End If
    End Sub


    ''' <summary>
    ''' Re-checks the license and updates the license UI. ValidateLicense is called only while the
    ''' license is not yet valid, with the current product ID and e-mail. A license that is already
    ''' valid is never checked again, so later edits to either box leave it valid for the session.
    ''' </summary>
    Private Sub ValidLicense()
        ' MyLicense is only assigned near the end of the constructor, while the designer's initial
        ' text assignments raise TextChanged earlier. This guard keeps those early calls away from
        ' it.
        If InitializeComplete = False Then
            Exit Sub
        End If
        If MyLicense.Valid = False Then
            MyLicense.ValidateLicense(LicenseProductID.Text, LicenseEmail.Text)
            If MyLicense.Valid Then
                ' SaveSettings(Nothing) runs only on the change from invalid to valid, so saving
                ' happens once rather than on every keystroke.
                SaveSettings(Nothing)
            End If
        End If
        ' The valid state gives green boxes, no drop border, a visible flag and an enabled
        ' ButtonRecord. The invalid state reverses each of these, so ButtonRecord is usable only
        ' with a valid license.
        If MyLicense.Valid Then
            LicenseBinFlag.Visible = True
            LicenseBinDrop.BorderStyle = BorderStyle.None
            LicenseProductID.BackColor = MediumSpringGreen
            LicenseEmail.BackColor = MediumSpringGreen
            ButtonRecord.Enabled = True
        Else
            LicenseBinFlag.Visible = False
            LicenseBinDrop.BorderStyle = BorderStyle.FixedSingle
            LicenseProductID.BackColor = Color.LightSalmon
            LicenseEmail.BackColor = Color.LightSalmon
            ButtonRecord.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets the shared fields, builds the designer controls, then finds the program folder and
    ''' creates the License from the current text of the license boxes. InitializeComplete stays
    ''' False through InitializeComponent so that ValidLicense ignores events raised while the
    ''' controls are filled. myFolder is set here, before any license file can be dropped.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComplete = False
        MaxEntries = 21
        SoundInst = New SoundClass()
        SaveFile = 0
        SavedRecords = New Collection()
        StoreCheckBoxes = New Collection()
        HL = New HyperLink()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ProgramVersion.Text = My.Application.Info.Version.ToString()
        Label8.Text = My.Application.Info.ProductName
        LinkLabel1.Text = My.Application.Info.Copyright
        InitializeComplete = True

        Dim thisAssembly As [Assembly] = [Assembly].GetExecutingAssembly()
        ' The trailing backslash lets other code append a file name directly, as the drop handler
        ' does with license.bin.
        myFolder = Path.GetDirectoryName(thisAssembly.Location) & "\"
        ' At this point the license boxes hold whatever text they have after InitializeComponent.
        MyLicense = New License(myFolder, LicenseProductID.Text, LicenseEmail.Text)
        ' The store checkboxes are collected and AddSavesToComboTitle runs only when the license
        ' is already valid at startup. This constructor is the only place in this code that does
        ' either.
        If MyLicense.Valid Then
            StoreCheckBoxes.Add(UseStore30D)
            StoreCheckBoxes.Add(UseStore30DM)
            StoreCheckBoxes.Add(UseStore60D)
            StoreCheckBoxes.Add(UseStore90D)
            StoreCheckBoxes.Add(UseStore120D)
            AddSavesToComboTitle()
        End If
        ' Called last, once the guard is lifted, so the boxes get their green or salmon colour and
        ' ButtonRecord its enabled state from the result.
        ValidLicense()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is the designer's container and is disposed only on an explicit Dispose, not
        ' during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
