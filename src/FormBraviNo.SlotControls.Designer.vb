Partial Class FormBraviNo
    Inherits System.Windows.Forms.Form

    Friend WithEvents FavoriteTableAdapter As WelriDexFavoriteDataSetTableAdapters.FavoriteTableAdapter
    Friend WithEvents DataGridViewFavorite As DataGridView
    Friend WithEvents TextBoxFavorite As TextBox
    Friend WithEvents IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UrlDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ButtonExit As Button
    Friend WithEvents ButtonWebBrowser10 As Button
    Friend WithEvents ButtonWebBrowser9 As Button
    Friend WithEvents ButtonWebBrowser8 As Button
    Friend WithEvents ButtonWebBrowser7 As Button
    Friend WithEvents ButtonWebBrowser6 As Button
    Friend WithEvents ButtonWebBrowser5 As Button
    Friend WithEvents ButtonWebBrowser4 As Button
    Friend WithEvents ButtonWebBrowser3 As Button
    Friend WithEvents WebBrowser3 As WebBrowser
    Friend WithEvents WebBrowser9 As WebBrowser
    Friend WithEvents WebBrowser8 As WebBrowser
    Friend WithEvents WebBrowser7 As WebBrowser
    Friend WithEvents WebBrowser6 As WebBrowser
    Friend WithEvents WebBrowser5 As WebBrowser
    Friend WithEvents WebBrowser4 As WebBrowser
    Friend WithEvents WebBrowser10 As WebBrowser
    Friend WithEvents Label1 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtonHideTitle As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents ButtonSetStartPage As Button
End Class
