' Event handlers for a form that hosts ten WebBrowser controls, named WebBrowser1 to WebBrowser10.
' Most handlers read TextBoxWebBrowser.Text to pick the active browser, then act on that one
' alone; if the text names none of the ten, nothing happens. The font buttons share the FontInt
' field, so every change builds on the last size chosen. Other handlers capture the browser panel
' as an image, show and fill the favorites list, open the favorite editor, and send pop-ups from
' WebBrowser1 to a free slot or a new window.
Imports System.Drawing.Imaging

Partial Public Class FormBraviNo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the print dialog of the browser named in TextBoxWebBrowser, so the page printed is the
    ''' one in the active slot.
    ''' </summary>
    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click

        Select Case (TextBoxWebBrowser.Text)

            Case "WebBrowser1"
                Me.WebBrowser1.ShowPrintDialog()

            Case "WebBrowser2"
                Me.WebBrowser2.ShowPrintDialog()

            Case "WebBrowser3"
                Me.WebBrowser3.ShowPrintDialog()

            Case "WebBrowser4"
                Me.WebBrowser4.ShowPrintDialog()

            Case "WebBrowser5"
                Me.WebBrowser5.ShowPrintDialog()

            Case "WebBrowser6"
                Me.WebBrowser6.ShowPrintDialog()

            Case "WebBrowser7"
                Me.WebBrowser7.ShowPrintDialog()

            Case "WebBrowser8"
                Me.WebBrowser8.ShowPrintDialog()

            Case "WebBrowser9"
                Me.WebBrowser9.ShowPrintDialog()

            Case "WebBrowser10"
                Me.WebBrowser10.ShowPrintDialog()

        End Select

    End Sub

    ''' <summary>
    ''' Raises the shared FontInt by 2 points, up to a ceiling of 40, and applies it to every
    ''' element of the active page. For example, 38 becomes 40, but 40 becomes 42, is clamped back
    ''' to 40 and shows the message.
    ''' </summary>
    Private Sub ButtonSizePlus_Click(sender As Object, e As EventArgs) Handles ButtonSizePlus.Click

        Dim websiteName As String = TextBoxWebBrowser.Text
        Dim element As HtmlElement = Nothing

        Me.FontInt = Me.FontInt + 2

        ' The clamp runs before the Select, so the capped size is still written to the page even
        ' when the message appears.
        If (Me.FontInt > 40) Then
            Me.FontInt = 40
            MsgBox("Reached the Maximum!")
        End If

        ' Assigning Style replaces each element's whole inline style string with a single
        ' font-size rule, so any other inline styling on those elements is lost.
        Select Case (websiteName)

            Case "WebBrowser1"
                For Each element In Me.WebBrowser1.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser2"
                For Each element In Me.WebBrowser2.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser3"
                For Each element In Me.WebBrowser3.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser4"
                For Each element In Me.WebBrowser4.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser5"
                For Each element In Me.WebBrowser5.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser6"
                For Each element In Me.WebBrowser6.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser7"
                For Each element In Me.WebBrowser7.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser8"
                For Each element In Me.WebBrowser8.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser9"
                For Each element In Me.WebBrowser9.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser10"
                For Each element In Me.WebBrowser10.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

        End Select

    End Sub

    ''' <summary>
    ''' Mirror of ButtonSizePlus_Click: it lowers FontInt by 2 with a floor of 6. For example, 8
    ''' becomes 6, but 6 becomes 4, is reset to 6 and shows the message. Both buttons change the
    ''' same field, so pressing plus then minus returns to the starting size.
    ''' </summary>
    Private Sub ButtonSizeMinus_Click(sender As Object, e As EventArgs) Handles ButtonSizeMinus.Click

        Dim websiteName As String = TextBoxWebBrowser.Text
        Dim element As HtmlElement = Nothing

        Me.FontInt = Me.FontInt - 2

        If (Me.FontInt < 6) Then
            Me.FontInt = 6
            MsgBox("Reached the Minimum!")
        End If

        ' Every element of the active document gets the same point size, so headings and body text
        ' end up equal in size.
        Select Case (websiteName)

            Case "WebBrowser1"
                For Each element In Me.WebBrowser1.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser2"
                For Each element In Me.WebBrowser2.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser3"
                For Each element In Me.WebBrowser3.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser4"
                For Each element In Me.WebBrowser4.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser5"
                For Each element In Me.WebBrowser5.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser6"
                For Each element In Me.WebBrowser6.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser7"
                For Each element In Me.WebBrowser7.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser8"
                For Each element In Me.WebBrowser8.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser9"
                For Each element In Me.WebBrowser9.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

            Case "WebBrowser10"
                For Each element In Me.WebBrowser10.Document.All
                    element.Style = "font-size:" + Me.FontInt.ToString() + "pt;"
                Next

        End Select

    End Sub
    ''' <summary>
    ''' Copies what is on screen over PanelBrowser into a new bitmap, shows it in PictureBox1 and
    ''' puts it on the clipboard.
    ''' </summary>
    Private Sub ButtonSnapshot_Click(sender As Object, e As EventArgs) Handles ButtonSnapshot.Click

        ' Panel bounds are converted to screen coordinates and cut to the virtual screen. For
        ' example, with a 0,0,1920,1080 desktop, a panel spanning screen x 1800 to 2300 gives a
        ' capture 120 pixels wide.
        Dim rec As Rectangle = Rectangle.Intersect(Me.RectangleToScreen(Me.PanelBrowser.Bounds), SystemInformation.VirtualScreen)
        Dim bmp = New Bitmap(rec.Width, rec.Height, PixelFormat.Format32bppArgb)

        Dim g = Graphics.FromImage(bmp)

        ' CopyFromScreen reads screen pixels, so the panel bounds are taken on the screen and cut to
        ' the part that lies on it. Anything covering that screen area at the moment of capture
        ' ends up in the image.
        g.CopyFromScreen(rec.X, rec.Y, 0, 0, rec.Size, CopyPixelOperation.SourceCopy)
        ' The Graphics object is released before the bitmap is handed to the picture box and the
        ' clipboard.
        g.Dispose()
        ' The capture stays shown in PictureBox1, in front of the panel, after this handler
        ' returns; the capture it showed before is released.
        If Me.PictureBox1.Image IsNot Nothing Then Me.PictureBox1.Image.Dispose()
        Me.PictureBox1.Image = bmp
        Me.PictureBox1.BringToFront()

        ' The clipboard is cleared first, so the capture becomes its only content.
        Clipboard.Clear()
        Clipboard.SetImage(PictureBox1.Image)

        MsgBox("Image saved to clipboard.")

    End Sub

    ''' <summary>
    ''' The button turns red while the mouse is held down, and ButtonSnapshot_MouseUp resets it to
    ''' light green on release.
    ''' </summary>
    Private Sub ButtonSnapshot_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonSnapshot.MouseDown

        Me.ButtonSnapshot.BackColor = Color.Red

    End Sub

    Private Sub ButtonSnapshot_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonSnapshot.MouseUp

        Me.ButtonSnapshot.BackColor = Color.LightGreen

    End Sub
    ''' <summary>
    ''' The Favorite table is reloaded on every click, so entries saved in the editor appear the
    ''' next time the panel opens.
    ''' </summary>
    Private Sub ButtonFavorite_Click(sender As Object, e As EventArgs) Handles ButtonFavorite.Click

        Me.FavoriteTableAdapter.Fill(Me.WelriDexFavoriteDataSet.Favorite)
        Me.PanelFavorite.Visible = True
        Me.PanelFavorite.BringToFront()

    End Sub

    ''' <summary>
    ''' The favorites panel closes as soon as the pointer leaves the grid, so choosing from it needs
    ''' the mouse to stay over the grid.
    ''' </summary>
    Private Sub DataGridViewFavorite_MouseLeave(sender As Object, e As EventArgs) Handles DataGridViewFavorite.MouseLeave

        Me.PanelFavorite.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the favorite editor on a new record, filled with the current address bar URL.
    ''' </summary>
    Private Sub ButtonAddToFavorite_Click(sender As Object, e As EventArgs) Handles ButtonAddToFavorite.Click

        My.Forms.FormFavoriteEditor.Show()
        ' AddNew runs after Show and before the text boxes are filled, so the URL and title are
        ' written while the new record is current.
        My.Forms.FormFavoriteEditor.FavoriteBindingSource.AddNew()
        My.Forms.FormFavoriteEditor.TextBoxUrl.Text = Me.TextBoxUrl.Text

        ' The title is the caption of the button paired with the active slot. For example,
        ' WebBrowser3 takes ButtonWebBrowser3.Text.
        Select Case (TextBoxWebBrowser.Text)
            Case "WebBrowser1"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser1.Text
            Case "WebBrowser2"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser2.Text
            Case "WebBrowser3"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser3.Text
            Case "WebBrowser4"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser4.Text
            Case "WebBrowser5"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser5.Text
            Case "WebBrowser6"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser6.Text
            Case "WebBrowser7"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser7.Text
            Case "WebBrowser8"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser8.Text
            Case "WebBrowser9"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser9.Text
            Case "WebBrowser10"
                My.Forms.FormFavoriteEditor.TextBoxTitle.Text = Me.ButtonWebBrowser10.Text
        End Select

    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click

        ' Hides the homepage panel and then reloads the HomePage table from the data source.
        Me.PanelHomepage.Visible = False
        Me.HomePageTableAdapter.Fill(Me.WelriDexFavoriteDataSet.HomePage)

    End Sub

    ''' <summary>
    ''' The URL comes from TextBoxFavorite, not from the clicked cell, so the grid click only
    ''' triggers navigation to whatever that box holds.
    ''' </summary>
    Private Sub DataGridViewFavorite_Click(sender As Object, e As EventArgs) Handles DataGridViewFavorite.Click

        ' With On Error Resume Next, any exception from a bad URL or a browser call is skipped
        ' silently, and the handler simply goes on.
        On Error Resume Next
        Dim FavUrlString As String = Me.TextBoxFavorite.Text
        Dim WebLocation As String = Me.TextBoxWebBrowser.Text

        Select Case WebLocation
            Case "WebBrowser1"
                Me.WebBrowser1.Navigate(FavUrlString)
            Case "WebBrowser2"
                Me.WebBrowser2.Navigate(FavUrlString)
            Case "WebBrowser3"
                Me.WebBrowser3.Navigate(FavUrlString)
            Case "WebBrowser4"
                Me.WebBrowser4.Navigate(FavUrlString)
            Case "WebBrowser5"
                Me.WebBrowser5.Navigate(FavUrlString)
            Case "WebBrowser6"
                Me.WebBrowser6.Navigate(FavUrlString)
            Case "WebBrowser7"
                Me.WebBrowser7.Navigate(FavUrlString)
            Case "WebBrowser8"
                Me.WebBrowser8.Navigate(FavUrlString)
            Case "WebBrowser9"
                Me.WebBrowser9.Navigate(FavUrlString)
            Case "WebBrowser10"
                Me.WebBrowser10.Navigate(FavUrlString)
        End Select

    End Sub

    ''' <summary>
    ''' Stops WebBrowser1 from opening its own pop-up window and loads the link in one of this
    ''' form's slots instead.
    ''' </summary>
    Private Sub webbrowser1_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow

        ' Cancel is set first, so even the early Exit Sub paths below leave no pop-up window open.
        e.Cancel = True
        Dim strTarget As String = Me.WebBrowser1.Document.ActiveElement.GetAttribute("href").ToString()
        ' When the focused element has no href, the browser's status text is tried next; if both
        ' are empty, the link is dropped.
        If strTarget = "" Then strTarget = Me.WebBrowser1.StatusText
        If strTarget = "" Then Exit Sub
        Dim EmptyURL As String = "about:blank"

        ' Picks the first of the ten slots, in order 1 to 10, whose current URL equals EmptyURL,
        ' and loads the target there. If no slot matches, the target opens in WebBrowser1 of a new
        ' FormBraviNo window.
        Select Case EmptyURL
            Case (Me.WebBrowser1.Url.ToString())
                Me.WebBrowser1.Navigate(strTarget)
            Case (Me.WebBrowser2.Url.ToString())
                Me.WebBrowser2.Navigate(strTarget)
            Case (Me.WebBrowser3.Url.ToString())
                Me.WebBrowser3.Navigate(strTarget)
            Case (Me.WebBrowser4.Url.ToString())
                Me.WebBrowser4.Navigate(strTarget)
            Case (Me.WebBrowser5.Url.ToString())
                Me.WebBrowser5.Navigate(strTarget)
            Case (Me.WebBrowser6.Url.ToString())
                Me.WebBrowser6.Navigate(strTarget)
            Case (Me.WebBrowser7.Url.ToString())
                Me.WebBrowser7.Navigate(strTarget)
            Case (Me.WebBrowser8.Url.ToString())
                Me.WebBrowser8.Navigate(strTarget)
            Case (Me.WebBrowser9.Url.ToString())
                Me.WebBrowser9.Navigate(strTarget)
            Case (Me.WebBrowser10.Url.ToString())
                Me.WebBrowser10.Navigate(strTarget)
            ' A new FormBraviNo is shown before it navigates, so the link always loads in the
            ' first browser of that fresh form.
            Case Else
                Dim frmNewWindow As New FormBraviNo()
                frmNewWindow.Show()
                frmNewWindow.WebBrowser1.Navigate(strTarget)
        End Select

    End Sub

End Class
