Partial Class FormBraviNo
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelBrowser As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents LabelHelp As System.Windows.Forms.Label
    Friend WithEvents TextBoxUrl As System.Windows.Forms.TextBox
    Friend WithEvents ButtonHome As System.Windows.Forms.Button
    Friend WithEvents PanelTitle As System.Windows.Forms.Panel
    Friend WithEvents ButtonWebBrowser1 As System.Windows.Forms.Button
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ButtonWebBrowser2 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBoxHomepage As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWebBrowser As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSaveHomePage As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents WelriDexFavoriteDataSet As BraviNo.WelriDexFavoriteDataSet
    Friend WithEvents HomePageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HomePageTableAdapter As BraviNo.WelriDexFavoriteDataSetTableAdapters.HomePageTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomePageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UrlDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelHomepage As System.Windows.Forms.Panel
    Friend WithEvents ButtonPasteUrl As System.Windows.Forms.Button
    Friend WithEvents ButtonHomepageEdit As System.Windows.Forms.Button
    Friend WithEvents ButtonForward As System.Windows.Forms.Button
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents ButtonGo As System.Windows.Forms.Button
    Friend WithEvents ButtonPaste As System.Windows.Forms.Button
    Friend WithEvents ButtonCopy As System.Windows.Forms.Button
    Friend WithEvents LabelAbout As System.Windows.Forms.Label
    Friend WithEvents PanelGo As System.Windows.Forms.Panel
    Friend WithEvents ButtonSizeMinus As System.Windows.Forms.Button
    Friend WithEvents ButtonSizePlus As System.Windows.Forms.Button
    Friend WithEvents ButtonSnapshot As System.Windows.Forms.Button
    Friend WithEvents ButtonAddToFavorite As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelFavorite As System.Windows.Forms.Panel
    Friend WithEvents ButtonFavorite As System.Windows.Forms.Button
    Friend WithEvents FavoriteBindingSource As System.Windows.Forms.BindingSource
End Class
