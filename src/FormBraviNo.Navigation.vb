' Drives ten embedded WebBrowser controls from one shared set of buttons and text boxes. The text
' of TextBoxWebBrowser names the slot, "WebBrowser1" through "WebBrowser10", that the navigation,
' refresh and save actions apply to. Each action handler reads that text again when it runs and
' dispatches through its own Select Case, so the active slot is whatever TextBoxWebBrowser holds
' at that moment. Two addresses are kept in text boxes: TextBoxHomepage feeds Home, and TextBoxUrl
' feeds Go and the Enter key. Events from the browsers flow back the other way: each slot's button
' is renamed to its page title, and the navigated address is written into TextBoxUrl.
Partial Public Class FormBraviNo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the selected slot to the address typed or pasted into TextBoxHomepage.
    ''' </summary>
    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Dim home As String
        Dim valueOf As String
        ' The homepage text is read when the button is clicked and passed to Navigate unchanged,
        ' so edits to the box take effect on the next click.
        home = TextBoxHomepage.Text
        valueOf = TextBoxWebBrowser.Text


        ' Dispatch needs the text to equal one of the ten slot names. With "WebBrowser3" only
        ' WebBrowser3 navigates; an empty box or other text such as "WebBrowser11" matches no
        ' Case, and the click does nothing.
        Select Case valueOf

            Case "WebBrowser1"

                WebBrowser1.Navigate(home)

            Case "WebBrowser2"

                WebBrowser2.Navigate(home)
            Case "WebBrowser3"

                WebBrowser3.Navigate(home)

            Case "WebBrowser4"

                WebBrowser4.Navigate(home)

            Case "WebBrowser5"

                WebBrowser5.Navigate(home)

            Case "WebBrowser6"

                WebBrowser6.Navigate(home)

            Case "WebBrowser7"

                WebBrowser7.Navigate(home)

            Case "WebBrowser8"

                WebBrowser8.Navigate(home)

            Case "WebBrowser9"

                WebBrowser9.Navigate(home)

            Case "WebBrowser10"

                WebBrowser10.Navigate(home)

        End Select

    End Sub

    ''' <summary>
    ''' Fills the homepage box from the clipboard but, unlike ButtonPaste, does not navigate, so the
    ''' new address is used only when Home is next clicked.
    ''' </summary>
    Private Sub ButtonPasteUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPasteUrl.Click

        Dim iData As IDataObject = Clipboard.GetDataObject()

        ' GetDataObject can return Nothing, so it is tested first, and AndAlso keeps
        ' GetDataPresent from running on Nothing. Non-text clipboard contents, such as an image,
        ' fall through to the message and leave the box unchanged.
        If iData IsNot Nothing AndAlso iData.GetDataPresent(DataFormats.Text) Then

            ' GetData returns an Object, so CType converts it to String before it is assigned to
            ' the text box.
            TextBoxHomepage.Text = CType(iData.GetData(DataFormats.Text), String)

        Else
            MsgBox("Data in the clipboard is not availble for entry into a textbox")

        End If
    End Sub

    ''' <summary>
    ''' Each DocumentTitleChanged handler copies the page title onto its own ButtonWebBrowserN,
    ''' pairing slot N with button N, so the buttons show what each slot has loaded; the nine
    ''' handlers below repeat this pairing.
    ''' </summary>
    Private Sub WebBrowser1_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.DocumentTitleChanged

        ButtonWebBrowser1.Text = WebBrowser1.Document.Title

    End Sub

    Private Sub WebBrowser2_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser2.DocumentTitleChanged

        ButtonWebBrowser2.Text = WebBrowser2.Document.Title

    End Sub

    Private Sub WebBrowser3_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser3.DocumentTitleChanged

        ButtonWebBrowser3.Text = WebBrowser3.Document.Title

    End Sub

    Private Sub WebBrowser4_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser4.DocumentTitleChanged

        ButtonWebBrowser4.Text = WebBrowser4.Document.Title

    End Sub

    Private Sub WebBrowser5_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser5.DocumentTitleChanged

        ButtonWebBrowser5.Text = WebBrowser5.Document.Title

    End Sub

    Private Sub WebBrowser6_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser6.DocumentTitleChanged

        ButtonWebBrowser6.Text = WebBrowser6.Document.Title

    End Sub

    Private Sub WebBrowser7_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser7.DocumentTitleChanged

        ButtonWebBrowser7.Text = WebBrowser7.Document.Title

    End Sub

    Private Sub WebBrowser8_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser8.DocumentTitleChanged

        ButtonWebBrowser8.Text = WebBrowser8.Document.Title

    End Sub

    Private Sub WebBrowser9_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser9.DocumentTitleChanged

        ButtonWebBrowser9.Text = WebBrowser9.Document.Title

    End Sub

    Private Sub WebBrowser10_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser10.DocumentTitleChanged

        ButtonWebBrowser10.Text = WebBrowser10.Document.Title

    End Sub

    ''' <summary>
    ''' All ten Navigated handlers write into the single TextBoxUrl whatever slot TextBoxWebBrowser
    ''' selects, so the box shows the address of whichever browser finished navigating most
    ''' recently.
    ''' </summary>
    Private Sub WebBrowser1_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated

        TextBoxUrl.Text = WebBrowser1.Url.ToString

    End Sub

    Private Sub WebBrowser2_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser2.Navigated

        TextBoxUrl.Text = WebBrowser2.Url.ToString

    End Sub

    Private Sub WebBrowser3_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser3.Navigated

        TextBoxUrl.Text = WebBrowser3.Url.ToString

    End Sub

    Private Sub WebBrowser4_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser4.Navigated

        TextBoxUrl.Text = WebBrowser4.Url.ToString

    End Sub

    Private Sub WebBrowser5_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser5.Navigated

        TextBoxUrl.Text = WebBrowser5.Url.ToString

    End Sub

    Private Sub WebBrowser6_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser6.Navigated

        TextBoxUrl.Text = WebBrowser6.Url.ToString

    End Sub

    Private Sub WebBrowser7_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser7.Navigated


        TextBoxUrl.Text = WebBrowser7.Url.ToString

    End Sub

    Private Sub WebBrowser8_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser8.Navigated


        TextBoxUrl.Text = WebBrowser8.Url.ToString

    End Sub

    Private Sub WebBrowser9_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser9.Navigated

        TextBoxUrl.Text = WebBrowser9.Url.ToString

    End Sub

    Private Sub WebBrowser10_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser10.Navigated

        TextBoxUrl.Text = WebBrowser10.Url.ToString

    End Sub

    ''' <summary>
    ''' Uses the same slot dispatch as Go. GoBack returns False without moving when the slot has no
    ''' earlier page, and that result is not used here.
    ''' </summary>
    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        Dim valueOf As String
        valueOf = TextBoxWebBrowser.Text

        Select Case valueOf

            Case "WebBrowser1"

                WebBrowser1.GoBack()

            Case "WebBrowser2"

                WebBrowser2.GoBack()
            Case "WebBrowser3"

                WebBrowser3.GoBack()

            Case "WebBrowser4"

                WebBrowser4.GoBack()

            Case "WebBrowser5"

                WebBrowser5.GoBack()

            Case "WebBrowser6"

                WebBrowser6.GoBack()

            Case "WebBrowser7"

                WebBrowser7.GoBack()

            Case "WebBrowser8"

                WebBrowser8.GoBack()

            Case "WebBrowser9"

                WebBrowser9.GoBack()

            Case "WebBrowser10"

                WebBrowser10.GoBack()

        End Select

    End Sub

    ''' <summary>
    ''' Double-clicking selects the whole address so it can be overtyped or copied in one step.
    ''' </summary>
    Private Sub TextBoxUrl_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxUrl.MouseDoubleClick
        TextBoxUrl.SelectAll()
    End Sub

    ''' <summary>
    ''' Lets the Enter key in the address box act like Go for the selected slot.
    ''' </summary>
    Private Sub TextBoxUrl_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxUrl.KeyPress
        Dim valueOf As String
        valueOf = TextBoxWebBrowser.Text


        ' KeyPress reports Enter as a carriage-return character, so this test catches Enter; every
        ' other key goes into the text box with nothing else done.
        If e.KeyChar = ControlChars.Cr Then

            ' This Select Case repeats the one in ButtonGo_Click, so both must be kept in step
            ' when slots are added or renamed.
            Select Case valueOf

                Case "WebBrowser1"

                    WebBrowser1.Navigate(TextBoxUrl.Text)

                Case "WebBrowser2"

                    WebBrowser2.Navigate(TextBoxUrl.Text)
                Case "WebBrowser3"

                    WebBrowser3.Navigate(TextBoxUrl.Text)

                Case "WebBrowser4"

                    WebBrowser4.Navigate(TextBoxUrl.Text)

                Case "WebBrowser5"

                    WebBrowser5.Navigate(TextBoxUrl.Text)

                Case "WebBrowser6"

                    WebBrowser6.Navigate(TextBoxUrl.Text)

                Case "WebBrowser7"

                    WebBrowser7.Navigate(TextBoxUrl.Text)

                Case "WebBrowser8"

                    WebBrowser8.Navigate(TextBoxUrl.Text)

                Case "WebBrowser9"

                    WebBrowser9.Navigate(TextBoxUrl.Text)

                Case "WebBrowser10"

                    WebBrowser10.Navigate(TextBoxUrl.Text)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Mirrors Back: GoForward moves only when the selected slot has a later page in its history,
    ''' which exists only after a step back.
    ''' </summary>
    Private Sub ButtonForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonForward.Click
        Dim valueOf As String
        valueOf = TextBoxWebBrowser.Text

        Select Case valueOf

            Case "WebBrowser1"

                WebBrowser1.GoForward()

            Case "WebBrowser2"

                WebBrowser2.GoForward()
            Case "WebBrowser3"

                WebBrowser3.GoForward()

            Case "WebBrowser4"

                WebBrowser4.GoForward()

            Case "WebBrowser5"

                WebBrowser5.GoForward()

            Case "WebBrowser6"

                WebBrowser6.GoForward()

            Case "WebBrowser7"

                WebBrowser7.GoForward()

            Case "WebBrowser8"

                WebBrowser8.GoForward()

            Case "WebBrowser9"

                WebBrowser9.GoForward()

            Case "WebBrowser10"

                WebBrowser10.GoForward()

        End Select

    End Sub

    ''' <summary>
    ''' Clipboard.SetText rejects an empty string, so clicking Copy with an empty address box leaves
    ''' the clipboard as it is.
    ''' </summary>
    Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        If TextBoxUrl.Text <> "" Then Clipboard.SetText(TextBoxUrl.Text)
    End Sub

    ''' <summary>
    ''' Pastes clipboard text into the address box and then navigates the selected slot to it, in
    ''' one click.
    ''' </summary>
    Private Sub ButtonPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPaste.Click

        Dim iData As IDataObject = Clipboard.GetDataObject()

        If iData IsNot Nothing AndAlso iData.GetDataPresent(DataFormats.Text) Then

            TextBoxUrl.Text = CType(iData.GetData(DataFormats.Text), String)

        Else
            MsgBox("Data in the clipboard is not availble for entry into a textbox")

        End If
        ' ButtonGo_Click is called after the If block, so navigation runs even when the clipboard
        ' held no text; in that case the slot navigates to whatever address TextBoxUrl already
        ' contained. ButtonGo_Click does not use sender or e.
        ButtonGo_Click(sender, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' Central navigation path for the address box. ButtonPaste_Click calls it directly after
    ''' filling TextBoxUrl, and TextBoxUrl_KeyPress duplicates its switch for Enter. The Navigated
    ''' event that follows writes the resulting URL back into TextBoxUrl.
    ''' </summary>
    Private Sub ButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGo.Click
        Dim valueOf As String
        valueOf = TextBoxWebBrowser.Text

        Select Case valueOf

            Case "WebBrowser1"

                WebBrowser1.Navigate(TextBoxUrl.Text)

            Case "WebBrowser2"

                WebBrowser2.Navigate(TextBoxUrl.Text)
            Case "WebBrowser3"

                WebBrowser3.Navigate(TextBoxUrl.Text)

            Case "WebBrowser4"

                WebBrowser4.Navigate(TextBoxUrl.Text)

            Case "WebBrowser5"

                WebBrowser5.Navigate(TextBoxUrl.Text)

            Case "WebBrowser6"

                WebBrowser6.Navigate(TextBoxUrl.Text)

            Case "WebBrowser7"

                WebBrowser7.Navigate(TextBoxUrl.Text)

            Case "WebBrowser8"

                WebBrowser8.Navigate(TextBoxUrl.Text)

            Case "WebBrowser9"

                WebBrowser9.Navigate(TextBoxUrl.Text)

            Case "WebBrowser10"

                WebBrowser10.Navigate(TextBoxUrl.Text)

        End Select
    End Sub

    ''' <summary>
    ''' Reloads the selected slot's current page. When TextBoxWebBrowser names no slot, no page is
    ''' reloaded.
    ''' </summary>
    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Dim valueOf As String
        valueOf = TextBoxWebBrowser.Text

        Select Case valueOf

            Case "WebBrowser1"

                WebBrowser1.Refresh()

            Case "WebBrowser2"

                WebBrowser2.Refresh()
            Case "WebBrowser3"

                WebBrowser3.Refresh()

            Case "WebBrowser4"

                WebBrowser4.Refresh()

            Case "WebBrowser5"

                WebBrowser5.Refresh()

            Case "WebBrowser6"

                WebBrowser6.Refresh()

            Case "WebBrowser7"

                WebBrowser7.Refresh()

            Case "WebBrowser8"

                WebBrowser8.Refresh()

            Case "WebBrowser9"

                WebBrowser9.Refresh()

            Case "WebBrowser10"

                WebBrowser10.Refresh()

        End Select
    End Sub

    ''' <summary>
    ''' ShowSaveAsDialog opens the browser control's own Save As dialog for the selected slot's
    ''' page, so the user chooses the file name and format in that dialog rather than here.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim valueOf As String
        valueOf = TextBoxWebBrowser.Text

        Select Case valueOf

            Case "WebBrowser1"

                WebBrowser1.ShowSaveAsDialog()

            Case "WebBrowser2"

                WebBrowser2.ShowSaveAsDialog()
            Case "WebBrowser3"

                WebBrowser3.ShowSaveAsDialog()

            Case "WebBrowser4"

                WebBrowser4.ShowSaveAsDialog()

            Case "WebBrowser5"

                WebBrowser5.ShowSaveAsDialog()

            Case "WebBrowser6"

                WebBrowser6.ShowSaveAsDialog()

            Case "WebBrowser7"

                WebBrowser7.ShowSaveAsDialog()

            Case "WebBrowser8"

                WebBrowser8.ShowSaveAsDialog()

            Case "WebBrowser9"

                WebBrowser9.ShowSaveAsDialog()

            Case "WebBrowser10"

                WebBrowser10.ShowSaveAsDialog()

        End Select
    End Sub

End Class
