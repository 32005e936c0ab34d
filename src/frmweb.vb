''' <summary>
''' Picker of the web sites that Form1.wb1_ProgressChanged knows. The chosen site loads into Form1's
''' browser, as frmgames loads its browser entries, and the Flash player is cleared.
''' </summary>
Public Class frmweb

    ''' <summary>
    ''' Address for Form1.wb1, the web browser.
    ''' </summary>
    Private sturl As String

    Private Sub lstweb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstweb.SelectedIndexChanged

        If lstweb.Text = "IxraLix® Online" Then
            sturl = "http://www.maker-online.example"
            Form1.lblinfo.Text = "IxraLix® Online"
            Form1.wb1.Visible = True
        ElseIf lstweb.Text = "IxraLix® live" Then
            sturl = "http://www.maker-live.example"
            Form1.lblinfo.Text = "IxraLix® live"
            Form1.wb1.Visible = True
        ElseIf lstweb.Text = "kStore®" Then
            sturl = "http://store-site.example"
            Form1.lblinfo.Text = "kStore®"
            Form1.wb1.Visible = True
        ElseIf lstweb.Text = "IxraLix® Radio" Then
            sturl = "http://radio-site.example"
            Form1.lblinfo.Text = "IxraLix® Radio"
            Form1.wb1.Visible = True
        ElseIf lstweb.Text = "Feel the tempo.." Then
            sturl = "http://www.music-site.example/studio/cisum"
            Form1.lblinfo.Text = "Feel the tempo.."
            Form1.wb1.Visible = True
        ElseIf lstweb.Text = "hapen® live official website" Then
            sturl = "http://www.live-portal.example"
            Form1.lblinfo.Text = "hapen® live official website"
            Form1.wb1.Visible = True
        End If

        Form1.wb1.Navigate(sturl)
        Form1.sf1.Movie = ""

    End Sub
End Class
