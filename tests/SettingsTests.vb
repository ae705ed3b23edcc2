Imports Eyore

''' <summary>
''' Settings kept in Eyore.exe.config, ghost mode and the help clicks.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SavedSettingsAreReadBackByANewForm()
        Dim Main As Form1 = NewForm()
        Main.ClosePctEbayLevel3.Text = "1.25"
        Main.CloseStorePctEbayLevel3.Text = "1.75"
        ' After Button1, the edited values are in appSettings under keys of the form
        ' Control.Property, where Saved reads them.
        Click(Main.Button2)
        Main.PayPalSRate.Text = "3.1%"
        Main.ClubOMember.Checked = True
        Main.CheckBoxSound.Checked = False
        Main.tbarOpacity.Value = 45
        Click(Main.Button1)
        Assert.Equal("1.25", Saved("ClosePctEbayLevel3.Text"))
        Assert.Equal("3.1%", Saved("PayPalSRate.Text"))

        ' The next start reads Eyore.exe.config: a new Form1 made where it is the settings file.
        Dim NextStart As AppDomain = AppDomain.CreateDomain("Next start", Nothing, New AppDomainSetup() With { _
            .ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, _
            .ConfigurationFile = SettingsFile()})
        ' A separate AppDomain with ConfigurationFile set reads the file afresh, because the
        ' current domain has already loaded its own configuration.
        NextStart.DoCallBack(AddressOf ReadBack)
        ' The order follows ReadBack's array, with the checkbox and slider values as their
        ' ToString forms.
        Assert.Equal({"1.25", "1.75", "3.1%", "True", "False", "45"}, CType(NextStart.GetData("Read back"), String()))
        AppDomain.Unload(NextStart)
    End Sub

    ''' <summary>
    ''' Runs inside the other domain; the string array comes back through SetData because it can be
    ''' serialized.
    ''' </summary>
    Private Shared Sub ReadBack()
        Dim Later As New Form1()
        AppDomain.CurrentDomain.SetData("Read back", New String() {Later.ClosePctEbayLevel3.Text, Later.CloseStorePctEbayLevel3.Text, _
            Later.PayPalSRate.Text, Later.ClubOMember.Checked.ToString(), Later.CheckBoxSound.Checked.ToString(), Later.tbarOpacity.Value.ToString()})
    End Sub

    <Fact>
    Public Sub GhostSetsTheSliderOpacityAndNormalRestoresIt()
        Dim Main As Form1 = NewForm()
        Main.tbarOpacity.Value = 40
        Click(Main.btnGhost)
        ' Ghost sets Opacity to the slider value ÷ 100 (40 → 0.4) and relabels the button normal;
        ' a second click restores 1.0.
        Assert.Equal(0.4, Main.Opacity, 2)
        Assert.Equal("normal", Main.btnGhost.Text)
        Click(Main.btnGhost)
        Assert.Equal(1.0, Main.Opacity, 2)
        Assert.Equal("ghost", Main.btnGhost.Text)
    End Sub

    <Fact>
    Public Sub HelpLabelsOpenTheSettingsTab()
        Dim Main As Form1 = NewForm()
        ' Label7 and Reserve_Label both switch to the Settings tab.
        Click(Main.Label7)
        Assert.Same(Main.Settings_Tab, Main.TabControl1.SelectedTab)
        Main.TabControl1.SelectedTab = Main.Fees_Tab
        Click(Main.Reserve_Label)
        Assert.Same(Main.Settings_Tab, Main.TabControl1.SelectedTab)
        Dim Before As Integer = Answered
        ' Label14 and ProgramVersion each open a box, so Answered grows by two.
        Click(Main.Label14)
        Click(Main.ProgramVersion)
        Assert.Equal(Before + 2, Answered)
    End Sub
End Class
