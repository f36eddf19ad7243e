''' <summary>
''' A data-entry form for saved password records, bound to the tbpasswordsave table of
''' ScreenLockDataSet through TbpasswordsaveBindingSource. Load fills the table from the database.
''' New, Delete and typing in the bound controls change only the in-memory dataset, and Save writes
''' all of those changes back in one call. The search box narrows the visible rows by Description.
''' </summary>
Public Class frmpasssave

    Private Sub frmpasssave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling must happen first, because the binding source and every bound control read their
        ' rows from this table.
        Me.TbpasswordsaveTableAdapter.Fill(Me.ScreenLockDataSet.tbpasswordsave)
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Validate commits the focused control's edit, EndEdit pushes it into the row, and
            ' UpdateAll then sends inserts, updates and deletes to the database; in a different
            ' order the last edit would be lost.
            Me.Validate()
            Me.TbpasswordsaveBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ScreenLockDataSet)
            MessageBox.Show("הנתונים נשמרו בהצלחה", "Information", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("אתה בטוח שאתה רוצה למחוק את הרשומה?", MsgBoxStyle.YesNo, "אתה בטוח") = MsgBoxResult.Yes Then
            Try
                ' The row leaves the dataset only; the database delete happens on the next Save.
                Me.TbpasswordsaveBindingSource.RemoveCurrent()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnNew_Click_1(sender As Object, e As EventArgs) Handles btnNew.Click
        Try


            TbpasswordsaveBindingSource.AddNew()
            ' Under Mono AddNew leaves the position where it was: move to the new row, the last.
            TbpasswordsaveBindingSource.MoveLast()
            ' Focus goes to the description box so the new row can be typed straight away.
            txtDescription.Select()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' Characters special to DataView LIKE are bracketed and quotes doubled, so "50%" matches
        ' literally as "50[%]" and "O'Neil" becomes "O''Neil".
        Dim pattern As New System.Text.StringBuilder()
        For Each ch As Char In txtSearch.Text
            If ch = "["c OrElse ch = "]"c OrElse ch = "*"c OrElse ch = "%"c Then
                pattern.Append("[").Append(ch).Append("]")
            ElseIf ch = "'"c Then
                pattern.Append("''")
            Else
                pattern.Append(ch)
            End If
        Next
        TbpasswordsaveBindingSource.Filter = "Description LIKE '%" & pattern.ToString() & "%'"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    Private Sub btnopenurl_Click(sender As Object, e As EventArgs) Handles btnopenurl.Click
        Try
            ' The text is handed to the shell, which opens it with the default handler.
            System.Diagnostics.Process.Start(txtsite.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' On each selection change, the current Description is copied into txtdim.
        txtdim.Text = txtDescription.Text
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
