''' <summary>
''' A window whose menu items each load one fixed web address into a single embedded WebBrowser
''' control, and which shows a picture box while a page is loading. A menu click calls Navigate, and
''' the browser then raises Navigated, which shows PictureBox1, and later DocumentCompleted, which
''' hides it again. The load indicator depends on that event order, not on which menu item was
''' chosen, so a new menu handler only needs a Navigate call. The Load handler sets up the browser
''' once, before any menu can be used.
''' </summary>
Public Class TurboTorrentBrowser
    

    ''' <summary>
    ''' Navigate returns at once and loads the page in the background, so the handler does nothing
    ''' after it. The loading indicator is driven entirely by the browser's events further down.
    ''' </summary>
    Private Sub ThePirateBayToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThePirateBayToolStripMenuItem1.Click
        WebBrowser1.Navigate("https://thepiratebay.org")
    End Sub

    Private Sub TheOldPirateBayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheOldPirateBayToolStripMenuItem.Click
        ' Some addresses use http and others https. Whatever redirect the site sends back is
        ' followed by the browser control itself, because no code here inspects the response.
        WebBrowser1.Navigate("http://oldpiratebay.org")
    End Sub

    Private Sub KICKASSTORRENTSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KICKASSTORRENTSToolStripMenuItem.Click
        WebBrowser1.Navigate("http://kickasstorrents.to")
    End Sub

    Private Sub TORRENTZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TORRENTZToolStripMenuItem.Click
        WebBrowser1.Navigate("http://torrentz.eu")
    End Sub

    Private Sub EXTRATORRENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXTRATORRENTToolStripMenuItem.Click
        WebBrowser1.Navigate("http://extratorrent.cc")
    End Sub

    Private Sub EZTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EZTVToolStripMenuItem.Click
        WebBrowser1.Navigate("http://eztv.it")
    End Sub

    Private Sub RARBGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RARBGToolStripMenuItem.Click
        WebBrowser1.Navigate("http://rarbg.com")
    End Sub

    Private Sub ISOHUNTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ISOHUNTToolStripMenuItem.Click
        WebBrowser1.Navigate("http://isohunt.to")
    End Sub

    ''' <summary>
    ''' The handler name does not say which address it opens. Trust the string passed to Navigate
    ''' when changing or checking a menu entry.
    ''' </summary>
    Private Sub XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XToolStripMenuItem.Click
        WebBrowser1.Navigate("http://1337x.to")
    End Sub

    Private Sub LIMETORRENTSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LIMETORRENTSToolStripMenuItem.Click
        WebBrowser1.Navigate("http://limetorrents.cc")
    End Sub

    Private Sub YIFYTORRENTSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YIFYTORRENTSToolStripMenuItem.Click
        WebBrowser1.Navigate("http://yify-torrents.com")
    End Sub

    Private Sub BITSNOOPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BITSNOOPToolStripMenuItem.Click
        WebBrowser1.Navigate("http://bitsnoop.com")
    End Sub

    Private Sub SUMOTORRENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUMOTORRENTToolStripMenuItem.Click
        WebBrowser1.Navigate("http://sumotorrent.sx")
    End Sub

    Private Sub YTSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YTSToolStripMenuItem.Click
        WebBrowser1.Navigate("http://yts.to")
    End Sub

    Private Sub TORRENTDOWNLOADSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TORRENTDOWNLOADSToolStripMenuItem.Click
        WebBrowser1.Navigate("http://torrentsdownloads.me")
    End Sub

    Private Sub TORRENTHOUNDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TORRENTHOUNDToolStripMenuItem.Click
        WebBrowser1.Navigate("http://torrenthound.com")
    End Sub

    Private Sub DEMONOIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEMONOIDToolStripMenuItem.Click
        WebBrowser1.Navigate("http://demonoid.org")
    End Sub

    Private Sub FENOPYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FENOPYToolStripMenuItem.Click
        WebBrowser1.Navigate("https://fenopy.se")
    End Sub

    Private Sub BITPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BITPORTToolStripMenuItem.Click
        WebBrowser1.Navigate("https://bitport.io")
    End Sub

    Private Sub TORLOCKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TORLOCKToolStripMenuItem.Click
        WebBrowser1.Navigate("https://torlock.com")
    End Sub

    Private Sub BOXOPUSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BOXOPUSToolStripMenuItem.Click
        WebBrowser1.Navigate("https://boxopus.com")
    End Sub

    Private Sub BTSCENEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTSCENEToolStripMenuItem.Click
        WebBrowser1.Navigate("https://btscene.com")
    End Sub

    Private Sub TOORGLEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TOORGLEToolStripMenuItem.Click
        WebBrowser1.Navigate("https://toorgle.com")
    End Sub

    Private Sub SEEDPEERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEEDPEERToolStripMenuItem.Click
        WebBrowser1.Navigate("https://seedpeer.me")
    End Sub

    Private Sub VCDQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCDQToolStripMenuItem.Click
        WebBrowser1.Navigate("https://vcdq.com")
    End Sub

    Private Sub TORRENTFUNKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TORRENTFUNKToolStripMenuItem.Click
        WebBrowser1.Navigate("https://torrentfunk.com")
    End Sub

    Private Sub THUNDERBYTESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles THUNDERBYTESToolStripMenuItem.Click
        WebBrowser1.Navigate("https://thunderbytes.net")
    End Sub

    ''' <summary>
    ''' Setting this once at load, before any menu click, keeps script errors on the loaded pages
    ''' from opening error dialogs for every page visited later in this control.
    ''' </summary>
    Private Sub TurboTorrentBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.ScriptErrorsSuppressed = True

    End Sub

    ''' <summary>
    ''' Navigated is raised when the new document has started to load, so the indicator appears for
    ''' every navigation. This includes links the user clicks inside a page, not only menu choices.
    ''' Show on an already visible picture box has no further effect, so repeated events are
    ''' harmless.
    ''' </summary>
    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        PictureBox1.Show()

    End Sub

    ''' <summary>
    ''' On pages with frames, this event can be raised once per frame. The indicator is hidden at
    ''' the first completion, so it may vanish before every frame has finished. It may also briefly
    ''' reappear if a later frame raises Navigated again. Hide is likewise harmless when called
    ''' repeatedly.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        PictureBox1.Hide()

    End Sub
End Class
