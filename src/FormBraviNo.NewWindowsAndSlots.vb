' Runs the link-following and tab-switching logic of a form that stacks ten WebBrowser controls as
' tabs. The NewWindow handlers of WebBrowser2 to WebBrowser10 each stop the browser from opening
' its own popup. Each one finds the link's address, then sends it to the lowest-numbered browser
' still showing about:blank. If no browser is blank, it opens a new instance of this form and
' loads the link there. The click handlers of ButtonWebBrowser3 to ButtonWebBrowser8 bring one
' browser to the front, mark its button, and copy that browser's title and address into the shared
' tab button and text boxes.
Partial Public Class FormBraviNo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a request from WebBrowser2 to open a new window. The link is shown in a blank
    ''' browser of this form instead, or in a new form when every browser already holds a page.
    ''' </summary>
    Private Sub webbrowser2_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser2.NewWindow
        ' Setting Cancel first stops the control from opening a separate window. Without it, the
        ' page would open both there and in the browser chosen below.
        e.Cancel = True
        ' HtmlElement.GetAttribute gives an empty string when the focused element has no href, for
        ' example a button or a script-driven link. That empty string is what the next check tests
        ' for.
        Dim strTarget As String = WebBrowser2.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            ' The status bar text is the fallback, since it usually shows the address of the link
            ' under the pointer.
            strTarget = WebBrowser2.StatusText
        End If
        If strTarget = "" Then
            ' The new window has already been cancelled at this point, so leaving here means
            ' nothing opens at all.
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' The Select Case runs backwards from a normal one. The constant "about:blank" is compared
        ' with each browser's current address, in order from WebBrowser1 to WebBrowser10, and only
        ' the first match runs. Example: WebBrowser1 shows a page, while WebBrowser2 and
        ' WebBrowser3 are blank. The link then goes to WebBrowser2, and WebBrowser3 stays blank.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                ' A blank WebBrowser2 can be picked here for its own link. A window request from a
                ' page normally means WebBrowser2 is not blank, so this case is rarely reached
                ' from this handler.
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                ' Reached only when none of the ten addresses equals "about:blank". The new form
                ' is a separate window with its own ten browsers, and this handler keeps no
                ' reference to it once it returns.
                Dim fnew As New FormBraviNo()
                fnew.Show()
                ' The link always loads into the first browser of the new form, so its other nine
                ' stay free for later links.
                fnew.WebBrowser1.Navigate(strTarget)
        End Select
    End Sub

    ''' <summary>
    ''' The same routing as the WebBrowser2 handler, started by a window request from WebBrowser3.
    ''' </summary>
    Private Sub webbrowser3_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser3.NewWindow
        ' Cancel is set before any of the checks below, so even a link with no address opens no
        ' popup.
        e.Cancel = True
        Dim strTarget As String = WebBrowser3.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            ' If both the href and the status text are empty, the handler returns below without
            ' navigating anywhere.
            strTarget = WebBrowser3.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' The order of the cases sets the priority. If WebBrowser1 and WebBrowser4 are both blank,
        ' the link from WebBrowser3 goes to WebBrowser1.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                ' When all ten browsers hold pages, the new form takes the link, and the ten
                ' browsers here are left as they are.
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select

    End Sub

    ''' <summary>
    ''' Routes window requests from WebBrowser4 in the same way as the other NewWindow handlers.
    ''' </summary>
    Private Sub webbrowser4_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser4.NewWindow
        e.Cancel = True

        ' The address comes from the element that has focus when the request fires, not from the
        ' sender argument.
        Dim strTarget As String = WebBrowser4.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            strTarget = WebBrowser4.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' The comparison is an exact string match. A browser showing any address other than
        ' exactly "about:blank" is treated as busy and skipped.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                ' This is the overflow case, taken once the ten browsers of this form are all in
                ' use.
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select

    End Sub

    ''' <summary>
    ''' Routes window requests from WebBrowser5 to the first blank browser, or to a new form.
    ''' </summary>
    Private Sub webbrowser5_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser5.NewWindow
        e.Cancel = True

        Dim strTarget As String = WebBrowser5.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            ' The fallback uses WebBrowser5's own status text, so the address comes from the
            ' browser that raised the request.
            strTarget = WebBrowser5.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' Example: WebBrowser1 to WebBrowser5 show pages, WebBrowser6 is blank, and WebBrowser9 is
        ' blank. The link goes to WebBrowser6.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select

    End Sub

    ''' <summary>
    ''' Routes window requests from WebBrowser6. Only the browser named in the Handles clause and
    ''' the source of the address differ from the handlers above.
    ''' </summary>
    Private Sub webbrowser6_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser6.NewWindow
        e.Cancel = True

        Dim strTarget As String = WebBrowser6.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            strTarget = WebBrowser6.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' Only one case runs, so at most one browser of this form navigates for each request.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                ' A new form is made only in this branch, so a blank browser anywhere in this form
                ' is always used first.
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select
    End Sub

    ''' <summary>
    ''' Routes window requests from WebBrowser7 to the lowest-numbered blank browser.
    ''' </summary>
    Private Sub webbrowser7_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser7.NewWindow
        e.Cancel = True

        Dim strTarget As String = WebBrowser7.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            strTarget = WebBrowser7.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' A blank browser with a lower number than WebBrowser7 wins over one with a higher number.
        ' WebBrowser7 itself is picked only when WebBrowser1 to WebBrowser6 are all busy.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select

    End Sub

    ''' <summary>
    ''' Routes window requests from WebBrowser8 in the same order: WebBrowser1 to WebBrowser10
    ''' first, then a new form.
    ''' </summary>
    Private Sub webbrowser8_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser8.NewWindow
        e.Cancel = True

        ' Uses WebBrowser8's focused element, so the handler needs that browser's document to be
        ' loaded when the request fires.
        Dim strTarget As String = WebBrowser8.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            strTarget = WebBrowser8.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' WebBrowser9 or WebBrowser10 get the link only when WebBrowser1 to WebBrowser8 are all
        ' showing pages.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select
    End Sub

    ''' <summary>
    ''' Routes window requests from WebBrowser9 in the same way as the other NewWindow handlers.
    ''' </summary>
    Private Sub webbrowser9_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser9.NewWindow
        e.Cancel = True

        Dim strTarget As String = WebBrowser9.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            strTarget = WebBrowser9.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' Example: every browser except WebBrowser10 shows a page. The first nine cases fail, and
        ' WebBrowser10 loads the link.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select
    End Sub

    ''' <summary>
    ''' Routes window requests from WebBrowser10, the last browser that both raises requests and
    ''' takes part in the search.
    ''' </summary>
    Private Sub webbrowser10_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser10.NewWindow
        e.Cancel = True

        Dim strTarget As String = WebBrowser10.Document.ActiveElement.GetAttribute("href").ToString
        If strTarget = "" Then
            strTarget = WebBrowser10.StatusText
        End If
        If strTarget = "" Then
            Return
        End If
        Dim UrlBlank As String = "about:blank"
        ' WebBrowser10 is the last case, so a link from it opens in WebBrowser10 itself only when
        ' the other nine are busy and it is blank.
        Select Case UrlBlank
            Case WebBrowser1.Url.ToString
                WebBrowser1.Navigate(strTarget)
            Case WebBrowser2.Url.ToString
                WebBrowser2.Navigate(strTarget)
            Case WebBrowser3.Url.ToString
                WebBrowser3.Navigate(strTarget)
            Case WebBrowser4.Url.ToString
                WebBrowser4.Navigate(strTarget)
            Case WebBrowser5.Url.ToString
                WebBrowser5.Navigate(strTarget)
            Case WebBrowser6.Url.ToString
                WebBrowser6.Navigate(strTarget)
            Case WebBrowser7.Url.ToString
                WebBrowser7.Navigate(strTarget)
            Case WebBrowser8.Url.ToString
                WebBrowser8.Navigate(strTarget)
            Case WebBrowser9.Url.ToString
                WebBrowser9.Navigate(strTarget)
            Case WebBrowser10.Url.ToString
                WebBrowser10.Navigate(strTarget)
            Case Else
                ' With no blank browser left, the new form's WebBrowser1 becomes the place for the
                ' link.
                Dim fnew As New FormBraviNo()
                fnew.Show()
                fnew.WebBrowser1.Navigate(strTarget)
        End Select
    End Sub

    ''' <summary>
    ''' Brings WebBrowser3 to the front as the visible tab, then updates the tab button and the
    ''' shared text boxes to match it.
    ''' </summary>
    Private Sub ButtonWebBrowser3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBrowser3.Click
        ' The browsers are stacked, so bringing one to the front is what makes it the visible one.
        ' Nothing here hides the others.
        WebBrowser3.BringToFront()
        ' Pink marks the chosen tab. Every other tab button is reset to Gold, so after the click
        ' only one button is pink.
        ButtonWebBrowser3.BackColor = Color.Pink
        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ' The button caption takes the title at the moment of the click. This handler does not
        ' update it later.
        ButtonWebBrowser3.Text = WebBrowser3.DocumentTitle
        TextBoxUrl.Text = WebBrowser3.Url.ToString
        ' Stores the front browser's name as plain text, in the form "WebBrowser" followed by its
        ' number.
        TextBoxWebBrowser.Text = "WebBrowser3"
    End Sub

    ''' <summary>
    ''' Brings WebBrowser4 to the front and marks ButtonWebBrowser4 as the active tab.
    ''' </summary>
    Private Sub ButtonWebBrowser4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBrowser4.Click
        WebBrowser4.BringToFront()
        ' The order of the color writes does not matter, because all ten buttons are set each
        ' time.
        ButtonWebBrowser4.BackColor = Color.Pink
        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ButtonWebBrowser4.Text = WebBrowser4.DocumentTitle
        ' The address box shows WebBrowser4's current address, replacing whatever was typed or
        ' shown before.
        TextBoxUrl.Text = WebBrowser4.Url.ToString
        TextBoxWebBrowser.Text = "WebBrowser4"
    End Sub

    ''' <summary>
    ''' Brings WebBrowser5 to the front and marks its button, in the same way as the other tab
    ''' buttons.
    ''' </summary>
    Private Sub ButtonWebBrowser5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBrowser5.Click
        WebBrowser5.BringToFront()
        ButtonWebBrowser5.BackColor = Color.Pink
        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ' A page still loading may give an empty or partial title here, and the button shows it as
        ' it is.
        ButtonWebBrowser5.Text = WebBrowser5.DocumentTitle
        TextBoxUrl.Text = WebBrowser5.Url.ToString
        TextBoxWebBrowser.Text = "WebBrowser5"
    End Sub

    ''' <summary>
    ''' Brings WebBrowser6 to the front and makes ButtonWebBrowser6 the only pink button.
    ''' </summary>
    Private Sub ButtonWebBrowser6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBrowser6.Click
        WebBrowser6.BringToFront()
        ButtonWebBrowser6.BackColor = Color.Pink
        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ButtonWebBrowser6.Text = WebBrowser6.DocumentTitle
        TextBoxUrl.Text = WebBrowser6.Url.ToString
        ' The name written here must follow the same pattern as the other tab handlers, so the
        ' text box always names the browser in front.
        TextBoxWebBrowser.Text = "WebBrowser6"
    End Sub

    ''' <summary>
    ''' Brings WebBrowser7 to the front and resets the other nine buttons to Gold.
    ''' </summary>
    Private Sub ButtonWebBrowser7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBrowser7.Click
        WebBrowser7.BringToFront()
        ButtonWebBrowser7.BackColor = Color.Pink
        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ButtonWebBrowser7.Text = WebBrowser7.DocumentTitle
        ' The address box follows the browser in front, so switching tabs also switches the
        ' address shown.
        TextBoxUrl.Text = WebBrowser7.Url.ToString
        TextBoxWebBrowser.Text = "WebBrowser7"
    End Sub

    ''' <summary>
    ''' Brings WebBrowser8 to the front, marks its button pink, and copies its title, address and
    ''' name into the shared controls.
    ''' </summary>
    Private Sub ButtonWebBrowser8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWebBrowser8.Click
        WebBrowser8.BringToFront()
        ButtonWebBrowser8.BackColor = Color.Pink
        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ButtonWebBrowser8.Text = WebBrowser8.DocumentTitle
        TextBoxUrl.Text = WebBrowser8.Url.ToString
        ' After this line, TextBoxWebBrowser reads "WebBrowser8" until another tab button is
        ' clicked.
        TextBoxWebBrowser.Text = "WebBrowser8"
    End Sub

End Class
