Imports System.ComponentModel
Imports System.Net

''' <summary>
''' Main window with four embedded WebBrowser panes. The first two panes each have an address box, a
''' Go button and a back button, and the last two are only driven by fixed toolbar and menu targets.
''' Nearly every other handler is a one-line jump to a hard-coded page.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The version check runs synchronously inside Load, so the form waits on the HTTP round trip
    ''' (or its failure) before it finishes loading.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckForUpdates()
    End Sub


    ''' <summary>
    ''' Compares the server's published version string with this build's ProductVersion. On any
    ''' mismatch it opens the installer download; on a match it shows a confirmation box. Network or
    ''' HTTP failures end the check without any message.
    ''' </summary>
    Sub CheckForUpdates()
        ' The VA_UPDATE_SERVER environment variable overrides the built-in base address. The value
        ' is used as a plain string prefix, so it must end with a slash: a base ending in
        ' "/VA-Client/" yields ".../VA-Client/Update.txt?dl=1".
        Dim server As String = If(Environment.GetEnvironmentVariable("VA_UPDATE_SERVER"), "https://www.portal.example/sw/VA-Suite/VA-Client/")
        ' WebRequest.Create returns a WebRequest and is narrowed to HttpWebRequest here. A base
        ' address with a non-HTTP scheme would therefore fail at this cast rather than inside the
        ' Try below.
        Dim request As HttpWebRequest = WebRequest.Create(server + "Update.txt?dl=1")
        Dim response As HttpWebResponse
        ' GetResponse throws WebException for connection failures and for non-success status codes
        ' such as 404. Both are treated as "no update information" and the method returns
        ' silently.
        Try
            response = request.GetResponse()
        Catch e As WebException
            Return
        End Try
        ' The whole body is read as text. The server file is expected to hold nothing but a
        ' version string such as 1.2.0.0.
        Dim reader As IO.StreamReader = New IO.StreamReader(response.GetResponseStream())

        Dim latestVersion As String = reader.ReadToEnd().Trim()
        reader.Close()
        response.Close()
        If latestVersion = Application.ProductVersion Then
            MsgBox("HI JANE!.......SERVER UPDATE CHECK: Latest Version Running - ENJOY! :=D")
        Else
            MsgBox("UPDATE AVAILABLE JANE! Download Will Begin After You Close This Box. NOTE: ALL PCs Now Block .exe files by default. You must remember to Run Anyway or Open File if blocked by your Firewall and anti-virus software.  This is a SAFE file! :=D")
            ' The installer is not downloaded in-process. The address is handed to Process.Start
            ' after the message box is closed, reusing the same base address as the version file.
            Process.Start(server + "VA-Client.exe?dl=1")
        End If
    End Sub


    ''' <summary>
    ''' Pressing Enter in the first address box runs the same navigation as the Go button, so both
    ''' entry points share one set of input rules.
    ''' </summary>
    Private Sub TextBoxAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxAddress.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Navigate1(TextBoxAddress.Text)
        End If

    End Sub

    Private Sub goButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goButton.Click
        Navigate1(TextBoxAddress.Text)
    End Sub

    ''' <summary>
    ''' Normalises user-typed text for the first pane and navigates to it. Empty input and the
    ''' literal about:blank are ignored, so pressing Go while the box shows the blank page does
    ''' nothing.
    ''' </summary>
    Private Sub Navigate1(ByVal address As String)
        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And Not address.StartsWith("https://") Then
            address = "http://" + address
        End If
        ' Text that still fails Uri parsing after prefixing is dropped silently. The address box
        ' keeps what the user typed, and no navigation happens.
        Try
            WebBrowser1.Navigate(New Uri(address))
        Catch e As System.UriFormatException
            Return
        End Try
    End Sub

    ''' <summary>
    ''' After every completed navigation, including redirects, back navigation and the fixed menu
    ''' jumps, the box is overwritten with the pane's actual URL. As a result, it shows the
    ''' normalised address rather than the typed text.
    ''' </summary>
    Private Sub webBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        TextBoxAddress.Text = WebBrowser1.Url.ToString()
    End Sub

    ''' <summary>
    ''' Go button for the second pane. Its wiring mirrors the first pane, but it is bound to the
    ''' second address box and browser.
    ''' </summary>
    Private Sub goButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goButton1.Click
        Navigate2(TextBoxAddress2.Text)
    End Sub

    ''' <summary>
    ''' Same rules as Navigate1, applied to the second pane and its address box. A change to the
    ''' input rules has to be made in both methods for the panes to behave alike.
    ''' </summary>
    Private Sub Navigate2(ByVal address As String)
        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And Not address.StartsWith("https://") Then
            address = "http://" + address
        End If
        Try
            WebBrowser2.Navigate(New Uri(address))
        Catch e As System.UriFormatException
            Return
        End Try
    End Sub


    ''' <summary>
    ''' Enter in the second address box routes through Navigate2, matching the Go button.
    ''' </summary>
    Private Sub TextBoxAddress2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxAddress2.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Navigate2(TextBoxAddress2.Text)
        End If

    End Sub

    ''' <summary>
    ''' Keeps the second address box in step with the second pane's real location after each
    ''' navigation.
    ''' </summary>
    Private Sub webBrowser2_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser2.Navigated
        TextBoxAddress2.Text = WebBrowser2.Url.ToString()
    End Sub

    ''' <summary>
    ''' GoBack is reached only while the button is enabled, and the CanGoBackChanged handler below
    ''' enables it only while the pane has history.
    ''' </summary>
    Private Sub backButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backButton.Click
        WebBrowser1.GoBack()
    End Sub

    ''' <summary>
    ''' The browser raises this whenever its history state flips. Tying Enabled to CanGoBack greys
    ''' the back button out on the first page.
    ''' </summary>
    Private Sub WebBrowser1_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.CanGoBackChanged
        backButton.Enabled = WebBrowser1.CanGoBack
    End Sub

    ''' <summary>
    ''' Back button for the second pane, kept usable only while that pane has history.
    ''' </summary>
    Private Sub BackButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backButton2.Click
        WebBrowser2.GoBack()
    End Sub

    ''' <summary>
    ''' Mirrors the first pane's rule: the second back button is enabled exactly when the second
    ''' pane can go back.
    ''' </summary>
    Private Sub WebBrowser2_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser2.CanGoBackChanged
        backButton2.Enabled = WebBrowser2.CanGoBack
    End Sub

    ''' <summary>
    ''' The fixed-target handlers use the Navigate(String) overload directly. They bypass
    ''' Navigate1's empty, about:blank and scheme checks, which is possible because their addresses
    ''' are complete.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' TASKS
        WebBrowser1.Navigate("http://portal.example/TMTE-TaskCMS/?p=3944")
    End Sub

    ''' <summary>
    ''' The module menu entries all load pages of the same portal into the first pane; the entries
    ''' differ only in the page number in the query string.
    ''' </summary>
    Private Sub MODULE1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MODULE1ToolStripMenuItem.Click
        WebBrowser1.Navigate("http://portal.example/TMTE-TaskCMS/?p=3938")
    End Sub

    Private Sub MODULE2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MODULE2ToolStripMenuItem.Click
        WebBrowser1.Navigate("http://portal.example/TMTE-TaskCMS/?p=3939")
    End Sub

    Private Sub MODULE3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MODULE3ToolStripMenuItem.Click
        WebBrowser1.Navigate("http://portal.example/TMTE-TaskCMS/?p=3940")
    End Sub

    Private Sub MODULE4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MODULE4ToolStripMenuItem.Click
        WebBrowser1.Navigate("http://portal.example/TMTE-TaskCMS/?p=3941")
    End Sub

    Private Sub MODULE5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MODULE5ToolStripMenuItem.Click
        WebBrowser1.Navigate("http://portal.example/TMTE-TaskCMS/?p=3942")
    End Sub

    ''' <summary>
    ''' Loads in the first pane the same address that the Barbados entry further down loads in the
    ''' second pane.
    ''' </summary>
    Private Sub BarbadosSandalsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarbadosSandalsToolStripMenuItem.Click
        WebBrowser1.Navigate("http://inclusiveresortsbarbados.com")
    End Sub

    ''' <summary>
    ''' Opens the portal's login gate in the first pane. Later portal pages are viewed in that same
    ''' pane, so whatever session state it holds is there when they load.
    ''' </summary>
    Private Sub LOGINToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGINToolStripMenuItem.Click
        WebBrowser1.Navigate("http://portal.example/TMTE-TaskCMS/?security-gate")
    End Sub

    ''' <summary>
    ''' From here on, the social, publishing and directory entries all target the second pane. The
    ''' first pane keeps its portal page while these open.
    ''' </summary>
    Private Sub FacebookProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookProfileToolStripMenuItem.Click
        WebBrowser2.Navigate("http://facebook.com")
    End Sub

    Private Sub FacebookGroupsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookGroupsToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.facebook.com/groups/?category=discover")
    End Sub

    Private Sub TwitterSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterSearchToolStripMenuItem.Click
        WebBrowser2.Navigate("https://twitterfall.com/")
    End Sub

    Private Sub TwitterPostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterPostToolStripMenuItem.Click
        WebBrowser2.Navigate("http://twitter.com")
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeToolStripMenuItem.Click
        WebBrowser2.Navigate("http://youtube.com/")
    End Sub

    Private Sub LinkedInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkedInToolStripMenuItem.Click
        WebBrowser2.Navigate("http://linkedin.com")
    End Sub

    Private Sub CraigslistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CraigslistToolStripMenuItem.Click
        WebBrowser2.Navigate("http://craigslist.org/")
    End Sub

    ''' <summary>
    ''' This entry and the ClassiphoriumToolStripMenuItem handler below both load the same address
    ''' in the second pane. Changing one target leaves the other unchanged.
    ''' </summary>
    Private Sub ClassiphoriumToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassiphoriumToolStripMenuItem1.Click
        WebBrowser2.Navigate("http://classiphorium.com")
    End Sub

    Private Sub BackpageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackpageToolStripMenuItem.Click
        WebBrowser2.Navigate("http://backpage.com/")
    End Sub

    Private Sub SlideshareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlideshareToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.slideshare.net/")
    End Sub

    Private Sub PreziToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreziToolStripMenuItem.Click
        WebBrowser2.Navigate("https://prezi.com/")
    End Sub

    Private Sub EmazeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmazeToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.emaze.com/")
    End Sub

    ''' <summary>
    ''' Opens the upload page directly, unlike the general video entry above, which loads the site
    ''' root.
    ''' </summary>
    Private Sub YoutubeUploadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeUploadToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.youtube.com/upload")
    End Sub

    Private Sub OpenToonzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToonzToolStripMenuItem.Click
        WebBrowser2.Navigate("https://opentoonz.github.io/e/")
    End Sub

    Private Sub PowtoonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowtoonToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.powtoon.com/home/")
    End Sub

    Private Sub AnimakerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimakerToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.animaker.com/")
    End Sub

    Private Sub SniplyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SniplyToolStripMenuItem.Click
        WebBrowser2.Navigate("http://snip.ly/")
    End Sub

    Private Sub DiigoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiigoToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.diigo.com/index")
    End Sub

    Private Sub ScoopitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScoopitToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.scoop.it/")
    End Sub

    Private Sub PinterestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PinterestToolStripMenuItem.Click
        WebBrowser2.Navigate("https://www.pinterest.com/")
    End Sub

    Private Sub ClipzineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClipzineToolStripMenuItem.Click
        WebBrowser2.Navigate("http://www.clipzine.me/about.cz")
    End Sub

    Private Sub HootsuiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HootsuiteToolStripMenuItem.Click
        WebBrowser2.Navigate("https://hootsuite.com/#")
    End Sub

    Private Sub IFTTTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IFTTTToolStripMenuItem.Click
        WebBrowser2.Navigate("https://ifttt.com/")
    End Sub

    Private Sub AlltopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlltopToolStripMenuItem.Click
        WebBrowser2.Navigate("http://alltop.com/")
    End Sub

    Private Sub BizsugarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BizsugarToolStripMenuItem.Click
        WebBrowser2.Navigate("http://www.bizsugar.com/")
    End Sub

    Private Sub BlogengageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlogengageToolStripMenuItem.Click
        WebBrowser2.Navigate("http://blogengage.com/")
    End Sub

    Private Sub BlokubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlokubeToolStripMenuItem.Click
        WebBrowser2.Navigate("http://blokube.com/")
    End Sub

    Private Sub AffbuzzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffbuzzToolStripMenuItem.Click
        WebBrowser2.Navigate("http://affbuzz.com/")
    End Sub

    Private Sub ListlyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListlyToolStripMenuItem.Click
        WebBrowser2.Navigate("https://list.ly/")
    End Sub

    Private Sub DollarrcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DollarrcomToolStripMenuItem.Click
        WebBrowser2.Navigate("http://5dollarr.com")
    End Sub

    ''' <summary>
    ''' The newswire and game entries point at the same portal host as the first pane's task pages
    ''' but open in the second pane.
    ''' </summary>
    Private Sub NewswireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewswireToolStripMenuItem.Click
        WebBrowser2.Navigate("http://portal.example/newswire/")
    End Sub

    Private Sub SpaceperiumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpaceperiumToolStripMenuItem.Click
        WebBrowser2.Navigate("http://portal.example/Games/spaceperium/")
    End Sub

    Private Sub AritmetaiUniversityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AritmetaiUniversityToolStripMenuItem.Click
        WebBrowser2.Navigate("http://arithmetaiuniversity.org")
    End Sub

    ''' <summary>
    ''' The second of the two menu entries that share this address.
    ''' </summary>
    Private Sub ClassiphoriumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassiphoriumToolStripMenuItem.Click
        WebBrowser2.Navigate("http://classiphorium.com")
    End Sub

    Private Sub CBHostingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBHostingToolStripMenuItem.Click
        WebBrowser2.Navigate("http://hosting.example")
    End Sub

    Private Sub EscaloveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EscaloveToolStripMenuItem.Click
        WebBrowser2.Navigate("http://escalove.com")
    End Sub

    Private Sub FundingaltToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FundingaltToolStripMenuItem.Click
        WebBrowser2.Navigate("http://fundingalt.com")
    End Sub

    Private Sub IKnowdleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IKnowdleToolStripMenuItem.Click
        WebBrowser2.Navigate("http://iknowdle.com")
    End Sub

    ''' <summary>
    ''' Same destination as the first pane's Barbados entry, but shown in the second pane.
    ''' </summary>
    Private Sub BarbadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarbadosToolStripMenuItem.Click
        WebBrowser2.Navigate("http://inclusiveresortsbarbados.com")
    End Sub

    Private Sub GrenadaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrenadaToolStripMenuItem.Click
        WebBrowser2.Navigate("http://inclusiveresortsgrenada.com")
    End Sub

    Private Sub InterestNexusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterestNexusToolStripMenuItem.Click
        WebBrowser2.Navigate("http://interestnexus.com")
    End Sub

    Private Sub LaptopCheapDealsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaptopCheapDealsToolStripMenuItem.Click
        WebBrowser2.Navigate("http://laptopcheapdeals.com")
    End Sub

    Private Sub NationwideWorkerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NationwideWorkerToolStripMenuItem.Click
        WebBrowser2.Navigate("http://nationwideworker.com")
    End Sub

    Private Sub TrafficsenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrafficsenderToolStripMenuItem.Click
        WebBrowser2.Navigate("http://trafficsender.us")
    End Sub

    Private Sub ViralPoliticalMachineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViralPoliticalMachineToolStripMenuItem.Click
        WebBrowser2.Navigate("http://viralpoliticalmachine.com")
    End Sub

    Private Sub WebperiumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebperiumToolStripMenuItem.Click
        WebBrowser2.Navigate("http://webperium.com")
    End Sub



    Private Sub TrafficulousToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrafficulousToolStripMenuItem.Click
        WebBrowser2.Navigate("http://trafficulous.com")
    End Sub

    ''' <summary>
    ''' The third pane is driven only by this button and its restore item. It has no address box, so
    ''' its location is never shown or edited as text.
    ''' </summary>
    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click
        WebBrowser3.Navigate("https://www.youtube.com/playlist?list=VA_TRAINING_PLAYLIST_ID")
    End Sub

    ''' <summary>
    ''' The fourth pane works the same way: a fixed playlist from this button, plus a restore item
    ''' that returns it to the pad page.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        WebBrowser4.Navigate("https://www.youtube.com/playlist?list=ADVERTISER_TRAINING_PLAYLIST_ID")
    End Sub
    ' PAD restores.
    Private Sub RestoreBrowser4PadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreBrowser4PadToolStripMenuItem.Click
        ' Sends the fourth pane back to the pad page, replacing whatever playlist or page it was
        ' showing.
        WebBrowser4.Navigate("http://editpad.org")
    End Sub

    Private Sub RestoreBrowser3PADToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreBrowser3PADToolStripMenuItem.Click
        ' Restores the third pane to the same pad address used for the fourth pane.
        WebBrowser3.Navigate("http://editpad.org")
    End Sub
End Class
