Imports ScreenLock.ScreenLockDataSetTableAdapters

Public Class VaultTests
    ''' <summary>
    ''' Writes the rows through an adapter before the form opens, so the vault must read them from
    ''' the database. Each field is built from its description, for example "bank" gives "user
    ''' bank", "pw bank" and "site bank". The two empty strings are fields these tests never check.
    ''' </summary>
    Private Shared Sub Seed(ParamArray descriptions() As String)
        Dim data As New Global.ScreenLock.ScreenLockDataSet()
        For Each description In descriptions
            data.tbpasswordsave.AddtbpasswordsaveRow(description, "user " & description, "pw " & description, "", "", "site " & description)
        Next
        ' Update inserts each added row, and TakeNewId stores the id the database gave it.
        Call New tbpasswordsaveTableAdapter().Update(data.tbpasswordsave)
    End Sub

    ' Opens the vault from Form1, as its user does.
    Private Shared Function OpenVault() As Global.ScreenLock.frmpasssave
        Forms.Form1.Show()
        UI.Click(Forms.Form1.btnpasssave)
        ' The short wait lets the vault finish loading before it is checked.
        UI.Pump(100)
        Return Forms.frmpasssave
    End Function

    Private Shared Function Listed(form As Global.ScreenLock.frmpasssave) As String
        ' The items are DataRowView objects, so the list reads the Description column of bound
        ' rows.
        Return String.Join(",", form.ListBox1.Items.Cast(Of DataRowView)().Select(Function(r) r("Description")))
    End Function

    ' Picks an entry in the list, as a user's click does.
    Private Shared Sub Pick(form As Global.ScreenLock.frmpasssave, index As Integer)
        ' Focusing the list first, as a click does, validates the box that had the focus before
        ' the pick is made.
        form.ListBox1.Select()
        form.ListBox1.SelectedIndex = index
    End Sub

    <Fact>
    Public Sub EntriesAreListedAndPickingOneShowsIt()
        UI.Run(Sub()
                   Seed("bank", "mail")
                   Dim form = OpenVault()
                   Assert.Equal("bank,mail", Listed(form))
                   Pick(form, 1)
                   ' Picking index 1, mail, fills every box from that row.
                   Assert.Equal({"mail", "user mail", "pw mail", "site mail"},
                                {form.txtDescription.Text, form.txtusername.Text, form.txtPassword.Text, form.txtsite.Text})
               End Sub)
    End Sub

    ' The deleted entry was saved in the same run: its delete needs the id that the database gave it.
    <Fact>
    Public Sub AddedEntriesStayAndDeletedOnesStayGone()
        UI.Run(Sub()
                   Dim form = OpenVault()
                   For Each description In {"bank", "mail"}
                       UI.Click(form.btnNew)
                       UI.Type(form.txtDescription, description)
                       UI.Type(form.txtPassword, "pw " & description)
                       UI.Click(form.BtnSave)
                   Next
                   ' Index 0 is bank, added in this run. Its delete only works because TakeNewId
                   ' gave it its real id.
                   Pick(form, 0)
                   UI.Click(form.btnDelete)
                   UI.Click(form.BtnSave)
                   Assert.Equal({"הנתונים נשמרו בהצלחה", "הנתונים נשמרו בהצלחה", "אתה בטוח שאתה רוצה למחוק את הרשומה?", "הנתונים נשמרו בהצלחה"}, Messages)
               End Sub)
        ' The second run keeps the database, like a restart. Only mail remains, and it is shown
        ' first.
        UI.Run(Sub()
                   Dim form = OpenVault()
                   Assert.Equal("mail", Listed(form))
                   Assert.Equal("pw mail", form.txtPassword.Text)
               End Sub, keepDatabase:=True)
    End Sub

    <Fact>
    Public Sub SearchNarrowsTheList()
        UI.Run(Sub()
                   Seed("bank", "mail", "bar")
                   Dim form = OpenVault()
                   ' Typing "ba" leaves bank and bar, because mail does not contain it. Clearing
                   ' the box brings back the full list in its first order.
                   form.txtSearch.Text = "ba"
                   Assert.Equal("bank,bar", Listed(form))
                   ' The index counts positions in the filtered list, so index 1 is bar, not mail.
                   Pick(form, 1)
                   Assert.Equal("bar", form.txtDescription.Text)
                   form.txtSearch.Text = ""
                   Assert.Equal("bank,mail,bar", Listed(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchMatchesWildcardsAndQuotesAsThemselves()
        UI.Run(Sub()
                   Seed("a[b]", "50%", "x*y", "it's", "plain")
                   Dim form = OpenVault()
                   For Each search In {"[", "]", "[b]", "%", "*", "'"}
                       form.txtSearch.Text = search
                       ' Each search text appears in exactly one description, and the expected
                       ' answer is that description alone. The list must therefore treat brackets,
                       ' percent, asterisk and quote as plain characters. "plain" never matches.
                       Assert.Equal({"a[b]", "50%", "x*y", "it's"}.First(Function(d) d.Contains(search)), Listed(form))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub OpeningAnEmptySiteGivesAMessage()
        UI.Run(Sub()
                   Dim form = OpenVault()
                   form.txtsite.Text = ""
                   UI.Click(form.btnopenurl)
                   ' An empty site gives exactly one message box.
                   Assert.Equal(1, Messages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitButtonEndsTheProgram()
        UI.Run(Sub()
                   Dim clicker As New Windows.Forms.Timer With {.Interval = 500}
                   AddHandler clicker.Tick, Sub()
                                                clicker.Stop()
                                                UI.Click(Forms.Form1.btnpasssave)
                                                ' The clicks run inside the message loop. The
                                                ' vault's Button1 has to close every form so that
                                                ' Run returns; the assert then finds none open.
                                                UI.Click(Forms.frmpasssave.Button1)
                                            End Sub
                   clicker.Start()
                   Global.ScreenLock.My.MyProject.Application.Run(New String() {})
                   Assert.Equal(0, Application.OpenForms.Count)
               End Sub)
    End Sub
End Class
