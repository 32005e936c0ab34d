''' <summary>
''' Main window whose picture-box buttons open other forms or point the embedded browser wb1 at
''' fixed addresses, with a caption in lblinfo. Buttons that load a page into wb1 first halt sf1 and
''' set lblinfo themselves. Each button also swaps among several images from My.Resources on press,
''' hover and leave. While any page loads, wb1_ProgressChanged reads the browser's current address
''' into stnav and sets lblinfo again for known addresses, so links followed inside the browser
''' update the caption too.
''' </summary>
Public Class Form1
    Dim sturl As String
    ''' <summary>
    ''' Holds the browser's URL as last read by the progress handler, lower-cased and without its
    ''' trailing slash.
    ''' </summary>
    Dim stnav As String

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub cmdhc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub imgabout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgabout.Click
        frmabout.Show()
    End Sub

    Private Sub imgplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgplay.Click
        frmgames.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The second Navigate call replaces this one, so the start page is what the browser ends
        ' up loading.
        wb1.Navigate("")
        wb1.Navigate("http://live-portal.example/hapen_start/index.html")
    End Sub

    Private Sub imglive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imglive.Click
        ' The browser is shown and sf1 is stopped, with its Movie replaced by a single space,
        ' before the browser loads the page.
        wb1.Visible = True
        wb1.ScrollBarsEnabled = False

        sf1.Stop()
        sf1.StopPlay()
        sf1.Movie = " "
        ' After the load, wb1.Url reads back as this address with a trailing slash, which
        ' wb1_ProgressChanged trims to match its live-portal entry, so it keeps the same caption
        ' set below.
        wb1.Navigate("http://www.live-portal.example")
        lblinfo.Text = "hapen® live official website"
    End Sub

    Private Sub imgstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgstop.Click
        ' Clears both the browser and sf1, but leaves wb1 visible and lblinfo unchanged, so the
        ' last caption stays on screen.
        wb1.Navigate("")
        wb1.Stop()

        sf1.Movie = ""
        sf1.Stop()
        wb1.ScrollBarsEnabled = False
    End Sub

    ''' <summary>
    ''' Each button uses the same three-image pattern: press shows the "2" image, hover shows the
    ''' "11" or "1" image, and leaving restores the plain one. No handler runs on MouseUp, so the
    ''' pressed image stays until the pointer moves again, which restores the hover image.
    ''' </summary>
    Private Sub imgplay_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgplay.MouseDown
        imgplay.Image = My.Resources.play2
    End Sub

    Private Sub imgplay_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgplay.MouseLeave
        imgplay.Image = My.Resources.play1
    End Sub

    Private Sub imgplay_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgplay.MouseMove
        imgplay.Image = My.Resources.play11
    End Sub

    Private Sub imgstop_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgstop.MouseDown
        imgstop.Image = My.Resources.stop2
    End Sub

    Private Sub imgstop_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgstop.MouseLeave
        imgstop.Image = My.Resources.stop1
    End Sub

    Private Sub imgstop_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgstop.MouseMove
        imgstop.Image = My.Resources.stop11
    End Sub

    Private Sub imgweb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgweb.Click
        frmweb.Show()
    End Sub

    Private Sub imgweb_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgweb.MouseDown
        imgweb.Image = My.Resources.web2
    End Sub

    Private Sub imgweb_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgweb.MouseLeave
        imgweb.Image = My.Resources.web1
    End Sub

    Private Sub imgweb_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgweb.MouseMove
        imgweb.Image = My.Resources.web11
    End Sub

    Private Sub imgabout_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgabout.MouseDown
        imgabout.Image = My.Resources.hapenabout2
    End Sub

    Private Sub imgabout_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgabout.MouseLeave
        imgabout.Image = My.Resources.hapenabout
    End Sub

    Private Sub imgabout_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgabout.MouseMove
        imgabout.Image = My.Resources.hapenabout1
    End Sub

    Private Sub imghelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imghelp.Click
        ' Same sequence as imglive_Click, with a different page.
        wb1.Visible = True
        wb1.ScrollBarsEnabled = False

        sf1.Stop()
        sf1.StopPlay()
        sf1.Movie = " "
        ' This address matches no entry in wb1_ProgressChanged, so the caption set below is left
        ' in place while the page loads.
        wb1.Navigate("http://live-portal.example/apps/blog/categories/show/763014-help")
        lblinfo.Text = "hapen® live help"
    End Sub

    Private Sub imghelp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imghelp.MouseDown
        imghelp.Image = My.Resources.hapenhelp2
    End Sub

    Private Sub imghelp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imghelp.MouseLeave
        imghelp.Image = My.Resources.hapenhelp
    End Sub

    Private Sub imghelp_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imghelp.MouseMove
        imghelp.Image = My.Resources.hapenhelp1
    End Sub

    Private Sub imglive_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imglive.MouseDown
        imglive.Image = My.Resources.hapenlive2
    End Sub

    Private Sub imglive_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imglive.MouseLeave
        imglive.Image = My.Resources.hapenlive
    End Sub

    Private Sub imglive_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imglive.MouseMove
        imglive.Image = My.Resources.hapenlive1
    End Sub

    Private Sub imgcisum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgcisum.Click
        ' Unlike the live and help buttons, this neither shows wb1 nor stops sf1.
        ' wb1_ProgressChanged lower-cases the address, so "/Studio/cisum" matches its
        ' "/studio/cisum" entry and sets the same caption as below.
        wb1.Navigate("http://www.music-site.example/Studio/cisum")
        lblinfo.Text = "Feel the tempo.."
    End Sub

    Private Sub imgcisum_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgcisum.MouseDown
        imgcisum.Image = My.Resources.cisum3h82
    End Sub

    Private Sub imgcisum_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgcisum.MouseLeave
        imgcisum.Image = My.Resources.cisum1h82
    End Sub

    Private Sub imgcisum_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgcisum.MouseMove
        imgcisum.Image = My.Resources.cisum2h82
    End Sub

    ''' <summary>
    ''' Runs repeatedly while a page loads, so the caption follows the page, including links
    ''' followed inside the browser. Only a match on the whole URL text, in any case and with or
    ''' without its trailing slash, changes the caption. Any other address leaves the previous
    ''' caption in place.
    ''' </summary>
    Private Sub wb1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles wb1.ProgressChanged

        stnav = wb1.Url.ToString.TrimEnd("/"c).ToLowerInvariant

        ' Each branch compares the full normalized text against one address with the scheme and
        ' one without. Paths, query strings or "https" give no match, so the caption is left
        ' unchanged.
        If stnav = "http://www.maker-online.example" Or stnav = "www.maker-online.example" Then
            lblinfo.Text = "IxraLix® Online"
        ElseIf stnav = "http://www.maker-live.example" Or stnav = "www.maker-live.example" Then
            lblinfo.Text = "IxraLix® live"
        ElseIf stnav = "http://store-site.example" Or stnav = "store-site.example" Then
            lblinfo.Text = "kStore®"
        ElseIf stnav = "http://radio-site.example" Or stnav = "radio-site.example" Then
            lblinfo.Text = "IxraLix® Radio"
        ElseIf stnav = "http://www.music-site.example/studio/cisum" Or stnav = "www.music-site.example/studio/cisum" Then
            lblinfo.Text = "Feel the tempo.."
        ElseIf stnav = "http://www.live-portal.example" Or stnav = "www.live-portal.example" Then
            lblinfo.Text = "hapen® live official website"
        End If

    End Sub

    Private Sub wb1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wb1.DocumentCompleted

    End Sub
End Class
