' A tabbed web browser window that keeps its start page, favorites and home page in a data set
' loaded by table adapters. On load it fills the tables, sizes the browser and title panels from
' the primary screen, and opens the first browser at the start page address. Each tab button
' raises its own browser, marks itself pink and the other nine gold, and copies that page's title
' and address into the tab and address box. The home page editor opens centered with the current
' address and writes its edits back when saved.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormBraviNo
    Inherits System.Windows.Forms.Form

    Dim FontInt As Integer = 10
    Dim targeturl As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FormBraviNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All three tables are filled before navigation, which reads TextBoxStartPageUrl.Text as
        ' it stands at that point.
        Me.StartPageTableAdapter.Fill(Me.WelriDexFavoriteDataSet.StartPage)
        Me.FavoriteTableAdapter.Fill(Me.WelriDexFavoriteDataSet.Favorite)
        Me.HomePageTableAdapter.Fill(Me.WelriDexFavoriteDataSet.HomePage)


        ' Sets stacking order so the home page editor sits behind and the go panel in front.
        PanelHomepage.SendToBack()
        PanelGo.BringToFront()
        TextBoxFavorite.SendToBack()

        Dim WidthInt As Integer = Screen.PrimaryScreen.Bounds.Width
        ' On a 1920-pixel-wide screen the browser gets 1752 pixels, and the title panel starts at
        ' x = 1752, just right of it.
        PanelBrowser.Width = WidthInt - 168
        PanelTitle.Location = New System.Drawing.Point(PanelBrowser.Width, 27)
        Dim HeightInt As Integer = Screen.PrimaryScreen.Bounds.Height
        ' A 1080-pixel-high screen gives a browser 980 pixels high.
        PanelBrowser.Height = HeightInt - 100

        WebBrowser1.BringToFront()
        WebBrowser1.Navigate(TextBoxStartPageUrl.Text)
    End Sub

    ''' <summary>
    ''' Records the active browser's name in TextBoxWebBrowser so other code can tell which browser
    ''' the address box belongs to.
    ''' </summary>
    Private Sub ButtonWebBrowser1_Click(sender As Object, e As EventArgs) Handles ButtonWebBrowser1.Click
        WebBrowser1.BringToFront()

        ButtonWebBrowser1.BackColor = Color.Pink
        ButtonWebBrowser2.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ButtonWebBrowser1.Text = WebBrowser1.DocumentTitle
        TextBoxUrl.Text = WebBrowser1.Url.ToString
        TextBoxWebBrowser.Text = "WebBrowser1"

    End Sub


    ''' <summary>
    ''' Same steps as the first tab, applied to the second browser.
    ''' </summary>
    Private Sub ButtonWebBrowser2_Click(sender As Object, e As EventArgs) Handles ButtonWebBrowser2.Click
        WebBrowser2.BringToFront()

        ButtonWebBrowser2.BackColor = Color.Pink
        ButtonWebBrowser1.BackColor = Color.Gold
        ButtonWebBrowser3.BackColor = Color.Gold
        ButtonWebBrowser4.BackColor = Color.Gold
        ButtonWebBrowser5.BackColor = Color.Gold
        ButtonWebBrowser6.BackColor = Color.Gold
        ButtonWebBrowser7.BackColor = Color.Gold
        ButtonWebBrowser8.BackColor = Color.Gold
        ButtonWebBrowser9.BackColor = Color.Gold
        ButtonWebBrowser10.BackColor = Color.Gold

        ButtonWebBrowser2.Text = WebBrowser2.DocumentTitle
        TextBoxUrl.Text = WebBrowser2.Url.ToString
        TextBoxWebBrowser.Text = "WebBrowser2"

    End Sub

    Private Sub FormBraviNo_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' With the title panel hidden the browser takes the full form width; otherwise 175 pixels
        ' are left for it, so a 1200-wide form gives 1025.
        If PanelTitle.Visible = False Then
            PanelBrowser.Width = Me.Width
        Else
            PanelBrowser.Width = Me.Width - 175

        End If
        PanelTitle.Location = New System.Drawing.Point(PanelBrowser.Width, 27)
        PanelTitle.Height = Me.Height - 27
        ' Keeps the go panel pinned 80 pixels from the right edge.
        PanelGo.Location = New System.Drawing.Point(Me.Width - 80, 0)
        PanelBrowser.Height = Me.Height - 88
        ' Favorites panel tracks the browser height: an 800-high form gives 712.
        PanelFavorite.Height = PanelBrowser.Height


    End Sub

    'Save Home Page; set to visible false & bind edits with table adaptor to save updates
    Private Sub ButtonSaveHomePage_Click(sender As Object, e As EventArgs) Handles ButtonSaveHomePage.Click
        ' Validate, then EndEdit, then Update: pending control edits reach the data set before the
        ' adapter writes changed rows to the database.
        Me.Validate()
        Me.HomePageBindingSource.EndEdit()
        Me.HomePageTableAdapter.Update(Me.WelriDexFavoriteDataSet.HomePage)
        PanelHomepage.Visible = False

    End Sub

    Private Sub ButtonHomepageEdit_Click(sender As Object, e As EventArgs) Handles ButtonHomepageEdit.Click

        'Set the PanelHomepage to 400 pixels in width and visable. 
        'Set the PanelHomepage location to the center of the browser.
        'Bring PanelHomepage to the front and set the TextBoxHomepage.Text to the current TextBoxUrl.Text
        PanelHomepage.Visible = True
        PanelHomepage.Width = 400
        ' A 1200-wide form with this 400-wide panel puts it at x = 400; y uses the panel's current
        ' height.
        PanelHomepage.Location = New System.Drawing.Point(CInt(Me.Width / 2 - PanelHomepage.Width / 2), CInt(Me.Height / 2 - PanelHomepage.Height / 2))
        PanelHomepage.BringToFront()
        TextBoxHomepage.Text = TextBoxUrl.Text
    End Sub


End Class
