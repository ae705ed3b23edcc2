' Lets the user make the form translucent with a trackbar and a toggle button, opens web pages
' from link labels, and closes the splash form when this form closes. The button's caption holds
' the mode: "ghost" means normal mode, where full opacity returns once the pointer leaves the
' trackbar, and "normal" means the trackbar value stays applied. Each link click passes its
' sender, an address and a flag, mostly MyLicense.Valid, to HL.Visit.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub tbarOpacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarOpacity.Scroll
        ' Value is treated as a percentage, so 40 gives Opacity 0.4.
        Me.Opacity = tbarOpacity.Value / 100
    End Sub

    Private Sub tbarOpacity_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbarOpacity.MouseLeave
        ' In normal mode the trackbar only previews translucency while hovered.
        If btnGhost.Text = "ghost" Then
            Me.Opacity = 1
        Else
            tbarOpacity_Scroll(sender, e)
        End If
    End Sub

    Private Sub btnGhost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGhost.Click
        If btnGhost.Text = "ghost" Then
            ' Applies the current trackbar setting before the caption changes to "normal".
            tbarOpacity_Scroll(sender, e)
            btnGhost.Text = "normal"
        Else
            btnGhost.Text = "ghost"
            ' Caption is set first so that MouseLeave takes its "ghost" branch and restores full
            ' opacity.
            tbarOpacity_MouseLeave(sender, e)
        End If
    End Sub
    Private Sub LinkLabel17_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked 'paypal
        HL.Visit(sender, "http://www.paypal.com/", MyLicense.Valid)
    End Sub
    Private Sub LinkLabel19_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked 'overstock
        HL.Visit(sender, "http://auctions.overstock.com/cgi-bin/auctions.cgi?PAGE=FAQ&MODE=ANSW&edtSearch=fees&FAQID=43", MyLicense.Valid)
    End Sub
    Private Sub LinkLabel18_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked 'ebay
        HL.Visit(sender, "http://www.qksrv.net/click-1478616-5463217?loc=http%3A//pages.ebay.com/help/sell/fees.html", MyLicense.Valid)
    End Sub
    Private Sub LinkLabel20_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Passes True whatever the license state.
        HL.Visit(sender, "http://www.vendor.example/eyore/download/", True)
    End Sub
    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        HL.Visit(sender, "http://auctions.yahoo.com/", MyLicense.Valid)
    End Sub
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A valid license closes the splash at once; otherwise closingTimer is called on it.
        If MyLicense.Valid = True Then
            EyoreSplash.Close()
        Else
            EyoreSplash.closingTimer()
        End If
    End Sub

End Class
