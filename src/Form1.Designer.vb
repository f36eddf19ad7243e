<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btndelay = New System.Windows.Forms.Button()
        Me.btnstopdelay = New System.Windows.Forms.Button()
        Me.txttimer = New System.Windows.Forms.TextBox()
        Me.btnaccounts = New System.Windows.Forms.Button()
        Me.btnpasssave = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.timtimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(12, 12)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(360, 29)
        Me.TextBox21.TabIndex = 0
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.Location = New System.Drawing.Point(248, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "השעיית הגנה"
        '
        'btndelay
        '
        Me.btndelay.Location = New System.Drawing.Point(140, 56)
        Me.btndelay.Name = "btndelay"
        Me.btndelay.Size = New System.Drawing.Size(100, 28)
        Me.btndelay.TabIndex = 2
        Me.btndelay.Text = "השעה"
        Me.btndelay.UseVisualStyleBackColor = True
        '
        'btnstopdelay
        '
        Me.btnstopdelay.Location = New System.Drawing.Point(140, 56)
        Me.btnstopdelay.Name = "btnstopdelay"
        Me.btnstopdelay.Size = New System.Drawing.Size(100, 28)
        Me.btnstopdelay.TabIndex = 3
        Me.btnstopdelay.Text = "בטל"
        Me.btnstopdelay.UseVisualStyleBackColor = True
        Me.btnstopdelay.Visible = False
        '
        'txttimer
        '
        Me.txttimer.Location = New System.Drawing.Point(12, 60)
        Me.txttimer.Name = "txttimer"
        Me.txttimer.ReadOnly = True
        Me.txttimer.Size = New System.Drawing.Size(120, 20)
        Me.txttimer.TabIndex = 4
        Me.txttimer.Visible = False
        '
        'btnaccounts
        '
        Me.btnaccounts.Location = New System.Drawing.Point(196, 100)
        Me.btnaccounts.Name = "btnaccounts"
        Me.btnaccounts.Size = New System.Drawing.Size(176, 34)
        Me.btnaccounts.TabIndex = 5
        Me.btnaccounts.Text = "שינוי \ עדכון סיסמת מנהל"
        Me.btnaccounts.UseVisualStyleBackColor = True
        '
        'btnpasssave
        '
        Me.btnpasssave.Location = New System.Drawing.Point(12, 100)
        Me.btnpasssave.Name = "btnpasssave"
        Me.btnpasssave.Size = New System.Drawing.Size(176, 34)
        Me.btnpasssave.TabIndex = 6
        Me.btnpasssave.Text = "הסיסמאות שלי"
        Me.btnpasssave.UseVisualStyleBackColor = True
        '
        'timtimer
        '
        Me.timtimer.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 150)
        Me.Controls.Add(Me.btnpasssave)
        Me.Controls.Add(Me.btnaccounts)
        Me.Controls.Add(Me.txttimer)
        Me.Controls.Add(Me.btnstopdelay)
        Me.Controls.Add(Me.btndelay)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox21)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "נועל המחשב"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents btndelay As Button
    Friend WithEvents btnstopdelay As Button
    Friend WithEvents txttimer As TextBox
    Friend WithEvents btnaccounts As Button
    Friend WithEvents btnpasssave As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer4 As Timer
    Friend WithEvents Timer5 As Timer
    Friend WithEvents Timer7 As Timer
    Friend WithEvents timtimer As Timer
End Class
