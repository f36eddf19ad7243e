Imports System.Reflection
Imports System.Threading

' Runs a test on a thread of its own, as the program runs on its UI thread: the program's default
' forms (My.Forms) are made anew for each thread, and the database is made anew for each test.
' The message boxes that the forms show are answered and their texts kept in Messages.
Friend Module UI
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult

    Public ReadOnly Property Forms As Global.ScreenLock.My.MyProject.MyForms
        Get
            Return Global.ScreenLock.My.MyProject.Forms
        End Get
    End Property

    ' keepDatabase runs the program again on the database that the last run left, as a restart does.
    Public Sub Run(body As Action, Optional keepDatabase As Boolean = False)
        If Not keepDatabase Then IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ScreenLock.db"))
        Messages.Clear()
        Answer = DialogResult.Yes
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Dim closer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, AddressOf AnswerMessageBoxes
                closer.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                closer.Dispose()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ' Lets the forms' events and timers run for the given time.
    Public Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ' Types into a box as a user does: the box gets the focus, and leaving it validates it.
    Public Sub Type(box As Control, text As String)
        box.Select()
        box.Text = text
    End Sub

    ' Clicks a button as a user does: the button takes the focus, which validates the box that had it.
    Public Sub Click(button As Button)
        button.Select()
        button.PerformClick()
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            End If
        Next
    End Sub
End Module
