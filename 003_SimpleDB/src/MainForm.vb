Public Class MainForm

    Friend database As New SimpleDatabase

    Private Sub showWords()
        wordListBox.Items.Clear()
        For Each word As String In database.WordList
            wordListBox.Items.Add(word)
        Next
        descriptionTextBox.Text = ""
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showWords()
    End Sub

    Private Sub wordListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wordListBox.SelectedIndexChanged
        If wordListBox.SelectedItem IsNot Nothing Then
            descriptionTextBox.Text = database(CStr(wordListBox.SelectedItem))
        End If
    End Sub

    Private Sub addButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addButton.Click
        Dim entry As New NewEntry
        If entry.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Try
                database.add(entry.itemTextBox.Text, entry.descriptionTextBox.Text)
            Catch ex As ArgumentException
                MessageBox.Show(ex.Message)
            End Try
            showWords()
        End If
    End Sub

    Private Sub openButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openButton.Click
        useFile(openFileDialog, AddressOf database.load)
    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        useFile(saveFileDialog, AddressOf database.save)
    End Sub

    ' Asks for the file, then loads or saves it, showing the database's message when that fails.
    Private Sub useFile(ByVal dialog As FileDialog, ByVal action As Action)
        If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            database.FileName = dialog.FileName
            Try
                action()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            showWords()
        End If
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If database.Modified AndAlso MessageBox.Show("Save the changes first?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            saveButton.PerformClick()
            ' Stays open when the changes could not be saved.
            e.Cancel = database.Modified
        End If
    End Sub

End Class
