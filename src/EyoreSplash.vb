' Shows a splash form at startup that checks a license built from the executable's folder, a
' product ID and a configured email. It then counts down on tmrSplash before revealing Form1:
' licensed runs wait two ticks, while unlicensed runs show a random countdown and an order link.
' closingTimer reverses this, hiding Form1 and counting down on tmrStop before closing. Both
' timers reuse secondsLeft.
Imports System.Diagnostics.FileVersionInfo

Public NotInheritable Class EyoreSplash

    Dim secondsLeft As Integer
    Dim MyLicense As License
    Dim configurationAppSettings As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader()
    ''' <summary>
    ''' Read when the form is created; AppSettingsReader throws if the key is absent from the
    ''' configuration.
    ''' </summary>
    Private LicenseEmail As String = CType(configurationAppSettings.GetValue("LicenseEmail.Text", GetType(System.String)), String)
    Private LicenseProductID As String = "EYORE-STD-2.0"
    Public myFolder As String


    Private Sub EyoreSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label's designer text is the format template, so it needs {0} and {1} placeholders
        ' for the major and minor version.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        Dim myAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        myFolder = System.IO.Path.GetDirectoryName(myAssembly.Location()) + "\"

        MyLicense = New License(myFolder, LicenseProductID, LicenseEmail)

        If MyLicense.Valid Then
            lblOrder.Visible = False
            lblCounter.Visible = False
            lblRegistered.Visible = True
            ' One tick takes this to 0, and the next tick reveals Form1.
            secondsLeft = 1
            tmrSplash.Enabled = True
        Else
            ' Rnd gives a value in [0,1), and the Integer conversion rounds it, so the wait is 0
            ' to 30 ticks; for example, 0.5 gives 15.
            secondsLeft = Rnd() * 30
            lblCounter.Text = "(" & secondsLeft & ")"
            tmrSplash.Enabled = True
        End If


    End Sub

    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick
        If secondsLeft = 0 Then
            Form1.Visible = True
            Me.Visible = False
        Else
            secondsLeft -= 1
            lblCounter.Text = "(" & secondsLeft & ")"
        End If
    End Sub

    ''' <summary>
    ''' Stops tmrSplash first because both timers share the secondsLeft field; otherwise its tick
    ''' could show Form1 again mid-countdown.
    ''' </summary>
    Public Sub closingTimer()
        tmrSplash.Enabled = False
        Form1.Visible = False
        Me.Visible = True
        secondsLeft = Rnd() * 30
        lblCounter.Text = "(" & secondsLeft & ")"
        tmrStop.Enabled = True
    End Sub

    Private Sub tmrStop_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStop.Tick
        If secondsLeft = 0 Then
            Me.Close()
        Else
            secondsLeft -= 1
            lblCounter.Text = "(" & secondsLeft & ")"
        End If
    End Sub

    Private Sub lblOrder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblOrder.LinkClicked
        Call New HyperLink().Visit(sender, "http://www.brataro.com/products/eyore/", True)
    End Sub

    Private Sub Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Version.Click

    End Sub
End Class
