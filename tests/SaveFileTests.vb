Imports Eyore

''' <summary>
''' The CSV save file: sales recorded, listed by title and restored into the form, Browse and Close.
''' The Record button and the listing at start wait for a license, so these begin behind it.
''' </summary>
Public Class SaveFileTests

    Private Shared Function SaveFileIn(ByVal Main As Form1) As String
        Main.SaveFileName.Text = IO.Path.Combine(NewFolder(), "sales.csv")
        Return Main.SaveFileName.Text
    End Function

    <Fact>
    Public Sub RecordedSalesAreListedAndRestored()
        Dim Main As Form1 = NewForm()
        SaveFileIn(Main)
        Main.ComboTitle.Text = "Brass lamp, 1920s"
        Main.StartPrice.Text = "5.00"
        Main.Soldfor.Text = "20.00"
        Main.OpenSaveFile(OpenMode.Append)
        Main.WriteToSaveFile(Main.SaveFile)
        Main.ComboTitle.Text = "Oak chair"
        Main.ItemNumber.Text = "1234567"
        Main.DateListed.Value = New Date(2008, 3, 14)
        Main.StartPrice.Text = "12.00"
        Main.Soldfor.Text = "125.00"
        Main.Reserve.Text = "100.00"
        Main.CostShipping.Text = "9.50"
        Main.OptionBold.Checked = True
        Main.OptionPictures.Value = 3
        Main.WriteToSaveFile(Main.SaveFile)
        Click(Main.ButtonCloseSaveFile)

        Dim Later As Form1 = NewForm()
        Later.SaveFileName.Text = Main.SaveFileName.Text
        Later.AddSavesToComboTitle()
        Assert.Equal({"Brass lamp, 1920s", "Oak chair"}, Later.ComboTitle.Items.Cast(Of String)().ToArray())
        Assert.Equal(-1, Later.SaveFile)
        Later.ComboTitle.SelectedIndex = 1
        Assert.Equal("12.00", Later.StartPrice.Text)
        Assert.Equal("125.00", Later.Soldfor.Text)
        Assert.Equal("100.00", Later.Reserve.Text)
        Assert.Equal("9.50", Later.CostShipping.Text)
        Assert.True(Later.OptionBold.Checked)
        Assert.Equal(3D, Later.OptionPictures.Value)
        Assert.Equal("1234567", Later.ItemNumber.Text)
        Assert.Equal(New Date(2008, 3, 14), Later.DateListed.Value.Date)
        Assert.Equal("5.50", Later.Fee_Ebay_Closing.Text)
        Assert.Equal("1.30", Later.Fee_Ebay_Options.Text)
    End Sub

    <Fact>
    Public Sub ListingEndsOnAHeaderAloneAndSkipsUntitledSales()
        Dim Main As Form1 = NewForm()
        Dim FileName As String = SaveFileIn(Main)
        ' An empty file lists nothing and is not left open.
        IO.File.WriteAllText(FileName, "")
        Main.AddSavesToComboTitle()
        Assert.Equal(-1, Main.SaveFile)
        Main.OpenSaveFile(OpenMode.Append)
        Click(Main.ButtonCloseSaveFile)
        Main.AddSavesToComboTitle()
        Assert.Empty(Main.ComboTitle.Items)

        Main.OpenSaveFile(OpenMode.Append)
        Main.WriteToSaveFile(Main.SaveFile)
        Main.ComboTitle.Text = "Tin toy"
        Main.WriteToSaveFile(Main.SaveFile)
        Click(Main.ButtonCloseSaveFile)
        Assert.Equal(3, IO.File.ReadAllLines(FileName).Length)
        Main.AddSavesToComboTitle()
        Assert.Equal({"Tin toy"}, Main.ComboTitle.Items.Cast(Of String)().ToArray())

        ' A row that is cut short ends the listing too, and lists nothing of it.
        IO.File.AppendAllText(FileName, """2008-03-14"",""1"",")
        Dim Later As Form1 = NewForm()
        Later.SaveFileName.Text = FileName
        Later.AddSavesToComboTitle()
        Assert.Equal({"Tin toy"}, Later.ComboTitle.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub SaveFileThatCannotBeOpenedFailsToItsCaller()
        Dim Main As Form1 = NewForm()
        Main.SaveFileName.Text = IO.Path.Combine(NewFolder(), "missing", "sales.csv")
        Assert.ThrowsAny(Of Exception)(Sub() Main.OpenSaveFile(OpenMode.Append))
        Assert.Equal(-1, Main.SaveFile)
    End Sub

    <Fact>
    Public Sub CloseAndBrowseCloseTheOpenSaveFile()
        Dim Main As Form1 = NewForm()
        Dim FileName As String = SaveFileIn(Main)
        Main.OpenSaveFile(OpenMode.Append)
        Assert.True(Main.SaveFile > 0)
        Click(Main.ButtonCloseSaveFile)
        Assert.Equal(-1, Main.SaveFile)
        ' Closed, the file can be opened by another program.
        IO.File.AppendAllText(FileName, "")

        Main.OpenSaveFile(OpenMode.Append)
        Dim Before As Integer = Answered
        ' The dialog is answered with Cancel, which keeps the name it was given.
        Click(Main.ButtonBrowse)
        Assert.Equal(Before + 1, Answered)
        Assert.Equal(-1, Main.SaveFile)
        Assert.Equal(FileName, Main.SaveFileName.Text)
    End Sub
End Class
