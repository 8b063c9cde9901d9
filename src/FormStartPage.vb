''' <summary>
''' Loads the StartPage table into the dataset when the form opens, lets the user fill the start URL
''' text box from clipboard text, and writes the table back to the database when the user saves.
''' Picture boxes serve as buttons, each turning red while pressed and light green on release. The
''' save path must commit pending edits before it calls Update.
''' </summary>
Public Class FormStartPage

    Private Sub FormStartPage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The save handler later writes this same StartPage table back through the same adapter.
        Me.StartPageTableAdapter.Fill(Me.WelriDexFavoriteDataSet.StartPage)


    End Sub

    Private Sub PictureBoxExit_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxExit.Click

        Me.Close()

    End Sub

    Private Sub PictureBoxExit_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxExit.MouseDown
        ' Gives pressed-state feedback; the matching MouseUp handler restores light green.
        PictureBoxExit.BackColor = Color.Red
    End Sub

    Private Sub PictureBoxExit_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxExit.MouseUp
        PictureBoxExit.BackColor = Color.LightGreen
    End Sub

    Private Sub PictureBoxSaveStartPage_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxSaveStartPage.Click
        ' An error is shown and the form stays open; it closes only when Update succeeded.
        On Error Resume Next
        ' Validate pushes the focused control's pending value, and EndEdit commits the current row
        ' into the table; without both, Update would miss the edit still being typed.
        Me.Validate()
        Me.StartPageBindingSource.EndEdit()
        Me.StartPageTableAdapter.Update(Me.WelriDexFavoriteDataSet.StartPage)
        ' Err is still set if any of the three calls above failed, so this single check covers
        ' them all.
        If Err.Number <> 0 Then MsgBox("Start page not saved: " & Err.Description) : Exit Sub
        Me.Close()
    End Sub

    Private Sub PictureBoxSaveStartPage_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSaveStartPage.MouseDown
        PictureBoxSaveStartPage.BackColor = Color.Red
    End Sub

    Private Sub PictureBoxSaveStartPage_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSaveStartPage.MouseUp
        PictureBoxSaveStartPage.BackColor = Color.LightGreen
    End Sub

    Private Sub PictureBoxPasteStartUrl_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxPasteStartUrl.Click
        ' GetDataObject can return Nothing, which the guard below handles.
        Dim iData As IDataObject = Clipboard.GetDataObject()

        'Determine if the clip board is in the right format
        If iData IsNot Nothing AndAlso iData.GetDataPresent(DataFormats.Text) Then
            ' Replaces the whole text box content rather than inserting at the cursor.
            TextBoxStartUrl.Text = CType(iData.GetData(DataFormats.Text), String)

        Else
            MsgBox("Data in the clipboard is not availble for entry into a textbox")
        End If
    End Sub

    Private Sub PictureBoxPasteStartUrl_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxPasteStartUrl.MouseDown
        PictureBoxPasteStartUrl.BackColor = Color.Red
    End Sub

    Private Sub PictureBoxPasteStartUrl_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxPasteStartUrl.MouseUp
        PictureBoxPasteStartUrl.BackColor = Color.LightGreen
    End Sub

End Class
