''' <summary>
''' Runs with MONO_BROWSER_ENGINE=webkit, so that the form's WebBrowser uses the stand-in engine
''' from stubs/, and under Xvfb. Each test takes the form as the program's Main does, from My.Forms.
''' </summary>
Public Class TurboTorrentBrowserTests
    Implements IDisposable

    ''' <summary>
    ''' Taken from the My.Forms default instance, which VB recreates when the previous one has been
    ''' disposed, so each test starts with a fresh form.
    ''' </summary>
    Private ReadOnly Form As TurboTorrentBrowser = My.MyProject.Forms.TurboTorrentBrowser

    Public Sub New()
        Form.Show()
        ' Lets the messages queued by Show be processed before any assertion reads the form.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the form makes the next test's My.Forms access build a new instance instead of
        ' reusing this one.
        Form.Dispose()
    End Sub

    <Fact>
    Public Sub Form_opens_with_its_menu_and_resources()
        Assert.Equal("Turbo Torrent Browser", Form.Text)
        ' Counts only the strip's top-level items, not entries nested under them.
        Assert.Equal(26, Form.MenuStrip1.Items.Count)
        Assert.Equal(16, Form.Icon.Width)
        Assert.NotNull(Form.PictureBox1.Image)
        ' The picture starts hidden, and the last test checks that it is shown only while a page
        ' is loading.
        Assert.False(Form.PictureBox1.Visible)
        Assert.True(Form.WebBrowser1.ScriptErrorsSuppressed)
    End Sub

    <Fact>
    Public Sub Each_menu_entry_navigates_to_its_site()
        Dim sites As New Dictionary(Of ToolStripMenuItem, String) From {
            {Form.ThePirateBayToolStripMenuItem1, "https://thepiratebay.org"},
            {Form.TheOldPirateBayToolStripMenuItem, "http://oldpiratebay.org"},
            {Form.KICKASSTORRENTSToolStripMenuItem, "http://kickasstorrents.to"},
            {Form.TORRENTZToolStripMenuItem, "http://torrentz.eu"},
            {Form.YTSToolStripMenuItem, "http://yts.to"},
            {Form.EXTRATORRENTToolStripMenuItem, "http://extratorrent.cc"},
            {Form.EZTVToolStripMenuItem, "http://eztv.it"},
            {Form.RARBGToolStripMenuItem, "http://rarbg.com"},
            {Form.ISOHUNTToolStripMenuItem, "http://isohunt.to"},
            {Form.XToolStripMenuItem, "http://1337x.to"},
            {Form.LIMETORRENTSToolStripMenuItem, "http://limetorrents.cc"},
            {Form.YIFYTORRENTSToolStripMenuItem, "http://yify-torrents.com"},
            {Form.BITSNOOPToolStripMenuItem, "http://bitsnoop.com"},
            {Form.SUMOTORRENTToolStripMenuItem, "http://sumotorrent.sx"},
            {Form.TORRENTDOWNLOADSToolStripMenuItem, "http://torrentsdownloads.me"},
            {Form.TORRENTHOUNDToolStripMenuItem, "http://torrenthound.com"},
            {Form.DEMONOIDToolStripMenuItem, "http://demonoid.org"},
            {Form.FENOPYToolStripMenuItem, "https://fenopy.se"},
            {Form.BITPORTToolStripMenuItem, "https://bitport.io"},
            {Form.TORLOCKToolStripMenuItem, "https://torlock.com"},
            {Form.BOXOPUSToolStripMenuItem, "https://boxopus.com"},
            {Form.BTSCENEToolStripMenuItem, "https://btscene.com"},
            {Form.TOORGLEToolStripMenuItem, "https://toorgle.com"},
            {Form.SEEDPEERToolStripMenuItem, "https://seedpeer.me"},
            {Form.VCDQToolStripMenuItem, "https://vcdq.com"},
            {Form.TORRENTFUNKToolStripMenuItem, "https://torrentfunk.com"},
            {Form.THUNDERBYTESToolStripMenuItem, "https://thunderbytes.net"}}
        Dim reached As Uri = Nothing
        ' The lambda writes the captured local, so an assertion can see the URL only if Navigated
        ' fires during PerformClick.
        AddHandler Form.WebBrowser1.Navigated, Sub(sender, e) reached = e.Url

        ' This item differs from ThePirateBayToolStripMenuItem1, and clicking it must raise no
        ' navigation.
        Form.THEPIRATEBAYToolStripMenuItem.PerformClick()
        Assert.Null(reached)
        For Each site In sites
            ' Resetting before every click means an item that does not navigate fails the test
            ' instead of passing with the previous site's Uri.
            reached = Nothing
            site.Key.PerformClick()
            Assert.Equal(New Uri(site.Value), reached)
        Next
    End Sub

    <Fact>
    Public Sub Loading_picture_shows_on_Navigated_and_hides_on_DocumentCompleted()
        Dim shownOnNavigated, shownOnCompleted As Boolean
        ' Event delegates run in subscription order, so these run after the form's own handlers
        ' and record Visible as each event leaves it.
        AddHandler Form.WebBrowser1.Navigated, Sub(sender, e) shownOnNavigated = Form.PictureBox1.Visible
        AddHandler Form.WebBrowser1.DocumentCompleted, Sub(sender, e) shownOnCompleted = Form.PictureBox1.Visible

        Form.KICKASSTORRENTSToolStripMenuItem.PerformClick()
        Assert.True(shownOnNavigated)
        Assert.False(shownOnCompleted)
        ' The picture stays hidden once loading has finished.
        Assert.False(Form.PictureBox1.Visible)
    End Sub
End Class
