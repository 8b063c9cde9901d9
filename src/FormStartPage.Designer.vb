<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStartPage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStartPage))
        Me.WelriDexFavoriteDataSet = New BraviNo.WelriDexFavoriteDataSet()
        Me.StartPageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewStartPage = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartPageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UrlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartPageTableAdapter = New BraviNo.WelriDexFavoriteDataSetTableAdapters.StartPageTableAdapter()
        Me.TextBoxStartUrl = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSaveStartPage = New System.Windows.Forms.PictureBox()
        Me.PictureBoxExit = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPasteStartUrl = New System.Windows.Forms.PictureBox()
        CType(Me.WelriDexFavoriteDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartPageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewStartPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSaveStartPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPasteStartUrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WelriDexFavoriteDataSet
        '
        Me.WelriDexFavoriteDataSet.DataSetName = "WelriDexFavoriteDataSet"
        Me.WelriDexFavoriteDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StartPageBindingSource
        '
        Me.StartPageBindingSource.DataMember = "StartPage"
        Me.StartPageBindingSource.DataSource = Me.WelriDexFavoriteDataSet
        '
        'DataGridViewStartPage
        '
        ' Mono's grid adds its new-row placeholder to the bound list at once, which would make an empty record current.
        Me.DataGridViewStartPage.AllowUserToAddRows = False
        Me.DataGridViewStartPage.AutoGenerateColumns = False
        Me.DataGridViewStartPage.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewStartPage.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.StartPageDataGridViewTextBoxColumn, Me.UrlDataGridViewTextBoxColumn})
        Me.DataGridViewStartPage.DataSource = Me.StartPageBindingSource
        Me.DataGridViewStartPage.Location = New System.Drawing.Point(12, 83)
        Me.DataGridViewStartPage.Name = "DataGridViewStartPage"
        Me.DataGridViewStartPage.RowTemplate.Height = 23
        Me.DataGridViewStartPage.Size = New System.Drawing.Size(343, 33)
        Me.DataGridViewStartPage.TabIndex = 2
        Me.DataGridViewStartPage.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'StartPageDataGridViewTextBoxColumn
        '
        Me.StartPageDataGridViewTextBoxColumn.DataPropertyName = "StartPage"
        Me.StartPageDataGridViewTextBoxColumn.HeaderText = "StartPage"
        Me.StartPageDataGridViewTextBoxColumn.Name = "StartPageDataGridViewTextBoxColumn"
        '
        'UrlDataGridViewTextBoxColumn
        '
        Me.UrlDataGridViewTextBoxColumn.DataPropertyName = "Url"
        Me.UrlDataGridViewTextBoxColumn.HeaderText = "Url"
        Me.UrlDataGridViewTextBoxColumn.Name = "UrlDataGridViewTextBoxColumn"
        '
        'StartPageTableAdapter
        '
        Me.StartPageTableAdapter.ClearBeforeFill = True
        '
        'TextBoxStartUrl
        '
        ' Mono's Validate and EndEdit do not pull the text into the row, so the edit goes in as it is typed.
        Me.TextBoxStartUrl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StartPageBindingSource, "Url", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxStartUrl.Location = New System.Drawing.Point(69, 56)
        Me.TextBoxStartUrl.Name = "TextBoxStartUrl"
        Me.TextBoxStartUrl.Size = New System.Drawing.Size(336, 21)
        Me.TextBoxStartUrl.TabIndex = 3
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(51, 65)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'PictureBoxSaveStartPage
        '
        Me.PictureBoxSaveStartPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSaveStartPage.Image = CType(resources.GetObject("PictureBoxSaveStartPage.Image"), System.Drawing.Image)
        Me.PictureBoxSaveStartPage.Location = New System.Drawing.Point(278, 12)
        Me.PictureBoxSaveStartPage.Name = "PictureBoxSaveStartPage"
        Me.PictureBoxSaveStartPage.Size = New System.Drawing.Size(40, 40)
        Me.PictureBoxSaveStartPage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxSaveStartPage.TabIndex = 7
        Me.PictureBoxSaveStartPage.TabStop = False
        '
        'PictureBoxExit
        '
        Me.PictureBoxExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxExit.Image = CType(resources.GetObject("PictureBoxExit.Image"), System.Drawing.Image)
        Me.PictureBoxExit.Location = New System.Drawing.Point(350, 12)
        Me.PictureBoxExit.Name = "PictureBoxExit"
        Me.PictureBoxExit.Size = New System.Drawing.Size(40, 40)
        Me.PictureBoxExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxExit.TabIndex = 8
        Me.PictureBoxExit.TabStop = False
        '
        'PictureBoxPasteStartUrl
        '
        Me.PictureBoxPasteStartUrl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPasteStartUrl.Image = CType(resources.GetObject("PictureBoxPasteStartUrl.Image"), System.Drawing.Image)
        Me.PictureBoxPasteStartUrl.Location = New System.Drawing.Point(207, 12)
        Me.PictureBoxPasteStartUrl.Name = "PictureBoxPasteStartUrl"
        Me.PictureBoxPasteStartUrl.Size = New System.Drawing.Size(40, 40)
        Me.PictureBoxPasteStartUrl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPasteStartUrl.TabIndex = 9
        Me.PictureBoxPasteStartUrl.TabStop = False
        '
        'FormStartPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(415, 97)
        Me.Controls.Add(Me.PictureBoxPasteStartUrl)
        Me.Controls.Add(Me.PictureBoxExit)
        Me.Controls.Add(Me.PictureBoxSaveStartPage)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TextBoxStartUrl)
        Me.Controls.Add(Me.DataGridViewStartPage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormStartPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelriDex Browser Start Page"
        CType(Me.WelriDexFavoriteDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartPageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewStartPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSaveStartPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPasteStartUrl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WelriDexFavoriteDataSet As BraviNo.WelriDexFavoriteDataSet
    Friend WithEvents DataGridViewStartPage As System.Windows.Forms.DataGridView
    Friend WithEvents StartPageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StartPageTableAdapter As BraviNo.WelriDexFavoriteDataSetTableAdapters.StartPageTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartPageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UrlDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBoxStartUrl As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSaveStartPage As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxExit As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPasteStartUrl As System.Windows.Forms.PictureBox
End Class
