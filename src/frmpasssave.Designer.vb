<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmpasssave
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
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim SiteLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim MoreDetailsLabel As System.Windows.Forms.Label
        Dim IdentifyLabel As System.Windows.Forms.Label
        Dim LoginNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmpasssave))
        Me.ScreenLockDataSet = New ScreenLock.ScreenLockDataSet()
        Me.TbpasswordsaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbpasswordsaveTableAdapter = New ScreenLock.ScreenLockDataSetTableAdapters.tbpasswordsaveTableAdapter()
        Me.TableAdapterManager = New ScreenLock.ScreenLockDataSetTableAdapters.TableAdapterManager()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtusername = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtIdentity = New System.Windows.Forms.TextBox()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TbpasswordsaveBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnopenurl = New System.Windows.Forms.Button()
        Me.txtsite = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.TbpasswordsaveBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.txtdim = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        DescriptionLabel = New System.Windows.Forms.Label()
        SiteLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        MoreDetailsLabel = New System.Windows.Forms.Label()
        IdentifyLabel = New System.Windows.Forms.Label()
        LoginNameLabel = New System.Windows.Forms.Label()
        CType(Me.ScreenLockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbpasswordsaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbpasswordsaveBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbpasswordsaveBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DescriptionLabel
        '
        DescriptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DescriptionLabel.Location = New System.Drawing.Point(470, 71)
        DescriptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        DescriptionLabel.Size = New System.Drawing.Size(40, 16)
        DescriptionLabel.TabIndex = 15
        DescriptionLabel.Text = "תאור:"
        '
        'SiteLabel
        '
        SiteLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SiteLabel.AutoSize = True
        SiteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        SiteLabel.Location = New System.Drawing.Point(433, 409)
        SiteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SiteLabel.Name = "SiteLabel"
        SiteLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SiteLabel.Size = New System.Drawing.Size(76, 16)
        SiteLabel.TabIndex = 16
        SiteLabel.Text = "כתובת אתר:"
        '
        'PasswordLabel
        '
        PasswordLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PasswordLabel.AutoSize = True
        PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        PasswordLabel.Location = New System.Drawing.Point(462, 167)
        PasswordLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        PasswordLabel.Size = New System.Drawing.Size(48, 16)
        PasswordLabel.TabIndex = 18
        PasswordLabel.Text = "סיסמה:"
        '
        'MoreDetailsLabel
        '
        MoreDetailsLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MoreDetailsLabel.AutoSize = True
        MoreDetailsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        MoreDetailsLabel.Location = New System.Drawing.Point(414, 469)
        MoreDetailsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MoreDetailsLabel.Name = "MoreDetailsLabel"
        MoreDetailsLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        MoreDetailsLabel.Size = New System.Drawing.Size(87, 16)
        MoreDetailsLabel.TabIndex = 20
        MoreDetailsLabel.Text = "פרטים נוספים:"
        '
        'IdentifyLabel
        '
        IdentifyLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        IdentifyLabel.AutoSize = True
        IdentifyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        IdentifyLabel.Location = New System.Drawing.Point(466, 227)
        IdentifyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IdentifyLabel.Name = "IdentifyLabel"
        IdentifyLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        IdentifyLabel.Size = New System.Drawing.Size(43, 16)
        IdentifyLabel.TabIndex = 19
        IdentifyLabel.Text = "מזהה :"
        '
        'LoginNameLabel
        '
        LoginNameLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LoginNameLabel.AutoSize = True
        LoginNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        LoginNameLabel.Location = New System.Drawing.Point(436, 119)
        LoginNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LoginNameLabel.Name = "LoginNameLabel"
        LoginNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        LoginNameLabel.Size = New System.Drawing.Size(74, 16)
        LoginNameLabel.TabIndex = 17
        LoginNameLabel.Text = "שם משתמש:"
        '
        'ScreenLockDataSet
        '
        Me.ScreenLockDataSet.DataSetName = "ScreenLockDataSet"
        Me.ScreenLockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbpasswordsaveBindingSource
        '
        Me.TbpasswordsaveBindingSource.DataMember = "tbpasswordsave"
        Me.TbpasswordsaveBindingSource.DataSource = Me.ScreenLockDataSet
        '
        'TbpasswordsaveTableAdapter
        '
        Me.TbpasswordsaveTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbltimeTableAdapter = Nothing
        Me.TableAdapterManager.tblusersaccoutsTableAdapter = Nothing
        Me.TableAdapterManager.tbpasswordsaveTableAdapter = Me.TbpasswordsaveTableAdapter
        Me.TableAdapterManager.UpdateOrder = ScreenLock.ScreenLockDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbpasswordsaveBindingSource, "Description", True))
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(44, 90)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDescription.Size = New System.Drawing.Size(463, 26)
        Me.txtDescription.TabIndex = 1
        '
        'txtusername
        '
        Me.txtusername.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtusername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbpasswordsaveBindingSource, "username", True))
        Me.txtusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtusername.Location = New System.Drawing.Point(44, 138)
        Me.txtusername.Name = "txtusername"
        Me.txtusername.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtusername.Size = New System.Drawing.Size(463, 26)
        Me.txtusername.TabIndex = 3
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbpasswordsaveBindingSource, "password", True))
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(44, 186)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPassword.Size = New System.Drawing.Size(463, 26)
        Me.txtPassword.TabIndex = 4
        '
        'txtIdentity
        '
        Me.txtIdentity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIdentity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbpasswordsaveBindingSource, "identity", True))
        Me.txtIdentity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtIdentity.Location = New System.Drawing.Point(44, 246)
        Me.txtIdentity.Multiline = True
        Me.txtIdentity.Name = "txtIdentity"
        Me.txtIdentity.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtIdentity.Size = New System.Drawing.Size(463, 148)
        Me.txtIdentity.TabIndex = 5
        '
        'txtDetails
        '
        Me.txtDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDetails.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbpasswordsaveBindingSource, "details", True))
        Me.txtDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtDetails.Location = New System.Drawing.Point(44, 488)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDetails.Size = New System.Drawing.Size(463, 203)
        Me.txtDetails.TabIndex = 6
        '
        'txtSearch
        '
        Me.txtSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtSearch.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtSearch.Location = New System.Drawing.Point(14, 19)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSearch.Size = New System.Drawing.Size(410, 29)
        Me.txtSearch.TabIndex = 50
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.DataSource = Me.TbpasswordsaveBindingSource
        Me.ListBox1.DisplayMember = "Description"
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ImeMode = System.Windows.Forms.ImeMode.AlphaFull
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(519, 87)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListBox1.Size = New System.Drawing.Size(430, 604)
        Me.ListBox1.TabIndex = 51
        Me.ListBox1.ValueMember = "ID"
        '
        'btnopenurl
        '
        Me.btnopenurl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnopenurl.Location = New System.Drawing.Point(433, 428)
        Me.btnopenurl.Name = "btnopenurl"
        Me.btnopenurl.Size = New System.Drawing.Size(74, 26)
        Me.btnopenurl.TabIndex = 53
        Me.btnopenurl.Text = "פתח אתר"
        Me.btnopenurl.UseVisualStyleBackColor = True
        '
        'txtsite
        '
        Me.txtsite.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtsite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbpasswordsaveBindingSource, "site", True))
        Me.txtsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtsite.Location = New System.Drawing.Point(44, 428)
        Me.txtsite.Name = "txtsite"
        Me.txtsite.Size = New System.Drawing.Size(383, 26)
        Me.txtsite.TabIndex = 54
        Me.txtsite.Text = "www."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Image = My.Resources.Resources._exit
        Me.Button1.Location = New System.Drawing.Point(44, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 70)
        Me.Button1.TabIndex = 10
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.Color.White
        Me.btnNew.ForeColor = System.Drawing.Color.Blue
        Me.btnNew.Image = My.Resources.Resources.new2
        Me.btnNew.Location = New System.Drawing.Point(346, 8)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(76, 70)
        Me.btnNew.TabIndex = 7
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.White
        Me.btnDelete.ForeColor = System.Drawing.Color.Red
        Me.btnDelete.Image = My.Resources.Resources.delete
        Me.btnDelete.Location = New System.Drawing.Point(144, 8)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 70)
        Me.btnDelete.TabIndex = 9
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.White
        Me.BtnSave.ForeColor = System.Drawing.Color.Green
        Me.BtnSave.Image = My.Resources.Resources.save1
        Me.BtnSave.Location = New System.Drawing.Point(248, 8)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(82, 70)
        Me.BtnSave.TabIndex = 8
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbpasswordsaveBindingSource, "ID", True))
        Me.IDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.IDTextBox.Location = New System.Drawing.Point(625, 573)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(44, 26)
        Me.IDTextBox.TabIndex = 2
        Me.IDTextBox.Visible = False
        '
        'txtdim
        '
        Me.txtdim.Location = New System.Drawing.Point(739, 573)
        Me.txtdim.Name = "txtdim"
        Me.txtdim.Size = New System.Drawing.Size(154, 20)
        Me.txtdim.TabIndex = 56
        Me.txtdim.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Silver
        Me.GroupBox1.Controls.Add(Me.txtSearch)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(519, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(430, 59)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "תיבת חיפוס"
        '
        'frmpasssave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(977, 705)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtdim)
        Me.Controls.Add(Me.txtsite)
        Me.Controls.Add(Me.btnopenurl)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(SiteLabel)
        Me.Controls.Add(PasswordLabel)
        Me.Controls.Add(MoreDetailsLabel)
        Me.Controls.Add(IdentifyLabel)
        Me.Controls.Add(LoginNameLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtusername)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtIdentity)
        Me.Controls.Add(Me.txtDetails)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmpasssave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "הוספה \עריכה \ של הסיסמאות שלי"
        CType(Me.ScreenLockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbpasswordsaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbpasswordsaveBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbpasswordsaveBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ScreenLockDataSet As ScreenLockDataSet
    Friend WithEvents TbpasswordsaveBindingSource As BindingSource
    Friend WithEvents TbpasswordsaveTableAdapter As ScreenLockDataSetTableAdapters.tbpasswordsaveTableAdapter
    Friend WithEvents TableAdapterManager As ScreenLockDataSetTableAdapters.TableAdapterManager
    Friend WithEvents txtDescription As TextBox
    Friend WithEvents txtusername As TextBox
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents txtIdentity As TextBox
    Friend WithEvents txtDetails As TextBox
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents btnDelete As Button
    Friend WithEvents BtnSave As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents btnNew As Button
    Friend WithEvents btnopenurl As Button
    Friend WithEvents txtsite As TextBox
    Friend WithEvents TbpasswordsaveBindingSource1 As BindingSource
    Friend WithEvents TbpasswordsaveBindingSource2 As BindingSource
    Friend WithEvents IDTextBox As TextBox
    Friend WithEvents txtdim As TextBox
    Friend WithEvents GroupBox1 As GroupBox
End Class
