Imports System.Data.SqlClient
Public Class accountsedit
    Dim OLEDB As New mydbconnections()
    Private Sub TblusersaccoutsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)

        Me.Validate()
        Me.TblusersaccoutsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ScreenLockDataSet)

    End Sub
    Private Sub accountsedit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TblusersaccoutsTableAdapter.Fill(Me.ScreenLockDataSet.tblusersaccouts)

        btnDelete.Enabled = False
        txtUserName.Enabled = False
        txtPassword.Select()
        ' checking standard password
        If txtPassword.Text = "1234" Then
            ' Leaving the value 1234 in place blocks saving, so both boxes are cleared to make the
            ' user type a new password, and Form1.Timer5 is started. For any other value, Form1 is
            ' shown and immediately hidden, and then its timers 7, 1, 2 and 4 are enabled.
            txtPassword.Text = ""
            txtferify.Text = ""
            Form1.Timer5.Enabled = True

        Else
            Form1.Show()


            Form1.Hide()

            Form1.Timer7.Enabled = True

            Form1.Timer1.Enabled = True
            Form1.Timer2.Enabled = True
            Form1.Timer4.Enabled = True
        End If

        ' An empty ComboBox1 makes the form start on a new blank row appended to the loaded table.
        ' If AddNew throws, the error is only shown and loading goes on.
        If ComboBox1.Text = Nothing Then
            Try
                Me.TblusersaccoutsBindingSource.AddNew()

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try


        End If


    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' avoiding saving with standard no good password
            If txtPassword.Text = "1234" Then
                MsgBox("סיסמה 1234 לא מורשית", MsgBoxStyle.Information, "נועל המחשב")
            ElseIf txtPassword.Text = "" Then
                MsgBox("סיסמה ריקה לא מורשית ", MsgBoxStyle.Information, "נועל המחשב")
            Else
                '  checking if password is verified
                If txtPassword.Text = txtferify.Text Then
                    ' Validate and EndEdit push the pending edits of the current row into the
                    ' dataset. UpdateAll then writes the inserted, changed and removed rows to the
                    ' database. Without EndEdit, the row still being edited would not be saved.
                    Me.Validate()
                    Me.TblusersaccoutsBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.ScreenLockDataSet)
                    MessageBox.Show("הנתונים נשמרו בהצלחה", "Information", MessageBoxButtons.OK)
                    txtUserName.Select()
                    ' Only after a successful save does this form hide and return to Form1, whose
                    ' TextBox21 gets a fixed status text.
                    Me.Hide()
                    Form1.Show()


                    Form1.TextBox21.Text = "מנוטרל"
                Else

                    MsgBox("הסיסמאות לא תואמות נסה שנית")
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Try
            Me.TblusersaccoutsBindingSource.AddNew()
            ' Under Mono AddNew leaves the position where it was: move to the new row, the last.
            Me.TblusersaccoutsBindingSource.MoveLast()
            txtUserName.Select()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        txtUserName.Select()
        ' The account named exactly "admin" is blocked from deletion before the confirmation
        ' prompt appears. The string comparison is case-sensitive, so a name like "Admin" is not
        ' blocked.
        If txtUserName.Text = "admin" Then
            MsgBox(" לא ניתן למחוק חשבון מנהל")
            Return

        End If
        If MsgBox("אתה בטוח שאתה רוצה למחוק את הרשומה?", MsgBoxStyle.YesNo, "אתה בטוח") = MsgBoxResult.Yes Then
            Try
                ' This removes the row only from the bound data. The deletion reaches the database
                ' only when a later save calls UpdateAll.
                Me.TblusersaccoutsBindingSource.RemoveCurrent()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs)
        Try
            ' At the first row, MovePrevious leaves the position unchanged, and at the last row
            ' MoveNext does the same, so reaching either end is not an error.
            Me.TblusersaccoutsBindingSource.MovePrevious()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnforword_Click(sender As Object, e As EventArgs)
        Try
            Me.TblusersaccoutsBindingSource.MoveNext()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Try
            Me.TblusersaccoutsBindingSource.MoveFirst()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Try
            Me.TblusersaccoutsBindingSource.MoveLast()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Only index 0 locks deletion and name editing. Any other index, including -1 when nothing
        ' is selected, unlocks both. This is the only place they are re-enabled after the load
        ' disables them.
        If ComboBox1.SelectedIndex = 0 Then
            btnDelete.Enabled = False
            txtUserName.Enabled = False
        Else
            btnDelete.Enabled = True
            txtUserName.Enabled = True
        End If
    End Sub

    Private Sub txtferify_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtferify.KeyPress
        ' Enter in the verify box is swallowed and replaced by a Tab, then the same checks and
        ' save as in BtnSave_Click run. Changes to one copy of this logic must be made in both.
        If e.KeyChar = ChrW(Keys.Enter) Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
            e.Handled = True
            Try
                ' avoiding saving with standard no good password
                If txtPassword.Text = "1234" Then
                    MsgBox("סיסמה 1234 לא מורשית", MsgBoxStyle.Information, "נועל המחשב")
                ElseIf txtPassword.Text = "" Then
                    MsgBox("סיסמה ריקה לא מורשית ", MsgBoxStyle.Information, "נועל המחשב")
                Else
                    '  checking if password is verified
                    If txtPassword.Text = txtferify.Text Then
                        Me.Validate()
                        Me.TblusersaccoutsBindingSource.EndEdit()
                        Me.TableAdapterManager.UpdateAll(Me.ScreenLockDataSet)
                        MessageBox.Show("הנתונים נשמרו בהצלחה", "Information", MessageBoxButtons.OK)
                        txtUserName.Select()
                        Me.Hide()
                        Form1.Show()


                        Form1.TextBox21.Text = "מנוטרל"
                    Else

                        MsgBox("הסיסמאות לא תואמות נסה שנית")
                    End If
                End If


            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' This opens or creates the current user's Run key and stores the executable path under
        ' the product name, so Windows starts the program at logon. The timer then turns itself
        ' off, so the write happens once each time it is enabled.
        Using key = My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
            key.SetValue(Application.ProductName, Application.ExecutablePath)
        End Using
        Timer1.Enabled = False

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' This re-reads the accounts table from the database and blanks both password boxes. The
        ' timer then disables itself, so it runs once each time it is enabled.
        Me.TblusersaccoutsTableAdapter.Fill(Me.ScreenLockDataSet.tblusersaccouts)

        txtPassword.Text = ""
        txtferify.Text = ""
        Timer2.Enabled = False
    End Sub

    Private Sub txtferify_TextChanged(sender As Object, e As EventArgs) Handles txtferify.TextChanged

    End Sub
End Class
