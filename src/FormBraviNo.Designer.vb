Partial Class FormBraviNo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBraviNo))
        Me.PanelBrowser = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser10 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser9 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser8 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser7 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser6 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser5 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.PanelFavorite = New System.Windows.Forms.Panel()
        Me.DataGridViewFavorite = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UrlDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavoriteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelriDexFavoriteDataSet = New BraviNo.WelriDexFavoriteDataSet()
        Me.TextBoxFavorite = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBoxWebBrowser = New System.Windows.Forms.TextBox()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.TextBoxStartPageUrl = New System.Windows.Forms.TextBox()
        Me.StartPageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelHomepage = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonPasteUrl = New System.Windows.Forms.Button()
        Me.ButtonSaveHomePage = New System.Windows.Forms.Button()
        Me.TextBoxHomepage = New System.Windows.Forms.TextBox()
        Me.HomePageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomePageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UrlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonSizeMinus = New System.Windows.Forms.Button()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.ButtonSizePlus = New System.Windows.Forms.Button()
        Me.ButtonFavorite = New System.Windows.Forms.Button()
        Me.ButtonSnapshot = New System.Windows.Forms.Button()
        Me.ButtonAddToFavorite = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.PanelGo = New System.Windows.Forms.Panel()
        Me.ButtonHideTitle = New System.Windows.Forms.Button()
        Me.LabelAbout = New System.Windows.Forms.Label()
        Me.LabelHelp = New System.Windows.Forms.Label()
        Me.ButtonGo = New System.Windows.Forms.Button()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonForward = New System.Windows.Forms.Button()
        Me.ButtonBack = New System.Windows.Forms.Button()
        Me.TextBoxUrl = New System.Windows.Forms.TextBox()
        Me.ButtonHome = New System.Windows.Forms.Button()
        Me.PanelTitle = New System.Windows.Forms.Panel()
        Me.ButtonSetStartPage = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonWebBrowser10 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser9 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser8 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser7 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser6 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser5 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser4 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser3 = New System.Windows.Forms.Button()
        Me.ButtonHomepageEdit = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser2 = New System.Windows.Forms.Button()
        Me.ButtonWebBrowser1 = New System.Windows.Forms.Button()
        Me.HomePageTableAdapter = New BraviNo.WelriDexFavoriteDataSetTableAdapters.HomePageTableAdapter()
        Me.FavoriteTableAdapter = New BraviNo.WelriDexFavoriteDataSetTableAdapters.FavoriteTableAdapter()
        Me.StartPageTableAdapter = New BraviNo.WelriDexFavoriteDataSetTableAdapters.StartPageTableAdapter()
        Me.PanelBrowser.SuspendLayout()
        Me.PanelFavorite.SuspendLayout()
        CType(Me.DataGridViewFavorite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FavoriteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelriDexFavoriteDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartPageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHomepage.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomePageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGo.SuspendLayout()
        Me.PanelTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelBrowser
        '
        Me.PanelBrowser.Controls.Add(Me.WebBrowser1)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser10)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser9)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser8)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser7)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser6)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser5)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser4)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser3)
        Me.PanelBrowser.Controls.Add(Me.PanelFavorite)
        Me.PanelBrowser.Controls.Add(Me.TextBoxFavorite)
        Me.PanelBrowser.Controls.Add(Me.PictureBox1)
        Me.PanelBrowser.Controls.Add(Me.TextBoxWebBrowser)
        Me.PanelBrowser.Controls.Add(Me.WebBrowser2)
        Me.PanelBrowser.Controls.Add(Me.TextBoxStartPageUrl)
        Me.PanelBrowser.Controls.Add(Me.PanelHomepage)
        Me.PanelBrowser.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelBrowser.Location = New System.Drawing.Point(0, 0)
        Me.PanelBrowser.Name = "PanelBrowser"
        Me.PanelBrowser.Size = New System.Drawing.Size(781, 729)
        Me.PanelBrowser.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser10
        '
        Me.WebBrowser10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser10.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser10.Name = "WebBrowser10"
        Me.WebBrowser10.ScriptErrorsSuppressed = True
        Me.WebBrowser10.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser10.TabIndex = 13
        Me.WebBrowser10.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser9
        '
        Me.WebBrowser9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser9.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser9.Name = "WebBrowser9"
        Me.WebBrowser9.ScriptErrorsSuppressed = True
        Me.WebBrowser9.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser9.TabIndex = 12
        Me.WebBrowser9.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser8
        '
        Me.WebBrowser8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser8.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser8.Name = "WebBrowser8"
        Me.WebBrowser8.ScriptErrorsSuppressed = True
        Me.WebBrowser8.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser8.TabIndex = 11
        Me.WebBrowser8.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser7
        '
        Me.WebBrowser7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser7.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser7.Name = "WebBrowser7"
        Me.WebBrowser7.ScriptErrorsSuppressed = True
        Me.WebBrowser7.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser7.TabIndex = 10
        Me.WebBrowser7.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser6
        '
        Me.WebBrowser6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser6.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser6.Name = "WebBrowser6"
        Me.WebBrowser6.ScriptErrorsSuppressed = True
        Me.WebBrowser6.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser6.TabIndex = 9
        Me.WebBrowser6.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser5
        '
        Me.WebBrowser5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser5.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.ScriptErrorsSuppressed = True
        Me.WebBrowser5.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser5.TabIndex = 8
        Me.WebBrowser5.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser4.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScriptErrorsSuppressed = True
        Me.WebBrowser4.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser4.TabIndex = 7
        Me.WebBrowser4.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser3.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScriptErrorsSuppressed = True
        Me.WebBrowser3.Size = New System.Drawing.Size(581, 729)
        Me.WebBrowser3.TabIndex = 6
        Me.WebBrowser3.Url = New System.Uri("", System.UriKind.Relative)
        '
        'PanelFavorite
        '
        Me.PanelFavorite.Controls.Add(Me.DataGridViewFavorite)
        Me.PanelFavorite.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelFavorite.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelFavorite.Location = New System.Drawing.Point(581, 0)
        Me.PanelFavorite.Name = "PanelFavorite"
        Me.PanelFavorite.Size = New System.Drawing.Size(200, 729)
        Me.PanelFavorite.TabIndex = 5
        Me.PanelFavorite.Visible = False
        '
        'DataGridViewFavorite
        '
        Me.DataGridViewFavorite.AllowUserToAddRows = False
        Me.DataGridViewFavorite.AllowUserToDeleteRows = False
        Me.DataGridViewFavorite.AllowUserToResizeColumns = False
        Me.DataGridViewFavorite.AllowUserToResizeRows = False
        Me.DataGridViewFavorite.AutoGenerateColumns = False
        Me.DataGridViewFavorite.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridViewFavorite.BackgroundColor = System.Drawing.Color.LightGreen
        Me.DataGridViewFavorite.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFavorite.ColumnHeadersVisible = False
        Me.DataGridViewFavorite.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.TitleDataGridViewTextBoxColumn, Me.UrlDataGridViewTextBoxColumn1})
        Me.DataGridViewFavorite.DataSource = Me.FavoriteBindingSource
        Me.DataGridViewFavorite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewFavorite.GridColor = System.Drawing.Color.Lime
        Me.DataGridViewFavorite.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewFavorite.MultiSelect = False
        Me.DataGridViewFavorite.Name = "DataGridViewFavorite"
        Me.DataGridViewFavorite.ReadOnly = True
        Me.DataGridViewFavorite.RowHeadersVisible = False
        Me.DataGridViewFavorite.RowTemplate.Height = 23
        Me.DataGridViewFavorite.Size = New System.Drawing.Size(200, 729)
        Me.DataGridViewFavorite.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        Me.IDDataGridViewTextBoxColumn1.Width = 5
        '
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "Title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "Title"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TitleDataGridViewTextBoxColumn.Width = 5
        '
        'UrlDataGridViewTextBoxColumn1
        '
        Me.UrlDataGridViewTextBoxColumn1.DataPropertyName = "Url"
        Me.UrlDataGridViewTextBoxColumn1.HeaderText = "Url"
        Me.UrlDataGridViewTextBoxColumn1.Name = "UrlDataGridViewTextBoxColumn1"
        Me.UrlDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UrlDataGridViewTextBoxColumn1.Width = 5
        '
        'FavoriteBindingSource
        '
        Me.FavoriteBindingSource.DataMember = "Favorite"
        Me.FavoriteBindingSource.DataSource = Me.WelriDexFavoriteDataSet
        '
        'WelriDexFavoriteDataSet
        '
        Me.WelriDexFavoriteDataSet.DataSetName = "WelriDexFavoriteDataSet"
        Me.WelriDexFavoriteDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBoxFavorite
        '
        Me.TextBoxFavorite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FavoriteBindingSource, "Url", True))
        Me.TextBoxFavorite.Location = New System.Drawing.Point(198, 219)
        Me.TextBoxFavorite.Name = "TextBoxFavorite"
        Me.TextBoxFavorite.Size = New System.Drawing.Size(413, 21)
        Me.TextBoxFavorite.TabIndex = 5
        Me.TextBoxFavorite.Text = "Favorite"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(198, 238)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(413, 43)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'TextBoxWebBrowser
        '
        Me.TextBoxWebBrowser.Location = New System.Drawing.Point(24, 284)
        Me.TextBoxWebBrowser.Name = "TextBoxWebBrowser"
        Me.TextBoxWebBrowser.Size = New System.Drawing.Size(291, 21)
        Me.TextBoxWebBrowser.TabIndex = 2
        Me.TextBoxWebBrowser.Text = "WebBrowser1"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(781, 729)
        Me.WebBrowser2.TabIndex = 1
        Me.WebBrowser2.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TextBoxStartPageUrl
        '
        Me.TextBoxStartPageUrl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StartPageBindingSource, "Url", True))
        Me.TextBoxStartPageUrl.Location = New System.Drawing.Point(351, 17)
        Me.TextBoxStartPageUrl.Name = "TextBoxStartPageUrl"
        Me.TextBoxStartPageUrl.Size = New System.Drawing.Size(188, 21)
        Me.TextBoxStartPageUrl.TabIndex = 14
        Me.TextBoxStartPageUrl.Text = "start page url"
        '
        'StartPageBindingSource
        '
        Me.StartPageBindingSource.DataMember = "StartPage"
        Me.StartPageBindingSource.DataSource = Me.WelriDexFavoriteDataSet
        '
        'PanelHomepage
        '
        Me.PanelHomepage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelHomepage.Controls.Add(Me.PictureBox2)
        Me.PanelHomepage.Controls.Add(Me.ButtonExit)
        Me.PanelHomepage.Controls.Add(Me.ButtonPasteUrl)
        Me.PanelHomepage.Controls.Add(Me.ButtonSaveHomePage)
        Me.PanelHomepage.Controls.Add(Me.TextBoxHomepage)
        Me.PanelHomepage.Controls.Add(Me.DataGridView1)
        Me.PanelHomepage.Font = New System.Drawing.Font("SimSun", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PanelHomepage.Location = New System.Drawing.Point(275, 148)
        Me.PanelHomepage.Name = "PanelHomepage"
        Me.PanelHomepage.Size = New System.Drawing.Size(412, 157)
        Me.PanelHomepage.TabIndex = 3
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(27, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(74, 55)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'ButtonExit
        '
        Me.ButtonExit.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonExit.Image = CType(resources.GetObject("ButtonExit.Image"), System.Drawing.Image)
        Me.ButtonExit.Location = New System.Drawing.Point(323, 40)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(45, 45)
        Me.ButtonExit.TabIndex = 9
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'ButtonPasteUrl
        '
        Me.ButtonPasteUrl.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonPasteUrl.Image = CType(resources.GetObject("ButtonPasteUrl.Image"), System.Drawing.Image)
        Me.ButtonPasteUrl.Location = New System.Drawing.Point(147, 39)
        Me.ButtonPasteUrl.Name = "ButtonPasteUrl"
        Me.ButtonPasteUrl.Size = New System.Drawing.Size(45, 45)
        Me.ButtonPasteUrl.TabIndex = 8
        Me.ButtonPasteUrl.UseVisualStyleBackColor = False
        '
        'ButtonSaveHomePage
        '
        Me.ButtonSaveHomePage.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonSaveHomePage.Image = CType(resources.GetObject("ButtonSaveHomePage.Image"), System.Drawing.Image)
        Me.ButtonSaveHomePage.Location = New System.Drawing.Point(237, 38)
        Me.ButtonSaveHomePage.Name = "ButtonSaveHomePage"
        Me.ButtonSaveHomePage.Size = New System.Drawing.Size(45, 45)
        Me.ButtonSaveHomePage.TabIndex = 4
        Me.ButtonSaveHomePage.UseVisualStyleBackColor = False
        '
        'TextBoxHomepage
        '
        ' Mono's Validate and EndEdit do not pull the text into the row, so the edit goes in as it is typed.
        Me.TextBoxHomepage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HomePageBindingSource, "Url", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxHomepage.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHomepage.Location = New System.Drawing.Point(13, 96)
        Me.TextBoxHomepage.Name = "TextBoxHomepage"
        Me.TextBoxHomepage.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxHomepage.Size = New System.Drawing.Size(377, 21)
        Me.TextBoxHomepage.TabIndex = 2
        Me.TextBoxHomepage.Text = "Homepage"
        '
        'HomePageBindingSource
        '
        Me.HomePageBindingSource.DataMember = "HomePage"
        Me.HomePageBindingSource.DataSource = Me.WelriDexFavoriteDataSet
        '
        'DataGridView1
        '
        ' Mono's grid adds its new-row placeholder to the bound list at once, which would make an empty record current.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.HomePageDataGridViewTextBoxColumn, Me.UrlDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.HomePageBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(13, 8)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(336, 29)
        Me.DataGridView1.TabIndex = 5
        Me.DataGridView1.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'HomePageDataGridViewTextBoxColumn
        '
        Me.HomePageDataGridViewTextBoxColumn.DataPropertyName = "HomePage"
        Me.HomePageDataGridViewTextBoxColumn.HeaderText = "HomePage"
        Me.HomePageDataGridViewTextBoxColumn.Name = "HomePageDataGridViewTextBoxColumn"
        '
        'UrlDataGridViewTextBoxColumn
        '
        Me.UrlDataGridViewTextBoxColumn.DataPropertyName = "Url"
        Me.UrlDataGridViewTextBoxColumn.HeaderText = "Url"
        Me.UrlDataGridViewTextBoxColumn.Name = "UrlDataGridViewTextBoxColumn"
        '
        'ButtonSizeMinus
        '
        Me.ButtonSizeMinus.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonSizeMinus.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonSizeMinus.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonSizeMinus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonSizeMinus.Image = CType(resources.GetObject("ButtonSizeMinus.Image"), System.Drawing.Image)
        Me.ButtonSizeMinus.Location = New System.Drawing.Point(125, 103)
        Me.ButtonSizeMinus.Name = "ButtonSizeMinus"
        Me.ButtonSizeMinus.Size = New System.Drawing.Size(37, 37)
        Me.ButtonSizeMinus.TabIndex = 14
        Me.ButtonSizeMinus.UseVisualStyleBackColor = False
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonRefresh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonRefresh.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonRefresh.Image = CType(resources.GetObject("ButtonRefresh.Image"), System.Drawing.Image)
        Me.ButtonRefresh.Location = New System.Drawing.Point(3, 25)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(37, 37)
        Me.ButtonRefresh.TabIndex = 5
        Me.ButtonRefresh.UseVisualStyleBackColor = False
        '
        'ButtonSizePlus
        '
        Me.ButtonSizePlus.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonSizePlus.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonSizePlus.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonSizePlus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonSizePlus.Image = CType(resources.GetObject("ButtonSizePlus.Image"), System.Drawing.Image)
        Me.ButtonSizePlus.Location = New System.Drawing.Point(84, 103)
        Me.ButtonSizePlus.Name = "ButtonSizePlus"
        Me.ButtonSizePlus.Size = New System.Drawing.Size(37, 37)
        Me.ButtonSizePlus.TabIndex = 13
        Me.ButtonSizePlus.UseVisualStyleBackColor = False
        '
        'ButtonFavorite
        '
        Me.ButtonFavorite.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonFavorite.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonFavorite.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonFavorite.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonFavorite.Image = CType(resources.GetObject("ButtonFavorite.Image"), System.Drawing.Image)
        Me.ButtonFavorite.Location = New System.Drawing.Point(3, 103)
        Me.ButtonFavorite.Name = "ButtonFavorite"
        Me.ButtonFavorite.Size = New System.Drawing.Size(37, 37)
        Me.ButtonFavorite.TabIndex = 4
        Me.ButtonFavorite.UseVisualStyleBackColor = False
        '
        'ButtonSnapshot
        '
        Me.ButtonSnapshot.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonSnapshot.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonSnapshot.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonSnapshot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonSnapshot.Image = CType(resources.GetObject("ButtonSnapshot.Image"), System.Drawing.Image)
        Me.ButtonSnapshot.Location = New System.Drawing.Point(84, 142)
        Me.ButtonSnapshot.Name = "ButtonSnapshot"
        Me.ButtonSnapshot.Size = New System.Drawing.Size(37, 37)
        Me.ButtonSnapshot.TabIndex = 12
        Me.ButtonSnapshot.UseVisualStyleBackColor = False
        '
        'ButtonAddToFavorite
        '
        Me.ButtonAddToFavorite.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonAddToFavorite.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonAddToFavorite.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonAddToFavorite.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonAddToFavorite.Image = CType(resources.GetObject("ButtonAddToFavorite.Image"), System.Drawing.Image)
        Me.ButtonAddToFavorite.Location = New System.Drawing.Point(43, 103)
        Me.ButtonAddToFavorite.Name = "ButtonAddToFavorite"
        Me.ButtonAddToFavorite.Size = New System.Drawing.Size(37, 37)
        Me.ButtonAddToFavorite.TabIndex = 11
        Me.ButtonAddToFavorite.UseVisualStyleBackColor = False
        '
        'ButtonPrint
        '
        Me.ButtonPrint.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonPrint.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonPrint.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonPrint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonPrint.Image = CType(resources.GetObject("ButtonPrint.Image"), System.Drawing.Image)
        Me.ButtonPrint.Location = New System.Drawing.Point(43, 142)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(37, 37)
        Me.ButtonPrint.TabIndex = 10
        Me.ButtonPrint.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonSave.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonSave.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonSave.Image = CType(resources.GetObject("ButtonSave.Image"), System.Drawing.Image)
        Me.ButtonSave.Location = New System.Drawing.Point(3, 142)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(37, 37)
        Me.ButtonSave.TabIndex = 9
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'PanelGo
        '
        Me.PanelGo.Controls.Add(Me.ButtonHideTitle)
        Me.PanelGo.Controls.Add(Me.LabelAbout)
        Me.PanelGo.Controls.Add(Me.LabelHelp)
        Me.PanelGo.Location = New System.Drawing.Point(882, 0)
        Me.PanelGo.Name = "PanelGo"
        Me.PanelGo.Size = New System.Drawing.Size(78, 26)
        Me.PanelGo.TabIndex = 8
        '
        'ButtonHideTitle
        '
        Me.ButtonHideTitle.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonHideTitle.FlatAppearance.BorderSize = 0
        Me.ButtonHideTitle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.ButtonHideTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHideTitle.Location = New System.Drawing.Point(2, 4)
        Me.ButtonHideTitle.Name = "ButtonHideTitle"
        Me.ButtonHideTitle.Size = New System.Drawing.Size(28, 21)
        Me.ButtonHideTitle.TabIndex = 8
        Me.ButtonHideTitle.Text = ">>"
        Me.ButtonHideTitle.UseVisualStyleBackColor = False
        '
        'LabelAbout
        '
        Me.LabelAbout.AutoSize = True
        Me.LabelAbout.Font = New System.Drawing.Font("SimSun", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelAbout.Location = New System.Drawing.Point(50, 6)
        Me.LabelAbout.Name = "LabelAbout"
        Me.LabelAbout.Size = New System.Drawing.Size(23, 15)
        Me.LabelAbout.TabIndex = 7
        Me.LabelAbout.Text = "! "
        '
        'LabelHelp
        '
        Me.LabelHelp.AutoSize = True
        Me.LabelHelp.Font = New System.Drawing.Font("SimSun", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelHelp.Location = New System.Drawing.Point(33, 6)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Size = New System.Drawing.Size(15, 15)
        Me.LabelHelp.TabIndex = 2
        Me.LabelHelp.Text = "?"
        '
        'ButtonGo
        '
        Me.ButtonGo.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonGo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonGo.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonGo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonGo.Image = CType(resources.GetObject("ButtonGo.Image"), System.Drawing.Image)
        Me.ButtonGo.Location = New System.Drawing.Point(125, 25)
        Me.ButtonGo.Name = "ButtonGo"
        Me.ButtonGo.Size = New System.Drawing.Size(37, 37)
        Me.ButtonGo.TabIndex = 4
        Me.ButtonGo.UseVisualStyleBackColor = False
        '
        'ButtonPaste
        '
        Me.ButtonPaste.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonPaste.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonPaste.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonPaste.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonPaste.Image = CType(resources.GetObject("ButtonPaste.Image"), System.Drawing.Image)
        Me.ButtonPaste.Location = New System.Drawing.Point(43, 25)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Size = New System.Drawing.Size(37, 37)
        Me.ButtonPaste.TabIndex = 6
        Me.ButtonPaste.UseVisualStyleBackColor = False
        '
        'ButtonCopy
        '
        Me.ButtonCopy.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonCopy.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonCopy.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonCopy.Image = CType(resources.GetObject("ButtonCopy.Image"), System.Drawing.Image)
        Me.ButtonCopy.Location = New System.Drawing.Point(84, 25)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(37, 37)
        Me.ButtonCopy.TabIndex = 5
        Me.ButtonCopy.UseVisualStyleBackColor = False
        '
        'ButtonForward
        '
        Me.ButtonForward.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonForward.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonForward.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonForward.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonForward.Image = CType(resources.GetObject("ButtonForward.Image"), System.Drawing.Image)
        Me.ButtonForward.Location = New System.Drawing.Point(43, 64)
        Me.ButtonForward.Name = "ButtonForward"
        Me.ButtonForward.Size = New System.Drawing.Size(37, 37)
        Me.ButtonForward.TabIndex = 4
        Me.ButtonForward.UseVisualStyleBackColor = False
        '
        'ButtonBack
        '
        Me.ButtonBack.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonBack.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonBack.Image = CType(resources.GetObject("ButtonBack.Image"), System.Drawing.Image)
        Me.ButtonBack.Location = New System.Drawing.Point(3, 64)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(37, 37)
        Me.ButtonBack.TabIndex = 3
        Me.ButtonBack.UseVisualStyleBackColor = False
        '
        'TextBoxUrl
        '
        Me.TextBoxUrl.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBoxUrl.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxUrl.Name = "TextBoxUrl"
        Me.TextBoxUrl.Size = New System.Drawing.Size(165, 22)
        Me.TextBoxUrl.TabIndex = 1
        Me.TextBoxUrl.Text = "http://www.google.com"
        '
        'ButtonHome
        '
        Me.ButtonHome.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonHome.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonHome.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonHome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonHome.Image = CType(resources.GetObject("ButtonHome.Image"), System.Drawing.Image)
        Me.ButtonHome.Location = New System.Drawing.Point(85, 64)
        Me.ButtonHome.Name = "ButtonHome"
        Me.ButtonHome.Size = New System.Drawing.Size(37, 37)
        Me.ButtonHome.TabIndex = 0
        Me.ButtonHome.UseVisualStyleBackColor = False
        '
        'PanelTitle
        '
        Me.PanelTitle.Controls.Add(Me.ButtonSetStartPage)
        Me.PanelTitle.Controls.Add(Me.ButtonRefresh)
        Me.PanelTitle.Controls.Add(Me.ButtonSizeMinus)
        Me.PanelTitle.Controls.Add(Me.ButtonAddToFavorite)
        Me.PanelTitle.Controls.Add(Me.Label12)
        Me.PanelTitle.Controls.Add(Me.Label11)
        Me.PanelTitle.Controls.Add(Me.ButtonSizePlus)
        Me.PanelTitle.Controls.Add(Me.ButtonCopy)
        Me.PanelTitle.Controls.Add(Me.ButtonSnapshot)
        Me.PanelTitle.Controls.Add(Me.ButtonFavorite)
        Me.PanelTitle.Controls.Add(Me.ButtonPaste)
        Me.PanelTitle.Controls.Add(Me.ButtonPrint)
        Me.PanelTitle.Controls.Add(Me.ButtonGo)
        Me.PanelTitle.Controls.Add(Me.ButtonSave)
        Me.PanelTitle.Controls.Add(Me.Label1)
        Me.PanelTitle.Controls.Add(Me.Label10)
        Me.PanelTitle.Controls.Add(Me.ButtonForward)
        Me.PanelTitle.Controls.Add(Me.Label9)
        Me.PanelTitle.Controls.Add(Me.ButtonBack)
        Me.PanelTitle.Controls.Add(Me.Label8)
        Me.PanelTitle.Controls.Add(Me.ButtonHome)
        Me.PanelTitle.Controls.Add(Me.Label7)
        Me.PanelTitle.Controls.Add(Me.Label6)
        Me.PanelTitle.Controls.Add(Me.Label5)
        Me.PanelTitle.Controls.Add(Me.Label4)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser10)
        Me.PanelTitle.Controls.Add(Me.TextBoxUrl)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser9)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser8)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser7)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser6)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser5)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser4)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser3)
        Me.PanelTitle.Controls.Add(Me.ButtonHomepageEdit)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser2)
        Me.PanelTitle.Controls.Add(Me.ButtonWebBrowser1)
        Me.PanelTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTitle.Location = New System.Drawing.Point(787, 24)
        Me.PanelTitle.Name = "PanelTitle"
        Me.PanelTitle.Size = New System.Drawing.Size(165, 702)
        Me.PanelTitle.TabIndex = 2
        '
        'ButtonSetStartPage
        '
        Me.ButtonSetStartPage.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonSetStartPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonSetStartPage.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonSetStartPage.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonSetStartPage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonSetStartPage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGreen
        Me.ButtonSetStartPage.Image = CType(resources.GetObject("ButtonSetStartPage.Image"), System.Drawing.Image)
        Me.ButtonSetStartPage.Location = New System.Drawing.Point(125, 142)
        Me.ButtonSetStartPage.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSetStartPage.Name = "ButtonSetStartPage"
        Me.ButtonSetStartPage.Size = New System.Drawing.Size(37, 37)
        Me.ButtonSetStartPage.TabIndex = 21
        Me.ButtonSetStartPage.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(145, 460)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 19)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "0"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(146, 431)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 19)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "9"
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(144, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 19)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "1"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(145, 401)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 19)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "8"
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(146, 371)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 19)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "7"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(146, 341)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 19)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "6"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(145, 312)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 19)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "5"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(145, 282)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 19)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "4"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(144, 252)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 19)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "3"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(144, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 19)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "2"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'ButtonWebBrowser10
        '
        Me.ButtonWebBrowser10.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser10.Location = New System.Drawing.Point(0, 451)
        Me.ButtonWebBrowser10.Name = "ButtonWebBrowser10"
        Me.ButtonWebBrowser10.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser10.TabIndex = 11
        Me.ButtonWebBrowser10.Text = "WebBrowser10"
        Me.ButtonWebBrowser10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser10.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser9
        '
        Me.ButtonWebBrowser9.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser9.Location = New System.Drawing.Point(0, 421)
        Me.ButtonWebBrowser9.Name = "ButtonWebBrowser9"
        Me.ButtonWebBrowser9.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser9.TabIndex = 10
        Me.ButtonWebBrowser9.Text = "WebBrowser9"
        Me.ButtonWebBrowser9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser9.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser8
        '
        Me.ButtonWebBrowser8.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser8.Location = New System.Drawing.Point(0, 391)
        Me.ButtonWebBrowser8.Name = "ButtonWebBrowser8"
        Me.ButtonWebBrowser8.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser8.TabIndex = 9
        Me.ButtonWebBrowser8.Text = "WebBrowser8"
        Me.ButtonWebBrowser8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser8.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser7
        '
        Me.ButtonWebBrowser7.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser7.Location = New System.Drawing.Point(0, 361)
        Me.ButtonWebBrowser7.Name = "ButtonWebBrowser7"
        Me.ButtonWebBrowser7.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser7.TabIndex = 8
        Me.ButtonWebBrowser7.Text = "WebBrowser7"
        Me.ButtonWebBrowser7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser7.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser6
        '
        Me.ButtonWebBrowser6.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser6.Location = New System.Drawing.Point(0, 331)
        Me.ButtonWebBrowser6.Name = "ButtonWebBrowser6"
        Me.ButtonWebBrowser6.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser6.TabIndex = 7
        Me.ButtonWebBrowser6.Text = "WebBrowser6"
        Me.ButtonWebBrowser6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser6.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser5
        '
        Me.ButtonWebBrowser5.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser5.Location = New System.Drawing.Point(0, 302)
        Me.ButtonWebBrowser5.Name = "ButtonWebBrowser5"
        Me.ButtonWebBrowser5.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser5.TabIndex = 6
        Me.ButtonWebBrowser5.Text = "WebBrowser5"
        Me.ButtonWebBrowser5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser5.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser4
        '
        Me.ButtonWebBrowser4.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser4.Location = New System.Drawing.Point(0, 272)
        Me.ButtonWebBrowser4.Name = "ButtonWebBrowser4"
        Me.ButtonWebBrowser4.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser4.TabIndex = 5
        Me.ButtonWebBrowser4.Text = "WebBrowser4"
        Me.ButtonWebBrowser4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser4.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser3
        '
        Me.ButtonWebBrowser3.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser3.Location = New System.Drawing.Point(0, 242)
        Me.ButtonWebBrowser3.Name = "ButtonWebBrowser3"
        Me.ButtonWebBrowser3.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser3.TabIndex = 4
        Me.ButtonWebBrowser3.Text = "WebBrowser3"
        Me.ButtonWebBrowser3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser3.UseVisualStyleBackColor = False
        '
        'ButtonHomepageEdit
        '
        Me.ButtonHomepageEdit.BackColor = System.Drawing.Color.LightGreen
        Me.ButtonHomepageEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonHomepageEdit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonHomepageEdit.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ButtonHomepageEdit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButtonHomepageEdit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGreen
        Me.ButtonHomepageEdit.Image = CType(resources.GetObject("ButtonHomepageEdit.Image"), System.Drawing.Image)
        Me.ButtonHomepageEdit.Location = New System.Drawing.Point(125, 64)
        Me.ButtonHomepageEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonHomepageEdit.Name = "ButtonHomepageEdit"
        Me.ButtonHomepageEdit.Size = New System.Drawing.Size(37, 37)
        Me.ButtonHomepageEdit.TabIndex = 3
        Me.ButtonHomepageEdit.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser2
        '
        Me.ButtonWebBrowser2.BackColor = System.Drawing.Color.Gold
        Me.ButtonWebBrowser2.Location = New System.Drawing.Point(0, 212)
        Me.ButtonWebBrowser2.Name = "ButtonWebBrowser2"
        Me.ButtonWebBrowser2.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser2.TabIndex = 1
        Me.ButtonWebBrowser2.Text = "WebBrowser2"
        Me.ButtonWebBrowser2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser2.UseVisualStyleBackColor = False
        '
        'ButtonWebBrowser1
        '
        Me.ButtonWebBrowser1.BackColor = System.Drawing.Color.Pink
        Me.ButtonWebBrowser1.Location = New System.Drawing.Point(0, 182)
        Me.ButtonWebBrowser1.Name = "ButtonWebBrowser1"
        Me.ButtonWebBrowser1.Size = New System.Drawing.Size(165, 30)
        Me.ButtonWebBrowser1.TabIndex = 0
        Me.ButtonWebBrowser1.Text = "WebBrowser1"
        Me.ButtonWebBrowser1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWebBrowser1.UseVisualStyleBackColor = False
        '
        'HomePageTableAdapter
        '
        Me.HomePageTableAdapter.ClearBeforeFill = True
        '
        'FavoriteTableAdapter
        '
        Me.FavoriteTableAdapter.ClearBeforeFill = True
        '
        'StartPageTableAdapter
        '
        Me.StartPageTableAdapter.ClearBeforeFill = True
        '
        'FormBraviNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(960, 729)
        Me.Controls.Add(Me.PanelTitle)
        Me.Controls.Add(Me.PanelBrowser)
        Me.Controls.Add(Me.PanelGo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormBraviNo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelriDex Browser"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelBrowser.ResumeLayout(False)
        Me.PanelBrowser.PerformLayout()
        Me.PanelFavorite.ResumeLayout(False)
        CType(Me.DataGridViewFavorite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FavoriteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelriDexFavoriteDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartPageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHomepage.ResumeLayout(False)
        Me.PanelHomepage.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomePageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGo.ResumeLayout(False)
        Me.PanelGo.PerformLayout()
        Me.PanelTitle.ResumeLayout(False)
        Me.PanelTitle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
