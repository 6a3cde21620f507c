Imports System.IO
Imports SimpleDB

' The forms share one display connection; test classes run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SimpleDBTests

    ' Runs act on the first visible form that matches, once a modal loop has shown it.
    Private Shared Sub WhenShown(ByVal matches As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.Visible AndAlso matches(open) Then
                        timer.Stop()
                        act(open)
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub StartListsTheDatabaseIDsAndChoosingOneShowsItsDescription()
        Using form As New MainForm
            form.database.add("A1", "first")
            form.database.add("B2", "second")
            form.Show()
            Assert.Equal({"A1", "B2"}, form.wordListBox.Items.Cast(Of String)())
            form.wordListBox.SelectedItem = "B2"
            Assert.Equal("second", form.descriptionTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddTakesTheNewEntryIntoTheDatabaseAndTheList()
        Using form As New MainForm
            form.Show()
            WhenShown(Function(f) TypeOf f Is NewEntry,
                      Sub(f)
                          Dim entry As NewEntry = DirectCast(f, NewEntry)
                          entry.itemTextBox.Text = "C3"
                          entry.descriptionTextBox.Text = "third"
                          entry.OK_Button.PerformClick()
                      End Sub)
            form.addButton.PerformClick()
            Assert.Equal("third", form.database("C3"))
            Assert.Equal({"C3"}, form.wordListBox.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub NewEntryStaysOpenWithAnEmptyBoxAndCancelCloses()
        Using entry As New NewEntry
            Dim stayedOpen As Boolean
            WhenShown(Function(f) f Is entry,
                      Sub(f)
                          entry.itemTextBox.Text = "D4"
                          entry.OK_Button.PerformClick()
                          stayedOpen = entry.Visible
                          entry.Cancel_Button.PerformClick()
                      End Sub)
            Assert.Equal(DialogResult.Cancel, entry.ShowDialog())
            Assert.True(stayedOpen)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedChangesAsksFirst()
        Dim asked As String = Nothing
        Using form As New MainForm
            form.Show()
            form.database.add("E5", "fifth")
            WhenShown(Function(f) TypeOf f IsNot MainForm,
                      Sub(f)
                          asked = f.Text
                          f.Controls.OfType(Of Button)().First(Function(b) b.Text.Contains("No")).PerformClick()
                      End Sub)
            form.Close()
        End Using
        Assert.Equal("SimpleDB", asked)
    End Sub

    <Fact>
    Public Sub SaveThenLoadGivesTheEntriesBackAndReplacesTheList()
        Dim path As String = IO.Path.GetTempFileName()
        Dim database As New SimpleDatabase With {.FileName = path}
        database.add("A1", "first")
        database.add("B2", "second")
        database.add("C3", "two" & Environment.NewLine & "lines")
        Assert.True(database.Modified)
        database.save()
        Assert.False(database.Modified)
        Assert.Equal({"A1", "first", "B2", "second", "C3", "two" & ChrW(&H2028) & "lines"}, File.ReadAllLines(path))

        Dim other As New SimpleDatabase With {.FileName = path}
        other.add("Z9", "gone")
        other.load()
        Assert.False(other.Modified)
        Assert.Equal({"A1", "B2", "C3"}, other.WordList)
        Assert.Equal("second", other("B2"))
        Assert.Equal("two" & Environment.NewLine & "lines", other("C3"))
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub DuplicateIDsAndBadFilesRaiseTheDatabaseErrors()
        Dim database As New SimpleDatabase
        database.add("A1", "first")
        Assert.Throws(Of ArgumentException)(Sub() database.add("A1", "again"))
        Assert.Equal("first", database("A1"))

        database.FileName = Path.Combine(Path.GetTempPath(), "no-such-simpledb-file.txt")
        Dim missing = Assert.Throws(Of IOException)(Sub() database.load())
        Assert.Equal("There was an input-output error for " & database.FileName, missing.Message)

        database.add("B2", "second")
        database.FileName = Path.Combine(Path.GetTempPath(), "no-such-simpledb-folder", "file.txt")
        Assert.Throws(Of IOException)(Sub() database.save())
        Assert.Equal({"B2"}, database.WordList)
        Assert.True(database.Modified)

        database.FileName = Path.GetTempFileName()
        File.WriteAllLines(database.FileName, {"A1", "first", "A1", "again"})
        Dim repeated = Assert.Throws(Of ArgumentException)(Sub() database.load())
        Assert.Equal("There was a problem opening the file " & database.FileName, repeated.Message)
        Assert.Empty(database.WordList)
        Assert.False(database.Modified)
        File.Delete(database.FileName)
    End Sub

End Class
