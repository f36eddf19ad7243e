''' <summary>
''' Lets the user pick a duration and starts a countdown on Form1. The selected list index is turned
''' into a number of seconds, written to Form1.txttimer, and Form1.timtimer is enabled. Form1's
''' start button is then swapped for a stop button, and this dialog hides. The other button returns
''' to Form1 without changing anything.
''' </summary>
Public Class stopservice
    ''' <summary>
    ''' Each index check is separate, so at most one branch matches; only -1 returns early below.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Indexes follow the order of ComboBox1.Items, and each sets seconds: index 2, "1 hour",
        ' is 60 × 60 = 3600. Reordering the items means changing these values.
        If ComboBox1.SelectedIndex = 0 Then
            ' Index 0 gives 600 seconds, 10 × 60, stored in Form1 as text.
            Form1.txttimer.Text = "600"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 1 Then
            Form1.txttimer.Text = "1800"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 2 Then
            Form1.txttimer.Text = "3600"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 3 Then
            Form1.txttimer.Text = "7200"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 4 Then
            Form1.txttimer.Text = "14400"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 5 Then
            Form1.txttimer.Text = "21600"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 6 Then
            Form1.txttimer.Text = "28800"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 7 Then
            Form1.txttimer.Text = "43200"
            Form1.timtimer.Enabled = True
        End If
        If ComboBox1.SelectedIndex = 8 Then
            ' Index 8 is the longest, 86400 = 24 × 3600 seconds.
            Form1.txttimer.Text = "86400"
            Form1.timtimer.Enabled = True
        End If
        ' With no selection, SelectedIndex is -1: nothing is suspended and the dialog stays open.
        If ComboBox1.SelectedIndex = -1 Then Return
        Form1.btndelay.Visible = False 'הופך להשעיית הגנה
        Form1.btnstopdelay.Visible = True 'מבטל השעיה
        Form1.Label13.Text = "בטל השעיה"
        Form1.txttimer.Visible = True
        ' Hide keeps the form alive, so ComboBox1.Text can still be read for the message on the
        ' next line.
        Me.Hide()
        MsgBox("השעיה הגנה ל:  " & ComboBox1.Text, MsgBoxStyle.Information, Title:="השעית הגנה")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Shows Form1 and hides this dialog without setting the timer or swapping any buttons.
        Form1.Show()
        Me.Hide()
    End Sub
End Class
