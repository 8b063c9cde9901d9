''' <summary>
''' Checks the main window's start-up and two of its side-panel labels, each test against its own
''' database file and pages served from 127.0.0.1. Each test starts the window's default instance,
''' raises a click as Windows Forms does, then reads the default instance of the window that opens.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub Start_FillsTablesLaysOutAndOpensSavedStartPage()
        Dim start As String = Page("/start", "Start here")
        ' The start page row is changed before the window starts, since the assertions expect the
        ' window to load it on opening.
        Query(Database, "UPDATE StartPage SET Url = @0", start)
        Query(Database, "INSERT INTO Favorite (Title, Url) VALUES ('A', @0)", start)

        Dim form As FormBraviNo = StartMainWindow()

        Assert.Equal({1, 1, 1}, {form.WelriDexFavoriteDataSet.StartPage.Rows.Count, form.WelriDexFavoriteDataSet.Favorite.Rows.Count, form.WelriDexFavoriteDataSet.HomePage.Rows.Count})
        ' On a 1920-pixel-wide screen, for example, the browser panel is 1752 pixels wide.
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width - 168, form.PanelBrowser.Width)
        ' At the designed scale every button and number label fits the 168 pixels left to the side panel.
        Assert.All(form.PanelTitle.Controls.Cast(Of Control)(), Sub(control) Assert.InRange(control.Right, 0, 168))
        Assert.Equal("WebBrowser1", form.TextBoxWebBrowser.Text)
        ' Child index 0 puts the browser at the front of the panel's z-order.
        Assert.Equal(0, form.PanelBrowser.Controls.GetChildIndex(form.WebBrowser1))
        Assert.Equal(start, form.WebBrowser1.Url.ToString())
        Assert.Equal("Start here", form.WebBrowser1.DocumentTitle)
    End Sub

    <Fact>
    Public Sub Help_OpensTheHelpWindowOnTheHelpPage()
        Dim form As FormBraviNo = StartMainWindow()

        Click(form.LabelHelp)

        Dim help As FormHelp = BraviNo.My.MyProject.Forms.FormHelp
        Assert.True(help.Visible)
        Assert.Equal("WelriDex Browser Help", help.WebBrowser1.DocumentTitle)
        Assert.Contains("Back and Forward", help.WebBrowser1.Document.Body.InnerText)
    End Sub

    <Fact>
    Public Sub About_ShowsTheNameAndVersionAndOKCloses()
        Dim form As FormBraviNo = StartMainWindow()

        Click(form.LabelAbout)

        Dim about As AboutBox1 = BraviNo.My.MyProject.Forms.AboutBox1
        Assert.True(about.Visible)
        Assert.Equal("WelriDex Browser", about.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.False(about.Visible)
    End Sub
End Class
