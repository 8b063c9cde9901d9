' Manages a form that stacks ten WebBrowser controls as selectable slots and reacts to clicks on
' its buttons and labels. Clicking a slot button brings that browser to the front, marks its
' button pink and the other nine gold, and copies the page title, URL and slot name into the
' shared controls. Changing TextBoxUrl then rewrites the window caption through its TextChanged
' handler. Numbered labels clear one slot each by navigating it to about:blank, and they show "x"
' while pressed. Toolbar buttons turn red while pressed and light green on release, and one button
' shows or hides the title panel and resizes the browser panel to match.
Partial Public Class FormBraviNo
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base-class disposal run even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed component
            ' container is left alone and only the base class cleans up.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

    Private Sub ButtonWebBrowser9_Click(sender As Object, e As EventArgs) Handles ButtonWebBrowser9.Click

        ' BringToFront raises WebBrowser9 in its parent's z-order, so it is drawn over any sibling
        ' browsers that occupy the same area.
        WebBrowser9.BringToFront()
        ' Pink marks the active slot. The nine other slot buttons are reset to gold below, so
        ' switching here from any slot leaves only this button pink.
        ButtonWebBrowser9.BackColor = Color.Pink

        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ' The slot button's caption becomes the loaded page's title, so the button shows what is
        ' open in that slot.
        ButtonWebBrowser9.Text = WebBrowser9.DocumentTitle
        ' Assigning TextBoxUrl raises TextBoxUrl_TextChanged, which puts this URL into the window
        ' caption.
        TextBoxUrl.Text = WebBrowser9.Url.ToString()
        ' TextBoxWebBrowser holds the name of the active browser as a plain string, which is the
        ' only record of which slot is selected.
        TextBoxWebBrowser.Text = "WebBrowser9"

    End Sub

    ''' <summary>
    ''' Follows the same steps as the WebBrowser9 handler for the tenth slot: bring it to front,
    ''' pink for this button, gold for the other nine, then title, URL and slot name.
    ''' </summary>
    Private Sub ButtonWebBrowser10_Click(sender As Object, e As EventArgs) Handles ButtonWebBrowser10.Click

        WebBrowser10.BringToFront()
        ButtonWebBrowser10.BackColor = Color.Pink

        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser2.BackColor = Color.Gold

        ButtonWebBrowser10.Text = WebBrowser10.DocumentTitle
        TextBoxUrl.Text = WebBrowser10.Url.ToString()
        TextBoxWebBrowser.Text = "WebBrowser10"

    End Sub

    ''' <summary>
    ''' Navigating to about:blank clears the slot's page but keeps the browser control. The labels
    ''' map to browsers with an offset: Label1 clears WebBrowser1, and Label4 through Label12 clear
    ''' WebBrowser2 through WebBrowser10.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        WebBrowser1.Navigate("about:blank")
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Label4 is the label for the second slot, so it clears WebBrowser2.
        WebBrowser2.Navigate("about:blank")

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        WebBrowser3.Navigate("about:blank")

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        WebBrowser4.Navigate("about:blank")

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        WebBrowser5.Navigate("about:blank")

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        WebBrowser6.Navigate("about:blank")

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        WebBrowser7.Navigate("about:blank")

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        WebBrowser8.Navigate("about:blank")
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        WebBrowser9.Navigate("about:blank")

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        ' Label12 clears the tenth slot, WebBrowser10.
        WebBrowser10.Navigate("about:blank")

    End Sub

    Private Sub LabelAbout_Click(sender As Object, e As EventArgs) Handles LabelAbout.Click
        ' Show opens the form's default instance without a modal wait, so the main form stays
        ' usable and repeated clicks reuse the same instance.
        AboutBox1.Show()

    End Sub

    Private Sub LabelHelp_Click(sender As Object, e As EventArgs) Handles LabelHelp.Click
        FormHelp.Show()
    End Sub


    ''' <summary>
    ''' The handler switches the title panel's visibility and then lays out both panels for the new
    ''' state. The button reads "&lt;&lt;" while the panel is hidden and "&gt;&gt;" while it is
    ''' shown.
    ''' </summary>
    Private Sub ButtonHideTitle_Click(sender As Object, e As EventArgs) Handles ButtonHideTitle.Click
        If PanelTitle.Visible = True Then
            PanelTitle.Visible = False
            ButtonHideTitle.Text = "<<"
        Else
            PanelTitle.Visible = True
            ButtonHideTitle.Text = ">>"
        End If
        ' This check reads the visibility that was just set, so the layout always matches the
        ' state after the switch.
        If PanelTitle.Visible = False Then
            ' With the title panel hidden, the browser panel takes the form's full width.
            PanelBrowser.Width = Me.Width
        Else
            ' The title panel gets 175 pixels on the right and starts where the browser panel
            ' ends, 27 pixels down. For example, with a form 1000 wide, PanelBrowser becomes 825
            ' wide and PanelTitle moves to (825, 27).
            PanelBrowser.Width = Me.Width - 175
            PanelTitle.Location = New Point(PanelBrowser.Width, 27)
        End If
    End Sub

    Private Sub TextBoxUrl_TextChanged(sender As Object, e As EventArgs) Handles TextBoxUrl.TextChanged
        ' The caption is a fixed prefix, padded with spaces, followed by the current URL text. It
        ' is rebuilt on every edit, including the URL updates made by the slot buttons.
        Me.Text = "WelriDex Browser          " + TextBoxUrl.Text
    End Sub

    'Color changes
    Private Sub ButtonGo_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonGo.MouseDown
        ' Each toolbar button below works the same way: red on MouseDown, light green on MouseUp.
        ' Only mouse events are handled, so pressing a button with the keyboard leaves its color
        ' unchanged.
        ButtonGo.BackColor = Color.Red
    End Sub

    Private Sub ButtonGo_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonGo.MouseUp
        ButtonGo.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonCopy_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonCopy.MouseDown
        ButtonCopy.BackColor = Color.Red
    End Sub

    Private Sub ButtonCopy_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonCopy.MouseUp
        ButtonCopy.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' For ButtonPaste the MouseUp handler is declared before MouseDown. The Handles clause binds
    ''' each one to its event, so the order of declaration makes no difference.
    ''' </summary>
    Private Sub ButtonPaste_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonPaste.MouseUp
        ButtonPaste.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonPaste_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonPaste.MouseDown
        ButtonPaste.BackColor = Color.Red
    End Sub

    Private Sub ButtonRefresh_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonRefresh.MouseDown
        ButtonRefresh.BackColor = Color.Red
    End Sub

    Private Sub ButtonRefresh_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonRefresh.MouseUp
        ButtonRefresh.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonForward_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonForward.MouseDown
        ButtonForward.BackColor = Color.Red
    End Sub

    Private Sub ButtonForward_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonForward.MouseUp
        ButtonForward.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonBack_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonBack.MouseDown
        ButtonBack.BackColor = Color.Red
    End Sub

    Private Sub ButtonBack_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonBack.MouseUp
        ButtonBack.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonHome_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonHome.MouseDown
        ButtonHome.BackColor = Color.Red
    End Sub

    Private Sub ButtonHome_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonHome.MouseUp
        ButtonHome.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonSizeMinus_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonSizeMinus.MouseDown
        ButtonSizeMinus.BackColor = Color.Red
    End Sub

    Private Sub ButtonSizeMinus_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonSizeMinus.MouseUp
        ButtonSizeMinus.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonSizePlus_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonSizePlus.MouseDown
        ButtonSizePlus.BackColor = Color.Red
    End Sub

    Private Sub ButtonSizePlus_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonSizePlus.MouseUp
        ButtonSizePlus.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonAddToFavorite_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonAddToFavorite.MouseDown
        ButtonAddToFavorite.BackColor = Color.Red
    End Sub

    Private Sub ButtonAddToFavorite_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonAddToFavorite.MouseUp
        ButtonAddToFavorite.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonFavorite_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonFavorite.MouseDown
        ButtonFavorite.BackColor = Color.Red
    End Sub

    Private Sub ButtonFavorite_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonFavorite.MouseUp
        ButtonFavorite.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonSave_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonSave.MouseDown
        ButtonSave.BackColor = Color.Red
    End Sub

    Private Sub ButtonSave_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonSave.MouseUp
        ButtonSave.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonPrint_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonPrint.MouseDown
        ButtonPrint.BackColor = Color.Red
    End Sub

    Private Sub ButtonPrint_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonPrint.MouseUp
        ButtonPrint.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonHomepageEdit_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonHomepageEdit.MouseDown
        ButtonHomepageEdit.BackColor = Color.Red
    End Sub

    Private Sub ButtonHomepageEdit_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonHomepageEdit.MouseUp
        ButtonHomepageEdit.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonPasteUrl_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonPasteUrl.MouseDown
        ButtonPasteUrl.BackColor = Color.Red
    End Sub

    Private Sub ButtonPasteUrl_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonPasteUrl.MouseUp
        ButtonPasteUrl.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonSaveHomePage_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonSaveHomePage.MouseDown
        ButtonSaveHomePage.BackColor = Color.Red
    End Sub

    Private Sub ButtonSaveHomePage_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonSaveHomePage.MouseUp
        ButtonSaveHomePage.BackColor = Color.LightGreen
    End Sub

    Private Sub ButtonSetStartPage_Click(sender As Object, e As EventArgs) Handles ButtonSetStartPage.Click
        ' Show comes first so the default FormStartPage instance is open, and its start-URL box is
        ' then prefilled with the current URL.
        FormStartPage.Show()
        FormStartPage.TextBoxStartUrl.Text = TextBoxUrl.Text
    End Sub

    Private Sub ButtonSetStartPage_MouseDown(sender As Object, e As MouseEventArgs) Handles ButtonSetStartPage.MouseDown
        ButtonSetStartPage.BackColor = Color.Red
    End Sub

    Private Sub ButtonSetStartPage_MouseUp(sender As Object, e As MouseEventArgs) Handles ButtonSetStartPage.MouseUp
        ButtonSetStartPage.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' While the mouse button is held, the slot label shows "x" to signal that it clears the slot.
    ''' MouseUp puts back the slot's digit. The Click handler, which does the clearing, is a
    ''' separate event.
    ''' </summary>
    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        Label1.Text = "x"
    End Sub

    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Label1.MouseUp
        ' Label1 belongs to the first slot and returns to "1".
        Label1.Text = "1"
    End Sub

    Private Sub Label4_MouseDown(sender As Object, e As MouseEventArgs) Handles Label4.MouseDown
        Label4.Text = "x"

    End Sub

    Private Sub Label4_MouseUp(sender As Object, e As MouseEventArgs) Handles Label4.MouseUp
        ' Label4 belongs to the second slot, so it returns to "2", not to its own number.
        Label4.Text = "2"

    End Sub

    Private Sub Label5_MouseDown(sender As Object, e As MouseEventArgs) Handles Label5.MouseDown
        Label5.Text = "x"

    End Sub

    Private Sub Label5_MouseUp(sender As Object, e As MouseEventArgs) Handles Label5.MouseUp
        Label5.Text = "3"

    End Sub

    Private Sub Label6_MouseDown(sender As Object, e As MouseEventArgs) Handles Label6.MouseDown
        Label6.Text = "x"

    End Sub

    Private Sub Label6_MouseUp(sender As Object, e As MouseEventArgs) Handles Label6.MouseUp
        Label6.Text = "4"

    End Sub

    Private Sub Label7_MouseDown(sender As Object, e As MouseEventArgs) Handles Label7.MouseDown
        Label7.Text = "x"

    End Sub

    Private Sub Label7_MouseUp(sender As Object, e As MouseEventArgs) Handles Label7.MouseUp
        Label7.Text = "5"

    End Sub

    Private Sub Label8_MouseDown(sender As Object, e As MouseEventArgs) Handles Label8.MouseDown
        Label8.Text = "x"

    End Sub

    Private Sub Label8_MouseUp(sender As Object, e As MouseEventArgs) Handles Label8.MouseUp
        Label8.Text = "6"

    End Sub

    Private Sub Label9_MouseDown(sender As Object, e As MouseEventArgs) Handles Label9.MouseDown
        Label9.Text = "x"
    End Sub

    Private Sub Label9_MouseUp(sender As Object, e As MouseEventArgs) Handles Label9.MouseUp
        Label9.Text = "7"

    End Sub

    Private Sub Label10_MouseDown(sender As Object, e As MouseEventArgs) Handles Label10.MouseDown
        Label10.Text = "x"

    End Sub

    Private Sub Label10_MouseUp(sender As Object, e As MouseEventArgs) Handles Label10.MouseUp
        Label10.Text = "8"

    End Sub

    Private Sub Label11_MouseDown(sender As Object, e As MouseEventArgs) Handles Label11.MouseDown
        Label11.Text = "x"

    End Sub

    Private Sub Label11_MouseUp(sender As Object, e As MouseEventArgs) Handles Label11.MouseUp
        Label11.Text = "9"

    End Sub

    Private Sub Label12_MouseDown(sender As Object, e As MouseEventArgs) Handles Label12.MouseDown
        Label12.Text = "x"

    End Sub

    Private Sub Label12_MouseUp(sender As Object, e As MouseEventArgs) Handles Label12.MouseUp
        ' The tenth slot's label returns to "0", so the ten slot labels show the digits 1 to 9 and
        ' then 0.
        Label12.Text = "0"

    End Sub

End Class
