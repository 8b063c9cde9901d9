''' <summary>
''' The jobs that keep the home page, the start page and the favourites in the program's database;
''' each test reads its own database file back.
''' </summary>
Public Class DataTests
    Inherits ProgramTest

    <Fact>
    Public Sub Home_LoadsTheSavedHomePageInTheSelectedSlot()
        Dim home As String = Page("/home", "Home")
        ' The HomePage row is changed before the window starts; Query binds the address to @0.
        Query(Database, "UPDATE HomePage SET Url = @0", home)
        Dim form As FormBraviNo = StartMainWindow()
        form.ButtonWebBrowser6.PerformClick()

        ' Home loads the saved address in the selected slot, slot 6, and leaves slot 1 as it was.
        form.ButtonHome.PerformClick()

        Assert.Equal(home, form.WebBrowser6.Url.ToString())
        Assert.Equal("about:blank", form.WebBrowser1.Url.ToString())
    End Sub

    <Fact>
    Public Sub EditHomePage_PasteSaveAndExit()
        Dim form As FormBraviNo = StartMainWindow()
        Dim current As String = Page("/current", "Current")
        form.WebBrowser1.Navigate(current)

        form.ButtonHomepageEdit.PerformClick()
        Assert.True(form.PanelHomepage.Visible)
        ' The edit panel opens 400 pixels wide, and its text box is filled with the address of the
        ' selected slot, here slot 1.
        Assert.Equal(400, form.PanelHomepage.Width)
        Assert.Equal(current, form.TextBoxHomepage.Text)

        Dim pasted As String = Page("/pasted", "Pasted")
        Clipboard.SetText(pasted)
        form.ButtonPasteUrl.PerformClick()
        Assert.Equal(pasted, form.TextBoxHomepage.Text)
        form.ButtonSaveHomePage.PerformClick()
        Assert.False(form.PanelHomepage.Visible)
        ' A one-element result shows that the save replaces the single HomePage row instead of
        ' adding another.
        Assert.Equal({pasted}, Query(Database, "SELECT Url FROM HomePage"))
        form.ButtonHome.PerformClick()
        ' Home reads the address that was just saved, so the change takes effect without a
        ' restart.
        Assert.Equal(pasted, form.WebBrowser1.Url.ToString())

        ' Exit drops the edit and shows the saved address again; paste without text says so.
        form.ButtonHomepageEdit.PerformClick()
        Clipboard.SetImage(New Bitmap(2, 2))
        ' Both a clipboard holding only an image and an empty clipboard give the same message, and
        ' neither changes the box.
        Assert.Equal("Data in the clipboard is not availble for entry into a textbox", MessageOf(AddressOf form.ButtonPasteUrl.PerformClick))
        Clipboard.Clear()
        Assert.Equal("Data in the clipboard is not availble for entry into a textbox", MessageOf(AddressOf form.ButtonPasteUrl.PerformClick))
        ' Port 1 is never served, so this address only checks that Exit throws away unsaved text.
        form.TextBoxHomepage.Text = "http://127.0.0.1:1/not-saved"
        form.ButtonExit.PerformClick()
        Assert.False(form.PanelHomepage.Visible)
        ' Exit puts the saved address back into the box and leaves the database unchanged.
        Assert.Equal(pasted, form.TextBoxHomepage.Text)
        Assert.Equal({pasted}, Query(Database, "SELECT Url FROM HomePage"))
    End Sub

    <Fact>
    Public Sub SetStartPage_SavesTheAddressAndTheNextStartOpensIt()
        Dim form As FormBraviNo = StartMainWindow()
        Dim current As String = Page("/next-start", "Next start")
        form.WebBrowser1.Navigate(current)

        form.ButtonSetStartPage.PerformClick()
        ' My.Forms gives the default instance, which is the same window that ButtonSetStartPage
        ' showed.
        Dim window As FormStartPage = BraviNo.My.MyProject.Forms.FormStartPage
        Assert.True(window.Visible)
        Assert.Equal(current, window.TextBoxStartUrl.Text)
        Click(window.PictureBoxSaveStartPage)
        Assert.False(window.Visible)
        ' StartPage keeps exactly one row, and the save overwrites its Url.
        Assert.Equal({current}, Query(Database, "SELECT Url FROM StartPage"))

        CloseAll()
        ' The new main window loads the saved start page in slot 1 when it starts, so the address
        ' survived the close.
        Assert.Equal(current, StartMainWindow().WebBrowser1.Url.ToString())
    End Sub

    <Fact>
    Public Sub StartPageWindow_PastesFromTheClipboardAndExitsWithoutSaving()
        Dim form As FormBraviNo = StartMainWindow()
        form.ButtonSetStartPage.PerformClick()
        Dim window As FormStartPage = BraviNo.My.MyProject.Forms.FormStartPage

        Clipboard.SetText("http://127.0.0.1:1/pasted")
        Click(window.PictureBoxPasteStartUrl)
        Assert.Equal("http://127.0.0.1:1/pasted", window.TextBoxStartUrl.Text)
        Clipboard.SetImage(New Bitmap(2, 2))
        Assert.Equal("Data in the clipboard is not availble for entry into a textbox", MessageOf(Sub() Click(window.PictureBoxPasteStartUrl)))
        Clipboard.Clear()
        Assert.Equal("Data in the clipboard is not availble for entry into a textbox", MessageOf(Sub() Click(window.PictureBoxPasteStartUrl)))
        ' The two failed pastes keep the text from the successful one.
        Assert.Equal("http://127.0.0.1:1/pasted", window.TextBoxStartUrl.Text)

        For Each picture As PictureBox In {window.PictureBoxPasteStartUrl, window.PictureBoxSaveStartPage, window.PictureBoxExit}
            Press(picture)
            Assert.Equal(Color.Red, picture.BackColor)
            Release(picture)
            Assert.Equal(Color.LightGreen, picture.BackColor)
        Next

        Click(window.PictureBoxExit)
        Assert.False(window.Visible)
        ' Exit does not write the pasted address: the table still holds about:blank.
        Assert.Equal({"about:blank"}, Query(Database, "SELECT Url FROM StartPage"))
    End Sub

    <Fact>
    Public Sub AddToFavorites_OpensTheEditorOnANewRecordAndSaveWritesIt()
        Query(Database, "INSERT INTO Favorite (Title, Url) VALUES ('Old', 'http://127.0.0.1:1/old')")
        Dim form As FormBraviNo = StartMainWindow()
        Dim address As String = Page("/liked", "Liked page")
        form.WebBrowser1.Navigate(address)
        form.ButtonWebBrowser1.PerformClick()

        form.ButtonAddToFavorite.PerformClick()
        Dim editor As FormFavoriteEditor = BraviNo.My.MyProject.Forms.FormFavoriteEditor
        Assert.True(editor.Visible)
        Assert.Equal(address, editor.TextBoxUrl.Text)
        Assert.Equal("Liked page", editor.TextBoxTitle.Text)
        editor.SaveToolStripButton.PerformClick()
        ' ORDER BY ID places the new row after Old, because the database assigns IDs in increasing
        ' order.
        Assert.Equal({"Old http://127.0.0.1:1/old", "Liked page " & address}, Query(Database, "SELECT Title || ' ' || Url FROM Favorite ORDER BY ID"))

        ' The saved row took the database's ID, so a second save changes it rather than adding one.
        editor.TextBoxTitle.Text = "Renamed"
        ' The editor's row starts with a negative ID from the data set's seed of -1; Update swaps
        ' in last_insert_rowid after the INSERT, so this save's UPDATE ... WHERE ID = @ID finds
        ' the real row.
        editor.SaveToolStripButton.PerformClick()
        Assert.Equal({"Old http://127.0.0.1:1/old", "Renamed " & address}, Query(Database, "SELECT Title || ' ' || Url FROM Favorite ORDER BY ID"))

        ' A save that fails says so: here the favourite was deleted elsewhere, so its change finds no row.
        Query(Database, "DELETE FROM Favorite WHERE Title = 'Renamed'")
        editor.TextBoxTitle.Text = "Lost"
        ' The UPDATE affects zero rows, and the data adapter reports that as a concurrency error,
        ' which the editor shows after this prefix.
        Assert.StartsWith("Favorites not saved: ", MessageOf(AddressOf editor.SaveToolStripButton.PerformClick))
    End Sub

    <Fact>
    Public Sub FavoriteEditor_NavigatorAddsMovesAndDeletesAndThePictureCloses()
        Query(Database, "INSERT INTO Favorite (Title, Url) VALUES ('First', 'http://127.0.0.1:1/first'), ('Second', 'http://127.0.0.1:1/second')")
        Dim editor As FormFavoriteEditor = BraviNo.My.MyProject.Forms.FormFavoriteEditor
        editor.Show()

        editor.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Second", editor.TextBoxTitle.Text)
        editor.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("First", editor.TextBoxTitle.Text)
        editor.BindingNavigatorDeleteItem.PerformClick()
        ' Delete removes the current row, First, and the navigator moves on to Second.
        Assert.Equal("Second", editor.TextBoxTitle.Text)
        editor.BindingNavigatorAddNewItem.PerformClick()
        editor.TextBoxTitle.Text = "Third"
        editor.TextBoxUrl.Text = "http://127.0.0.1:1/third"
        editor.SaveToolStripButton.PerformClick()
        ' A single Save writes both the deletion and the added row, and Third gets the higher
        ' database ID.
        Assert.Equal({"Second", "Third"}, Query(Database, "SELECT Title FROM Favorite ORDER BY ID"))

        Click(editor.PictureBox4)
        Assert.False(editor.Visible)
    End Sub

    <Fact>
    Public Sub FavoritesList_ShowsTheSavedOnesLoadsAClickedOneAndHidesOnLeaving()
        Dim second As String = Page("/second-favorite", "Second favourite")
        Dim form As FormBraviNo = StartMainWindow()
        ' The favourites are inserted after the window has started, and the list still shows them
        ' when it opens.
        Query(Database, "INSERT INTO Favorite (Title, Url) VALUES ('First', @0), ('Second', @1)", Page("/first-favorite", "First favourite"), second)
        form.ButtonWebBrowser2.PerformClick()

        form.ButtonFavorite.PerformClick()
        Assert.True(form.PanelFavorite.Visible)
        ' The second cell of each row holds the title, in the order the rows were inserted.
        Assert.Equal({"First", "Second"}, form.DataGridViewFavorite.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(1).Value)))

        form.DataGridViewFavorite.CurrentCell = form.DataGridViewFavorite.Rows(1).Cells(1)
        Click(form.DataGridViewFavorite)
        ' The clicked row's address loads in the selected slot, 2, instead of slot 1.
        Assert.Equal(second, form.WebBrowser2.Url.ToString())

        Leave(form.DataGridViewFavorite)
        ' Leaving the grid hides the whole favourites panel, not just the grid.
        Assert.False(form.PanelFavorite.Visible)
    End Sub
End Class
