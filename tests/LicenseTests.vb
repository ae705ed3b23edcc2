Imports Eyore

''' <summary>
''' The license check, the links that follow it, and the sounds.
''' </summary>
Public Class LicenseTests

    ''' <summary>
    ''' The license file lives beside Eyore.exe.config and must not exist before the test, so the
    ''' form starts unregistered.
    ''' </summary>
    <Fact>
    Public Sub CopyStaysUnregisteredWithoutAValidLicenseFile()
        Dim Main As Form1 = NewForm()
        Dim LicenseFile As String = IO.Path.Combine(IO.Path.GetDirectoryName(SettingsFile()), "license.bin")
        Assert.False(IO.File.Exists(LicenseFile))
        ' An email alone, with no license file, leaves the copy unregistered.
        Main.LicenseEmail.Text = "buyer@example.com"
        AssertUnregistered(Main)

        Dim Dropped As String = IO.Path.Combine(NewFolder(), "license.bin")
        IO.File.WriteAllText(Dropped, "EYORE-STD-2.0|buyer@example.com")
        Try
            ' Raise calls the drop box's protected OnDragDrop with a FileDrop DataObject, as a
            ' dragged file would arrive.
            Raise(Main.LicenseBinDrop, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {Dropped}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
            ' The dropped file is copied to the license path unchanged, yet its content does not
            ' register the copy, even for a Form1 made afterwards.
            Assert.Equal(IO.File.ReadAllText(Dropped), IO.File.ReadAllText(LicenseFile))
            AssertUnregistered(Main)
            Assert.False(New Form1().ButtonRecord.Enabled)
        Finally
            ' Deleting the copy in Finally keeps later tests, which share the folder,
            ' unregistered.
            IO.File.Delete(LicenseFile)
        End Try
    End Sub

    ''' <summary>
    ''' The unregistered look: both license fields LightSalmon, the flag hidden, the drop box
    ''' bordered and Record disabled.
    ''' </summary>
    Private Shared Sub AssertUnregistered(ByVal Main As Form1)
        Assert.Equal(Color.LightSalmon, Main.LicenseEmail.BackColor)
        Assert.Equal(Color.LightSalmon, Main.LicenseProductID.BackColor)
        Assert.False(Main.LicenseBinFlag.Visible)
        Assert.Equal(BorderStyle.FixedSingle, Main.LicenseBinDrop.BorderStyle)
        Assert.False(Main.ButtonRecord.Enabled)
    End Sub

    <Fact>
    Public Sub VendorLinksOpenAndOutsideLinksWaitForALicense()
        ' stubs/xdg-open, first on PATH, stands in for the browser and writes each URL here.
        Dim Browser As String = IO.Path.Combine(NewFolder(), "urls")
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", Browser)
        Dim Main As Form1 = NewForm()
        Click(Main.LinkLabel10)
        ' LinkLabel10 opens its address at once and is marked visited.
        Assert.Equal({"http://www.vendor.example/eyore/"}, Opened(Browser, 1))
        Assert.True(Main.LinkLabel10.LinkVisited)

        Dim Before As Integer = Answered
        ' Unlicensed, LinkLabel14 shows a message box instead, which Answered counts, and stays
        ' unvisited.
        Click(Main.LinkLabel14)
        Assert.Equal(Before + 1, Answered)
        Assert.False(Main.LinkLabel14.LinkVisited)

        Dim Splash As New EyoreSplash()
        Splash.Show()
        ' The splash's order label opens a second address, appended to the same log.
        Click(Splash.lblOrder)
        Assert.Equal({"http://www.vendor.example/eyore/", "http://www.brataro.com/products/eyore/"}, Opened(Browser, 2))
    End Sub

    ''' <summary>
    ''' Polls up to 50 times, 100 ms apart, for Count lines, since the stub runs as its own process.
    ''' After about five seconds it reads whatever is there, and it throws if the log was never
    ''' made.
    ''' </summary>
    Private Shared Function Opened(ByVal Browser As String, ByVal Count As Integer) As String()
        For Wait As Integer = 1 To 50
            If IO.File.Exists(Browser) AndAlso IO.File.ReadAllLines(Browser).Length >= Count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllLines(Browser)
    End Function

    <Fact>
    Public Sub ClicksPlayTheirSoundOnlyWhileSoundIsChecked()
        Dim Main As Form1 = NewForm()
        Dim Sounds As String = NewFolder()
        ' Points the form's sound folder at an empty folder, so that Opens can put a pipe in place
        ' of the sound file.
        Main.myFolder = Sounds & IO.Path.DirectorySeparatorChar
        Main.CheckBoxSound.Checked = True
        ' The click opens the pipe only while sound is checked; unchecked, the writer times out
        ' after three seconds.
        Assert.True(Opens(Sounds, "button_click_deep.WAV", Sub() Click(Main.btnBreakEven)))
        Main.CheckBoxSound.Checked = False
        Assert.False(Opens(Sounds, "button_click_deep.WAV", Sub() Click(Main.btnBreakEven)))
    End Sub
End Class
