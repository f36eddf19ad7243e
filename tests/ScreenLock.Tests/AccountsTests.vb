Imports ScreenLock.ScreenLockDataSetTableAdapters

Public Class AccountsTests
    Private Const Saved As String = "הנתונים נשמרו בהצלחה"

    ''' <summary>
    ''' Reads through a new adapter rather than the form, so it shows what reached the database.
    ''' Rows are joined as name:password, for example "admin:1234,dana:pw".
    ''' </summary>
    Private Shared Function SavedAccounts() As String
        Dim table As New Global.ScreenLock.ScreenLockDataSet.tblusersaccoutsDataTable()
        Call New tblusersaccoutsTableAdapter().Fill(table)
        Return String.Join(",", table.Select(Function(r) r.username & ":" & r.password))
    End Function

    ' Opens accountsedit from Form1, as its user does.
    Private Shared Function OpenAccounts() As Global.ScreenLock.accountsedit
        Forms.Form1.Show()
        UI.Click(Forms.Form1.btnaccounts)
        ' The wait lets Timer2, which the button switched on, run before the form is checked.
        UI.Pump(300)
        Return Forms.accountsedit
    End Function

    Private Shared Sub EnterPassword(form As Global.ScreenLock.accountsedit, password As String, verify As String)
        UI.Type(form.txtPassword, password)
        UI.Type(form.txtferify, verify)
    End Sub

    Private Shared Sub AddAccount(form As Global.ScreenLock.accountsedit, userName As String)
        UI.Click(form.btnNew)
        UI.Type(form.txtUserName, userName)
        EnterPassword(form, "pw", "pw")
        ' Click selects the button first, so the verify box is validated before saving, as it
        ' would be for a user.
        UI.Click(form.BtnSave)
    End Sub

    <Fact>
    Public Sub NewAdminPasswordIsSaved()
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   ' The stored admin password is 1234, as BadPasswordIsRefused confirms, yet the
                   ' box opens empty.
                   Assert.Equal("", form.txtPassword.Text)
                   EnterPassword(form, "abc", "abc")
                   UI.Click(form.BtnSave)
                   ' Messages holds every message box text answered during the run, in order, so
                   ' this also proves no other box appeared.
                   Assert.Equal({Saved}, Messages)
                   Assert.False(form.Visible)
                   Assert.True(Forms.Form1.Visible)
                   Assert.Equal("מנוטרל", Forms.Form1.TextBox21.Text)
                   Assert.Equal("admin:abc", SavedAccounts())
               End Sub)
    End Sub

    <Fact>
    Public Sub EnterInTheVerifyBoxSaves()
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   EnterPassword(form, "abc", "abc")
                   ' OnKeyPress is protected, so reflection calls it to raise KeyPress with Enter,
                   ' as if the key were typed in the verify box.
                   GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                       Invoke(form.txtferify, {New KeyPressEventArgs(ChrW(Keys.Enter))})
                   Assert.Equal({Saved}, Messages)
                   Assert.Equal("admin:abc", SavedAccounts())
               End Sub)
    End Sub

    ''' <summary>
    ''' Covers three refusals: the password 1234, an empty password, and a mismatched pair. Each
    ''' leaves the form open and the stored admin:1234 unchanged.
    ''' </summary>
    <Theory>
    <InlineData("1234", "1234", "סיסמה 1234 לא מורשית")>
    <InlineData("", "", "סיסמה ריקה לא מורשית ")>
    <InlineData("abc", "abd", "הסיסמאות לא תואמות נסה שנית")>
    Public Sub BadPasswordIsRefused(password As String, verify As String, message As String)
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   EnterPassword(form, password, verify)
                   UI.Click(form.BtnSave)
                   Assert.Equal({message}, Messages)
                   Assert.True(form.Visible)
                   Assert.Equal("admin:1234", SavedAccounts())
               End Sub)
    End Sub

    <Fact>
    Public Sub VerifyBoxIsNotFilledFromThePickedAccount()
        UI.Run(Sub()
                   ' The first opening adds dana; the second reopens the form, where index 1 is
                   ' dana. Picking dana must leave the verify box empty, so saving only a new
                   ' password gives the mismatch message after the earlier save message.
                   AddAccount(OpenAccounts(), "dana")
                   Dim form = OpenAccounts()
                   form.ComboBox1.SelectedIndex = 1
                   Assert.Equal("", form.txtferify.Text)
                   UI.Type(form.txtPassword, "new")
                   UI.Click(form.BtnSave)
                   Assert.Equal({Saved, "הסיסמאות לא תואמות נסה שנית"}, Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewAccountIsKept()
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   AddAccount(form, "dana")
                   Assert.Equal({Saved}, Messages)
               End Sub)
        ' The check runs after Run has returned and its forms are disposed. The pattern accepts
        ' any admin password and needs dana saved second.
        Assert.Matches("^admin:[^,]*,dana:pw$", SavedAccounts())
    End Sub

    <Fact>
    Public Sub PickedAccountIsDeletedAndStaysDeleted()
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   AddAccount(form, "dana")
                   form = OpenAccounts()
                   form.ComboBox1.SelectedIndex = 1
                   UI.Click(form.btnDelete)
                   ' After the delete, only admin is left in the list.
                   Assert.Equal(1, form.ComboBox1.Items.Count)
                   EnterPassword(form, "abc", "abc")
                   UI.Click(form.BtnSave)
                   ' The confirmation was answered with the default Yes, between the save of dana
                   ' and the final save.
                   Assert.Equal({Saved, "אתה בטוח שאתה רוצה למחוק את הרשומה?", Saved}, Messages)
               End Sub)
        Assert.Equal("admin:abc", SavedAccounts())
    End Sub

    <Fact>
    Public Sub AdminIsNotDeletedAndNoKeepsTheAccount()
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   UI.Click(form.btnNew)
                   UI.Type(form.txtUserName, "admin")
                   ' Deleting with the admin name is refused outright, with no confirmation.
                   UI.Click(form.btnDelete)
                   UI.Type(form.txtUserName, "dana")
                   ' A No answer declines the next confirmation, so the new row stays and the list
                   ' keeps admin plus that row.
                   UI.Answer = DialogResult.No
                   UI.Click(form.btnDelete)
                   Assert.Equal({" לא ניתן למחוק חשבון מנהל", "אתה בטוח שאתה רוצה למחוק את הרשומה?"}, Messages)
                   Assert.Equal(2, form.ComboBox1.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub OnlyTheFirstAccountIsLocked()
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   UI.Click(form.btnNew)
                   ' Index 1 is the row that btnNew just added.
                   form.ComboBox1.SelectedIndex = 1
                   Assert.True(form.btnDelete.Enabled AndAlso form.txtUserName.Enabled)
                   form.ComboBox1.SelectedIndex = 0
                   Assert.False(form.btnDelete.Enabled OrElse form.txtUserName.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartWithWindowsWritesTheRunValue()
        UI.Run(Sub()
                   Const Run As String = "HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
                   ' Writing an empty value first means the check passes only if the program
                   ' overwrites it during the 4000 ms wait.
                   My.Computer.Registry.SetValue(Run, "ScreenLock", "")
                   Forms.Form1.Show()
                   UI.Pump(4000)
                   Assert.Equal(Application.ExecutablePath, My.Computer.Registry.GetValue(Run, "ScreenLock", Nothing))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReopenedFormIsReloadedAndClean()
        UI.Run(Sub()
                   Dim form = OpenAccounts()
                   EnterPassword(form, "abc", "abc")
                   UI.Click(form.BtnSave)
                   ' Opening again after a save gives the same default instance, shown again with
                   ' both password boxes cleared.
                   form = OpenAccounts()
                   Assert.True(form.Visible)
                   Assert.Equal("", form.txtPassword.Text)
                   Assert.Equal("", form.txtferify.Text)
               End Sub)
    End Sub
End Class
