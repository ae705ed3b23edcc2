Imports Eyore
Imports Eyore.My.MyProject

''' <summary>
''' Start and exit as the program runs them: the splash, then the main window, through the default
''' form instances.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub SplashShowsVersionCountsDownThenShowsTheMainWindow()
        ' Forms.EyoreSplash is the default instance the program itself uses, so the splash and
        ' Form1 checked later are the same objects the program starts.
        Dim Splash As EyoreSplash = Forms.EyoreSplash
        Splash.Show()
        Dim Version As Version = GetType(EyoreSplash).Assembly.GetName().Version
        ' Only the major and minor version are shown, followed by two spaces and a bullet.
        Assert.Equal(String.Format("Version {0}.{1}  •", Version.Major, Version.Minor), Splash.Version.Text)
        Assert.True(Splash.lblOrder.Visible)
        Assert.False(Splash.lblRegistered.Visible)
        ' The counter reads as (n), and n + 1 ticks move the splash on, so the loop runs from 0 to
        ' Count inclusive.
        Dim Count As Integer = CInt(Splash.lblCounter.Text.Trim("("c, ")"c))
        Assert.InRange(Count, 0, 30)
        For Tick As Integer = 0 To Count
            Raise(Splash.tmrSplash, "OnTick", EventArgs.Empty)
        Next
        Assert.True(Forms.Form1.Visible)
        Assert.False(Splash.Visible)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowSavesAndEndsAfterTheSplash()
        Dim Main As Form1 = Forms.Form1
        Main.Show()
        Main.SaveFileName.Text = IO.Path.Combine(NewFolder(), "sales.csv")
        Main.OpenSaveFile(OpenMode.Append)
        Assert.True(Main.SaveFile > 0)
        Main.PaypalMRate.Text = "2.1%"
        ' Closing the main window closes the save file, which resets SaveFile to -1, and writes
        ' the settings.
        Main.Close()
        Assert.Equal(-1, Main.SaveFile)
        Assert.Equal("2.1%", Saved("PaypalMRate.Text"))

        ' Unlicensed, the splash comes back and counts down before the program ends.
        Dim Splash As EyoreSplash = Forms.EyoreSplash
        Assert.True(Splash.Visible)
        Dim Count As Integer = CInt(Splash.lblCounter.Text.Trim("("c, ")"c))
        ' tmrStop drives the closing countdown, and after Count + 1 ticks the splash is disposed.
        For Tick As Integer = 0 To Count
            Raise(Splash.tmrStop, "OnTick", EventArgs.Empty)
        Next
        Assert.True(Splash.IsDisposed)
    End Sub
End Class
