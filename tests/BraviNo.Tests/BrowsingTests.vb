''' <summary>
''' The browsing jobs, through FormBraviNo as the program builds it, with the engine stand-in
''' loading pages from 127.0.0.1.
''' </summary>
Public Class BrowsingTests
    Inherits ProgramTest

    Private ReadOnly Form As FormBraviNo = StartMainWindow()

    Private Function Buttons() As Button()
        Return {Form.ButtonWebBrowser1, Form.ButtonWebBrowser2, Form.ButtonWebBrowser3, Form.ButtonWebBrowser4, Form.ButtonWebBrowser5,
                Form.ButtonWebBrowser6, Form.ButtonWebBrowser7, Form.ButtonWebBrowser8, Form.ButtonWebBrowser9, Form.ButtonWebBrowser10}
    End Function

    Private Function Slots() As WebBrowser()
        Return {Form.WebBrowser1, Form.WebBrowser2, Form.WebBrowser3, Form.WebBrowser4, Form.WebBrowser5,
                Form.WebBrowser6, Form.WebBrowser7, Form.WebBrowser8, Form.WebBrowser9, Form.WebBrowser10}
    End Function

    <Fact>
    Public Sub SwitchSlot_BringsItToFrontMarksItPinkAndShowsItsTitleAndAddress()
        Dim third As String = Page("/third", "Third page")
        Form.WebBrowser3.Navigate(third)

        Form.ButtonWebBrowser3.PerformClick()

        ' Child index 0 is the front of the panel's z-order, so the clicked slot now covers the
        ' other nine.
        Assert.Equal(0, Form.PanelBrowser.Controls.GetChildIndex(Form.WebBrowser3))
        ' The buttons come back in slot order from Buttons(), so only the third entry may be pink
        ' and the other nine stay gold.
        Assert.Equal({Color.Gold, Color.Gold, Color.Pink, Color.Gold, Color.Gold, Color.Gold, Color.Gold, Color.Gold, Color.Gold, Color.Gold}, Buttons().Select(Function(b) b.BackColor))
        Assert.Equal("Third page", Form.ButtonWebBrowser3.Text)
        Assert.Equal(third, Form.TextBoxUrl.Text)
        Assert.Equal("WebBrowser3", Form.TextBoxWebBrowser.Text)

        ' Every slot button selects its own slot.
        For i As Integer = 0 To 9
            ' Buttons() and Slots() list the controls in the same order, so index i pairs slot
            ' button i + 1 with WebBrowser(i + 1), which TextBoxWebBrowser names.
            Buttons()(i).PerformClick()
            Assert.Equal("WebBrowser" & (i + 1), Form.TextBoxWebBrowser.Text)
            Assert.Equal(0, Form.PanelBrowser.Controls.GetChildIndex(Slots()(i)))
            ' Exactly one pink button after each click shows that selecting a slot also returns
            ' the previous one to gold.
            Assert.Equal(1, Buttons().Count(Function(b) b.BackColor = Color.Pink))
        Next
    End Sub

    <Fact>
    Public Sub GoToAddress_EnterAndGoLoadInTheSelectedSlotAndTheTitleFollows()
        Dim first As String = Page("/enter", "By Enter")
        Dim second As String = Page("/go", "By Go")
        Form.ButtonWebBrowser2.PerformClick()

        Form.TextBoxUrl.Text = first
        ' An ordinary key must not navigate: the slot still shows about:blank after "a" and loads
        ' only when the carriage return arrives.
        TypeKey(Form.TextBoxUrl, "a"c)
        Assert.Equal("about:blank", Form.WebBrowser2.Url.ToString())
        TypeKey(Form.TextBoxUrl, ControlChars.Cr)
        Assert.Equal(first, Form.WebBrowser2.Url.ToString())

        Form.TextBoxUrl.Text = second
        Form.ButtonGo.PerformClick()
        Assert.Equal(second, Form.WebBrowser2.Url.ToString())
        ' Go loads only the slot chosen by ButtonWebBrowser2, so slot 1 keeps its blank page.
        Assert.Equal("about:blank", Form.WebBrowser1.Url.ToString())

        ' A navigation in any slot writes the address box and so the window title.
        Form.WebBrowser5.Navigate(first)
        Assert.Equal(first, Form.TextBoxUrl.Text)
        ' The window title is "WelriDex Browser", ten spaces, then the address box's text, so it
        ' follows any slot's navigation even though slot 5 is not selected.
        Assert.Equal("WelriDex Browser          " & first, Form.Text)
    End Sub

    <Fact>
    Public Sub BackAndForward_MoveThroughTheSlotsHistoryAndStopAtEitherEnd()
        Dim one As String = Page("/one", "One")
        Dim two As String = Page("/two", "Two")
        Form.ButtonWebBrowser4.PerformClick()
        ' With no history, Back leaves the slot on about:blank instead of failing.
        Form.ButtonBack.PerformClick()
        Assert.Equal("about:blank", Form.WebBrowser4.Url.ToString())

        Form.WebBrowser4.Navigate(one)
        Form.WebBrowser4.Navigate(two)
        Form.ButtonBack.PerformClick()
        Assert.Equal(one, Form.WebBrowser4.Url.ToString())
        Form.ButtonForward.PerformClick()
        Assert.Equal(two, Form.WebBrowser4.Url.ToString())
        ' A second Forward at the end of the history stays on two.
        Form.ButtonForward.PerformClick()
        Assert.Equal(two, Form.WebBrowser4.Url.ToString())
    End Sub

    <Fact>
    Public Sub Refresh_LoadsTheSlotsPageAgain()
        Dim address As String = Page("/changing", "Before")
        Form.WebBrowser1.Navigate(address)
        ' Page is called again on the same path with a new title, so only a real reload can
        ' produce "After"; a cached or unchanged document would still read "Before".
        Page("/changing", "After")

        Form.ButtonRefresh.PerformClick()

        Assert.Equal("After", Form.WebBrowser1.DocumentTitle)
        Assert.Equal(address, Form.WebBrowser1.Url.ToString())
    End Sub

    <Fact>
    Public Sub CopyAndPaste_GoThroughTheClipboard()
        Dim address As String = Page("/copied", "Copied")
        Form.TextBoxUrl.Text = address
        ' Slot 1 is the selected slot from the start, so ButtonCopy takes the box's text and the
        ' later paste and load act on WebBrowser1.
        Form.ButtonCopy.PerformClick()
        Assert.Equal(address, Clipboard.GetText())

        Form.TextBoxUrl.Text = ""
        ' Copy with an empty box leaves the clipboard as it is.
        Form.ButtonCopy.PerformClick()
        Assert.Equal(address, Clipboard.GetText())
        ' Paste both fills the box from the clipboard and loads that address in the selected slot.
        Form.ButtonPaste.PerformClick()
        Assert.Equal(address, Form.TextBoxUrl.Text)
        Assert.Equal(address, Form.WebBrowser1.Url.ToString())

        ' With no text on the clipboard a message says so, and Go still runs with the box as it is.
        Clipboard.SetImage(New Bitmap(2, 2))
        Form.TextBoxUrl.Text = Page("/kept", "Kept")
        ' MessageOf returns the text the click shows; the failed paste leaves the box untouched,
        ' so the Go that follows loads the page just written into it.
        Assert.Equal("Data in the clipboard is not availble for entry into a textbox", MessageOf(AddressOf Form.ButtonPaste.PerformClick))
        ' The expected address is built from Site rather than read back from the box, so it shows
        ' what was actually loaded.
        Assert.Equal(Site & "kept", Form.WebBrowser1.Url.ToString())
        Assert.Equal("Kept", Form.WebBrowser1.DocumentTitle)

        ' So with an empty clipboard.
        Clipboard.Clear()
        Assert.Equal("Data in the clipboard is not availble for entry into a textbox", MessageOf(AddressOf Form.ButtonPaste.PerformClick))
        Assert.Equal(Site & "kept", Form.WebBrowser1.Url.ToString())
    End Sub

    <Fact>
    Public Sub TextSize_SetsEveryElementInStepsOfTwoAndStopsAt6And40()
        Form.WebBrowser1.Navigate(Page("/text", "Text", "<p id=""a"" style=""color:red"">Some <b>text</b></p><div>more</div>"))
        ' Distinct styles across all elements collapse to a single entry only when every element
        ' carries the same font-size.
        Dim sizes As Func(Of IEnumerable(Of String)) = Function() Form.WebBrowser1.Document.All.Cast(Of HtmlElement)().Select(Function(element) element.Style).Distinct()

        Form.ButtonSizePlus.PerformClick()
        Assert.Equal({"font-size:12pt;"}, sizes())
        ' The element count is unchanged by the resize, so the buttons restyle elements without
        ' adding any.
        Assert.Equal(6, Form.WebBrowser1.Document.All.Count)

        For i As Integer = 1 To 14
            ' An empty message means no box was shown; 12pt plus 14 steps of 2 reaches 12 + 28 =
            ' 40pt without any warning.
            Assert.Equal("", MessageOf(AddressOf Form.ButtonSizePlus.PerformClick))
        Next
        ' The fifteenth click past 12pt would exceed 40, so it shows the maximum message and the
        ' size stays at 40pt.
        Assert.Equal("Reached the Maximum!", MessageOf(AddressOf Form.ButtonSizePlus.PerformClick))
        Assert.Equal({"font-size:40pt;"}, sizes())

        For i As Integer = 1 To 17
            ' Seventeen steps of 2 take 40pt down to 40 − 34 = 6pt, the lower bound, still without
            ' a message.
            Form.ButtonSizeMinus.PerformClick()
        Next
        Assert.Equal({"font-size:6pt;"}, sizes())
        Assert.Equal("Reached the Minimum!", MessageOf(AddressOf Form.ButtonSizeMinus.PerformClick))
        ' At 6pt the minus button refuses and the size stays at 6pt.
        Assert.Equal({"font-size:6pt;"}, sizes())
    End Sub

    <Fact>
    Public Sub Snapshot_CapturesTheBrowserAreaShowsItAndPutsItOnTheClipboard()
        Assert.Equal("Image saved to clipboard.", MessageOf(AddressOf Form.ButtonSnapshot.PerformClick))

        ' The captured image matches the browser panel's size, and the picture box is raised to
        ' child index 0 so it covers the slots.
        Assert.Equal(Form.PanelBrowser.Bounds.Size, Form.PictureBox1.Image.Size)
        Assert.Equal(0, Form.PanelBrowser.Controls.GetChildIndex(Form.PictureBox1))
        Assert.True(Clipboard.ContainsImage())

        ' A main window that fills the whole screen is read no further than the screen's edge.
        Form.WindowState = FormWindowState.Normal
        ' Setting Normal first lets the bounds take effect, so the window covers exactly the
        ' primary screen.
        Form.Bounds = Screen.PrimaryScreen.Bounds
        Assert.Equal("Image saved to clipboard.", MessageOf(AddressOf Form.ButtonSnapshot.PerformClick))
        ' Here the image must equal the panel's own size, so a capture that reached past the
        ' screen's edge would make this check fail.
        Assert.Equal(Form.PanelBrowser.Size, Form.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub NumberLabels_ShowXWhilePressedAndBlankTheirSlot()
        ' Label2 and Label3 are not in the list: Label1 and Label4 to Label12 are the number
        ' labels of slots 1 to 10, in order.
        Dim labels As Label() = {Form.Label1, Form.Label4, Form.Label5, Form.Label6, Form.Label7, Form.Label8, Form.Label9, Form.Label10, Form.Label11, Form.Label12}
        For i As Integer = 0 To 9
            Dim label As Label = labels(i)
            Dim number As String = label.Text
            Slots()(i).Navigate(Page("/slot", "Slot"))
            Press(label)
            Assert.Equal("x", label.Text)
            Release(label)
            Assert.Equal(number, label.Text)
            Click(label)
            ' A click on the number label sends its own slot back to about:blank, even though that
            ' slot was never selected.
            Assert.Equal("about:blank", Slots()(i).Url.ToString())
        Next
    End Sub

    <Fact>
    Public Sub PopUp_LoadsInTheFirstBlankSlotElseInANewMainWindow()
        Dim target As String = Page("/popup", "Pop-up")
        Dim opener As String = Page("/opener", "Opener", "<a href=""popup"" target=""_blank"">open</a>")
        Form.WebBrowser1.Navigate(opener)
        Form.WebBrowser2.Navigate(opener)

        ' Slots 1 and 2 hold the opener, so the first blank slot is 3 and the pop-up loads there
        ' while slot 1 keeps its page.
        ClickLink(Form.WebBrowser1, "open")

        Assert.Equal(target, Form.WebBrowser3.Url.ToString())
        Assert.Equal(opener, Form.WebBrowser1.Url.ToString())

        For Each slot As WebBrowser In Slots()
            slot.Navigate(opener)
        Next
        ' With all ten slots in use, the pop-up opens a second main window, and Single requires
        ' exactly one window other than Form.
        ClickLink(Form.WebBrowser7, "open")

        Dim opened As FormBraviNo = Application.OpenForms.OfType(Of FormBraviNo)().Single(Function(f) f IsNot Form)
        Assert.Equal(target, opened.WebBrowser1.Url.ToString())
        Assert.All(Slots(), Sub(slot) Assert.Equal(opener, slot.Url.ToString()))
    End Sub

    <Fact>
    Public Sub SidePanel_HideShowAndResizeLayThePanelsOut()
        Form.WindowState = FormWindowState.Normal
        Form.Size = New Size(1000, 700)
        ' At a width of 1000 the side panel takes 175 pixels: the browser is 825 wide, the title
        ' panel starts at x 825 below the 27-pixel top strip and is 700 − 27 = 673 high, and
        ' PanelGo sits 80 pixels from the right edge at x 920.
        Assert.Equal(825, Form.PanelBrowser.Width)
        Assert.Equal(New Point(825, 27), Form.PanelTitle.Location)
        Assert.Equal(673, Form.PanelTitle.Height)
        Assert.Equal(New Point(920, 0), Form.PanelGo.Location)

        Form.ButtonHideTitle.PerformClick()
        Assert.False(Form.PanelTitle.Visible)
        Assert.Equal("<<", Form.ButtonHideTitle.Text)
        ' Hiding the side panel gives its 175 pixels back, so the browser fills the full 1000 and
        ' the button flips to "<<".
        Assert.Equal(1000, Form.PanelBrowser.Width)

        Form.Size = New Size(900, 700)
        ' While the side panel is hidden, a resize keeps the browser at the whole width, 900.
        Assert.Equal(900, Form.PanelBrowser.Width)

        Form.ButtonHideTitle.PerformClick()
        Assert.True(Form.PanelTitle.Visible)
        Assert.Equal(">>", Form.ButtonHideTitle.Text)
        ' Showing the panel again takes its 175 pixels from the current width: 900 − 175 = 725,
        ' with the title panel at x 725.
        Assert.Equal(725, Form.PanelBrowser.Width)
        Assert.Equal(New Point(725, 27), Form.PanelTitle.Location)
    End Sub

    <Fact>
    Public Sub Buttons_TurnRedWhilePressedAndLightGreenWhenReleased()
        For Each button As Button In {Form.ButtonGo, Form.ButtonCopy, Form.ButtonPaste, Form.ButtonRefresh, Form.ButtonForward, Form.ButtonBack,
                                      Form.ButtonHome, Form.ButtonSizeMinus, Form.ButtonSizePlus, Form.ButtonAddToFavorite, Form.ButtonFavorite,
                                      Form.ButtonSave, Form.ButtonPrint, Form.ButtonHomepageEdit, Form.ButtonPasteUrl, Form.ButtonSaveHomePage,
                                      Form.ButtonSetStartPage, Form.ButtonSnapshot}
            ' All eighteen buttons, including the home-page and start-page ones, share this
            ' red-on-press and light-green-on-release feedback.
            Press(button)
            Assert.Equal(Color.Red, button.BackColor)
            Release(button)
            Assert.Equal(Color.LightGreen, button.BackColor)
        Next
    End Sub

    <Fact>
    Public Sub GoToAddress_WithoutSchemeGetsHttpAnInvalidOneLeavesTheSlotAndAFailedOneSaysWhy()
        Dim plain As String = Page("/plain", "Plain")
        Form.TextBoxUrl.Text = plain.Substring("http://".Length)
        Form.ButtonGo.PerformClick()
        Assert.Equal(plain, Form.WebBrowser1.Url.ToString())

        Form.TextBoxUrl.Text = "http://[bad"
        Form.ButtonGo.PerformClick()
        ' An address that cannot be parsed leaves the slot on its previous page instead of
        ' navigating or throwing.
        Assert.Equal(plain, Form.WebBrowser1.Url.ToString())

        Form.TextBoxUrl.Text = Site & "missing"
        Form.ButtonGo.PerformClick()
        Assert.Equal(Site & "missing", Form.WebBrowser1.Url.ToString())
        ' A valid address that the server lacks is still loaded, and the error page it returns,
        ' containing 404, is what the slot shows.
        Assert.Contains("404", Form.WebBrowser1.Document.Body.InnerText)
    End Sub

    <Fact>
    Public Sub LinkClick_FollowsALinkInTheSameSlotAndShowsItInTheStatusText()
        Dim target As String = Page("/followed", "Followed")
        Form.WebBrowser2.Navigate(Page("/links", "Links", "<p>text</p><a href=""followed"">go</a>"))

        ClickLink(Form.WebBrowser2, "go")

        Assert.Equal(target, Form.WebBrowser2.Url.ToString())
        ' The slot's status text holds the followed link's address once the load has finished.
        Assert.Equal(target, Form.WebBrowser2.StatusText)
        Assert.Equal("Followed", Form.WebBrowser2.DocumentTitle)
        ' The slot's caption follows its page's title without the slot's button being clicked.
        Assert.Equal("Followed", Form.ButtonWebBrowser2.Text)
        ' Following an ordinary link stays in the same slot, unlike a _blank link, so slot 3 stays
        ' blank.
        Assert.Equal("about:blank", Form.WebBrowser3.Url.ToString())
        ' The user's next click takes the focus from the page, which has no links now.
        Assert.True(Form.ButtonGo.Focus())
    End Sub
End Class
