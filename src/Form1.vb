''' <summary>
''' Opens the program's other forms and runs the countdown of a protection suspension. Load and the
''' accounts button switch on timers of the default accountsedit instance, so that form starts its
''' work without being opened here. A suspension set up in stopservice leaves a count in txttimer,
''' and each timtimer tick takes one off it. EndDelay restores the idle buttons when the count
''' reaches zero or when btnstopdelay is clicked.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        accountsedit.Timer1.Enabled = True
    End Sub

    Private Sub btnaccounts_Click(sender As Object, e As EventArgs) Handles btnaccounts.Click
        accountsedit.Show()
        accountsedit.Timer2.Enabled = True
    End Sub

    Private Sub btnpasssave_Click(sender As Object, e As EventArgs) Handles btnpasssave.Click
        frmpasssave.Show()
    End Sub

    Private Sub btndelay_Click(sender As Object, e As EventArgs) Handles btndelay.Click
        stopservice.Show()
    End Sub

    Private Sub btnstopdelay_Click(sender As Object, e As EventArgs) Handles btnstopdelay.Click
        EndDelay()
    End Sub

    ' txttimer holds the seconds left of the suspension.
    Private Sub timtimer_Tick(sender As Object, e As EventArgs) Handles timtimer.Tick
        txttimer.Text = txttimer.Text - 1
        ' VB converts the text to a number for the subtraction and the comparison. For example,
        ' "1" becomes "0", which ends the suspension; the test is <= 0 rather than = 0, so a count
        ' already at or below zero ends it too.
        If txttimer.Text <= 0 Then EndDelay()
    End Sub

    ' Puts back what stopservice's Button1_Click changed.
    Private Sub EndDelay()
        timtimer.Enabled = False
        btndelay.Visible = True
        btnstopdelay.Visible = False
        txttimer.Visible = False
        Label13.Text = "השעיית הגנה"
    End Sub
End Class
