Public Class FormFavoriteEditor

    Private Sub FormFavoriteEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FavoriteTableAdapter.Fill(Me.WelriDexFavoriteDataSet.Favorite)
        Me.CenterToParent()
    End Sub

    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click
        On Error Resume Next
        ' Validate and EndEdit must run before Update, or the row still being edited is not saved.
        Me.Validate()
        Me.FavoriteBindingSource.EndEdit()
        Me.FavoriteTableAdapter.Update(Me.WelriDexFavoriteDataSet.Favorite)
        If Err.Number <> 0 Then MsgBox("Favorites not saved: " & Err.Description)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Me.Close()
    End Sub

    Private Sub FavoriteBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles FavoriteBindingSource.ListChanged
        ' A record made by AddNew becomes the current one, so the text boxes fill it; Mono's
        ' BindingSource.AddNew leaves the current record where it was.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(FavoriteBindingSource(e.NewIndex), DataRowView).IsNew Then
            FavoriteBindingSource.Position = e.NewIndex
        End If
    End Sub
End Class
