<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class accountsedit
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
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim lblheder As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.ScreenLockDataSet = New ScreenLock.ScreenLockDataSet()
        Me.TblusersaccoutsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblusersaccoutsTableAdapter = New ScreenLock.ScreenLockDataSetTableAdapters.tblusersaccoutsTableAdapter()
        Me.TableAdapterManager = New ScreenLock.ScreenLockDataSetTableAdapters.TableAdapterManager()
        Me.מזההTextBox = New System.Windows.Forms.TextBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtferify = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        UserNameLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        lblheder = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.ScreenLockDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblusersaccoutsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        UserNameLabel.Location = New System.Drawing.Point(1065, 92)
        UserNameLabel.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        UserNameLabel.Size = New System.Drawing.Size(100, 24)
        UserNameLabel.TabIndex = 31
        UserNameLabel.Text = "שם משתמש:"
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        PasswordLabel.Location = New System.Drawing.Point(359, 77)
        PasswordLabel.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        PasswordLabel.Size = New System.Drawing.Size(67, 24)
        PasswordLabel.TabIndex = 32
        PasswordLabel.Text = "סיסמה:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label1.Location = New System.Drawing.Point(359, 122)
        Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Label1.Size = New System.Drawing.Size(0, 24)
        Label1.TabIndex = 35
        Label1.Tag = "אימות סיסמה"
        '
        'lblheder
        '
        lblheder.AutoSize = True
        lblheder.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        lblheder.Location = New System.Drawing.Point(102, 37)
        lblheder.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        lblheder.Name = "lblheder"
        lblheder.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        lblheder.Size = New System.Drawing.Size(205, 24)
        lblheder.TabIndex = 36
        lblheder.Text = "שינוי \ עדכון סיסמת מנהל"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label3.Location = New System.Drawing.Point(359, 125)
        Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Label3.Name = "Label3"
        Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Label3.Size = New System.Drawing.Size(112, 24)
        Label3.TabIndex = 37
        Label3.Text = "אימות סיסמה"
        '
        'ScreenLockDataSet
        '
        Me.ScreenLockDataSet.DataSetName = "ScreenLockDataSet"
        Me.ScreenLockDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblusersaccoutsBindingSource
        '
        Me.TblusersaccoutsBindingSource.DataMember = "tblusersaccouts"
        Me.TblusersaccoutsBindingSource.DataSource = Me.ScreenLockDataSet
        '
        'TblusersaccoutsTableAdapter
        '
        Me.TblusersaccoutsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbltimeTableAdapter = Nothing
        Me.TableAdapterManager.tblusersaccoutsTableAdapter = Me.TblusersaccoutsTableAdapter
        Me.TableAdapterManager.tbpasswordsaveTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ScreenLock.ScreenLockDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'מזההTextBox
        '
        Me.מזההTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblusersaccoutsBindingSource, "מזהה", True))
        Me.מזההTextBox.Location = New System.Drawing.Point(1067, 26)
        Me.מזההTextBox.Name = "מזההTextBox"
        Me.מזההTextBox.Size = New System.Drawing.Size(47, 20)
        Me.מזההTextBox.TabIndex = 2
        Me.מזההTextBox.Visible = False
        '
        'txtUserName
        '
        Me.txtUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblusersaccoutsBindingSource, "username", True))
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(715, 89)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(341, 29)
        Me.txtUserName.TabIndex = 4
        '
        'txtPassword
        '
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblusersaccoutsBindingSource, "password", True))
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(9, 77)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPassword.Size = New System.Drawing.Size(341, 29)
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'btnNew
        '
        Me.btnNew.ForeColor = System.Drawing.Color.Blue
        Me.btnNew.Location = New System.Drawing.Point(812, 44)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(6)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(104, 36)
        Me.btnNew.TabIndex = 28
        Me.btnNew.Text = "  חשבון חדש +"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.ForeColor = System.Drawing.Color.Red
        Me.btnDelete.Location = New System.Drawing.Point(686, 89)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(6)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(115, 34)
        Me.btnDelete.TabIndex = 26
        Me.btnDelete.Text = "מחק"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.ForeColor = System.Drawing.Color.Green
        Me.BtnSave.Location = New System.Drawing.Point(236, 169)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(6)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 34)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "שמור"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.TblusersaccoutsBindingSource
        Me.ComboBox1.DisplayMember = "UserName"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(658, 26)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox1.Size = New System.Drawing.Size(341, 33)
        Me.ComboBox1.TabIndex = 33
        '
        'txtferify
        '
        Me.txtferify.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtferify.Location = New System.Drawing.Point(9, 122)
        Me.txtferify.Name = "txtferify"
        Me.txtferify.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtferify.Size = New System.Drawing.Size(341, 29)
        Me.txtferify.TabIndex = 2
        Me.txtferify.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtferify.UseSystemPasswordChar = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'accountsedit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 218)
        Me.Controls.Add(Label3)
        Me.Controls.Add(lblheder)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.txtferify)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(UserNameLabel)
        Me.Controls.Add(PasswordLabel)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.מזההTextBox)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.txtPassword)
        Me.Name = "accountsedit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "שינוי עדכון סיסמה"
        CType(Me.ScreenLockDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblusersaccoutsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ScreenLockDataSet As ScreenLockDataSet
    Friend WithEvents TblusersaccoutsBindingSource As BindingSource
    Friend WithEvents TblusersaccoutsTableAdapter As ScreenLockDataSetTableAdapters.tblusersaccoutsTableAdapter
    Friend WithEvents TableAdapterManager As ScreenLockDataSetTableAdapters.TableAdapterManager
    Friend WithEvents מזההTextBox As TextBox
    Friend WithEvents txtUserName As TextBox
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents btnNew As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents BtnSave As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents txtferify As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
End Class
