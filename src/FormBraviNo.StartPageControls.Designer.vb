Partial Class FormBraviNo
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxStartPageUrl As TextBox
    Friend WithEvents StartPageBindingSource As BindingSource
    Friend WithEvents StartPageTableAdapter As WelriDexFavoriteDataSetTableAdapters.StartPageTableAdapter
End Class
