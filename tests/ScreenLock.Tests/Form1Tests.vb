''' <summary>
''' Drives Form1 and its stopservice dialog through the shared default forms from UI, and checks the
''' suspension controls and countdown. One test starts the whole program, and an in-loop timer
''' closes the main form, which ends the message loop. The other tests call Suspend to pick a
''' period, then check how the suspension ends through AssertNotSuspended, which lists the idle
''' state that EndDelay restores.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub StartOpensForm1()
        Dim opened As String = Nothing
        UI.Run(Sub()
                   Dim app = Global.ScreenLock.My.MyProject.Application
                   Dim closer As New Windows.Forms.Timer With {.Interval = 500}
                   AddHandler closer.Tick, Sub()
                                               closer.Stop()
                                               Dim main As Form = Application.OpenForms(0)
                                               opened = main.GetType().Name & "," & main.Visible
                                               main.Close()
                                           End Sub
                   closer.Start()
                   ' Run blocks inside the message loop. The closer timer fires inside that loop,
                   ' records the first open form and closes it, and that lets Run return.
                   app.Run(New String() {})
               End Sub)
        Assert.Equal("Form1,True", opened)
    End Sub

    <Fact>
    Public Sub SuspensionShowsAndCountsDownThePickedPeriod()
        UI.Run(Sub()
                   Dim main = Forms.Form1
                   main.Show()
                   UI.Click(main.btndelay)
                   Dim dialog = Forms.stopservice
                   Assert.True(dialog.Visible)
                   ' Index 2 gives 3600 seconds, with a message for one hour.
                   dialog.ComboBox1.SelectedIndex = 2
                   UI.Click(dialog.Button1)
                   Assert.Equal("3600", main.txttimer.Text)
                   Assert.False(dialog.Visible)
                   Assert.False(main.btndelay.Visible)
                   Assert.True(main.btnstopdelay.Visible)
                   Assert.True(main.txttimer.Visible)
                   Assert.Equal("בטל השעיה", main.Label13.Text)
                   Assert.Equal({"השעיה הגנה ל:  1 שעה"}, Messages)
                   UI.Pump(1500)
                   ' About 1500 ms of pumping allows one to three ticks, so the count is 3597 to
                   ' 3599.
                   Assert.InRange(CInt(main.txttimer.Text), 3597, 3599)
               End Sub)
    End Sub

    <Fact>
    Public Sub SuspensionWithNoPeriodLeavesTheTimerAndCancelGoesBack()
        UI.Run(Sub()
                   Dim main = Forms.Form1
                   main.Show()
                   UI.Click(main.btndelay)
                   ' Button2 closes the dialog without suspending.
                   UI.Click(Forms.stopservice.Button2)
                   Assert.False(Forms.stopservice.Visible)
                   Assert.True(main.Visible)
                   UI.Click(main.btndelay)
                   ' With no period picked, Button1 changes nothing: the timer stays empty, the
                   ' dialog stays open, and no message appears.
                   UI.Click(Forms.stopservice.Button1)
                   AssertNotSuspended(main)
                   Assert.Equal("", main.txttimer.Text)
                   Assert.True(Forms.stopservice.Visible)
                   Assert.Empty(Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub StopDelayEndsTheSuspension()
        UI.Run(Sub()
                   Dim main = Suspend()
                   UI.Click(main.btnstopdelay)
                   AssertNotSuspended(main)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountdownEndsTheSuspensionAtZero()
        UI.Run(Sub()
                   Dim main = Suspend()
                   ' Shortening the count to 2 lets two ticks in 2600 ms reach "0", where EndDelay
                   ' runs.
                   main.txttimer.Text = "2"
                   UI.Pump(2600)
                   Assert.Equal("0", main.txttimer.Text)
                   AssertNotSuspended(main)
               End Sub)
    End Sub

    ' Suspends the protection for the first period, from Form1.
    Private Function Suspend() As Global.ScreenLock.Form1
        Dim main = Forms.Form1
        main.Show()
        UI.Click(main.btndelay)
        ' Index 0 is the first period in the list.
        Forms.stopservice.ComboBox1.SelectedIndex = 0
        UI.Click(Forms.stopservice.Button1)
        Return main
    End Function

    Private Sub AssertNotSuspended(main As Global.ScreenLock.Form1)
        Assert.False(main.timtimer.Enabled)
        Assert.True(main.btndelay.Visible)
        Assert.False(main.btnstopdelay.Visible)
        Assert.False(main.txttimer.Visible)
        Assert.Equal("השעיית הגנה", main.Label13.Text)
    End Sub
End Class
