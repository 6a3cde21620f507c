Imports System.IO
Imports StudentManagerSolution
Imports StudentManagerSolution.StudentDataDataSetTableAdapters

' Starts the SQL Server stand-in on a fresh database made from the schema, where the adapters'
' default connection setting finds it.
Public Class StandInServer
    Implements IDisposable

    ''' <summary>
    ''' Started by the constructor and killed in Dispose, so the server lives exactly as long as the
    ''' fixture.
    ''' </summary>
    Private ReadOnly server As Process
    ''' <summary>
    ''' A GUID in the file name gives each fixture its own database file under the temp folder,
    ''' which Dispose deletes.
    ''' </summary>
    Private ReadOnly database As String = Path.Combine(Path.GetTempPath(), "students-" & Guid.NewGuid().ToString("N") & ".db")

    Public Sub New()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test output folder to the folder holding Enterprise.slnx. If no
        ' ancestor holds it, GetDirectoryName eventually returns Nothing and Path.Combine throws,
        ' so the loop cannot run forever.
        Do Until File.Exists(Path.Combine(root, "Enterprise.slnx"))
            ' BaseDirectory ends with a separator, and GetDirectoryName of "a\b\" returns "a\b".
            ' Without the trim, the first step would not move up a level.
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        ' Passes the server assembly, the database file and the schema script, each in quotes so
        ' paths with spaces stay one argument.
        Dim arguments As String = String.Format("""{0}"" ""{1}"" ""{2}""",
            Path.Combine(root, "stubs", "SqlServerStandIn", "bin", "Debug", "net10.0", "SqlServerStandIn.dll"), database,
            Path.Combine(root, "002_StudentManagerSolutionStudentDat", "src", "StudentData.sql"))
        ' Output is redirected so the first line can be read below; redirection requires
        ' UseShellExecute to be False.
        server = Process.Start(New ProcessStartInfo("dotnet", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server prints its first line, and returns Nothing if it exits without
        ' printing.
        Dim started As String = server.StandardOutput.ReadLine()
        ' The tests only proceed once the first line starts with "Listening"; anything else fails
        ' the fixture before any adapter connects.
        If started Is Nothing OrElse Not started.StartsWith("Listening") Then Throw New InvalidOperationException("the SQL Server stand-in did not start: " & started)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The process is killed and awaited before the delete, so the database file is no longer
        ' held open.
        server.Kill()
        server.WaitForExit()
        File.Delete(database)
    End Sub

End Class

''' <summary>
''' All tests in the class share one database, so each test uses its own ID prefix and tutor IDs to
''' keep counts exact whatever the run order.
''' </summary>
Public Class StudentDataTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly students As New StudentTableAdapter
    Private ReadOnly courses As New CourseTableAdapter
    Private ReadOnly results As New ResultsTableAdapter

    ''' <summary>
    ''' Sorts the column values as strings so assertions do not depend on the order in which the
    ''' query returns rows.
    ''' </summary>
    Private Shared Function Keys(ByVal table As DataTable, ByVal column As String) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row(column))).OrderBy(Function(key) key).ToArray()
    End Function

    <Fact>
    Public Sub FillGivesAllStudentsAndFillByTutorIDOneTutors()
        students.Insert("A1", "Ann", "Smith", #5/6/2001#, "Leeds", "TA")
        students.Insert("A2", "Bob", "Jones", Nothing, Nothing, "TA")
        students.Insert("A3", "Cat", "Brown", Nothing, "Hull", "TB")
        Dim all As StudentDataDataSet.StudentDataTable = students.GetData()
        ' Rows.Find relies on the table's primary key; a Nothing argument on insert comes back as
        ' DBNull, as checked for City.
        Assert.Equal(#5/6/2001#, all.Rows.Find("A1")("DateOfBirth"))
        Assert.True(all.Rows.Find("A2").IsNull("City"))
        Dim table As New StudentDataDataSet.StudentDataTable
        Assert.Equal(all.Rows.Count, students.Fill(table))
        ' Returns 2 because A3 belongs to TB. The adapter clears the table before filling, so only
        ' A1 and A2 remain.
        Assert.Equal(2, students.FillByTutorID(table, "TA"))
        Assert.Equal({"A1", "A2"}, Keys(table, "ID"))
    End Sub

    <Fact>
    Public Sub InsertUpdateDeleteAndSaveTheChangedDataSet()
        students.Insert("B1", "Dan", "Green", #1/2/2000#, "York", "TC")
        ' This overload takes six new values and then six originals, changing the key from B1 to
        ' B2.
        Assert.Equal(1, students.Update("B2", "Dan", "Green", #1/2/2000#, "Leeds", "TC", "B1", "Dan", "Green", #1/2/2000#, "York", "TC"))
        ' This overload keeps the key: five new values, then the key and the six originals.
        Assert.Equal(1, students.Update("Daniel", "Green", #1/2/2000#, "Leeds", "TC", "B2", "Dan", "Green", #1/2/2000#, "Leeds", "TC"))
        Dim data As New StudentDataDataSet
        students.FillByTutorID(data.Student, "TC")
        Assert.Equal("Daniel", data.Student.Rows.Find("B2")("GivenName"))
        data.Student.Rows.Find("B2")("City") = "Hull"
        data.Student.Rows.Add("B3", "Eve", "White", Nothing, Nothing, "TC")
        ' One modified row plus one added row yields 2 affected rows.
        Assert.Equal(2, students.Update(data))
        ' The Nothing originals must match the NULL columns for the delete to hit.
        Assert.Equal(1, students.Delete("B3", "Eve", "White", Nothing, Nothing, "TC"))
        students.FillByTutorID(data.Student, "TC")
        Assert.Equal({"B2"}, Keys(data.Student, "ID"))
        Assert.Equal("Hull", data.Student.Rows.Find("B2")("City"))
    End Sub

    <Fact>
    Public Sub StaleOriginalsChangeNothingAndAMissingIDThrows()
        students.Insert("C1", "Fay", "Black", Nothing, "Bath", "TD")
        Assert.Throws(Of ArgumentNullException)(Sub() students.Insert(Nothing, "Gus", "Grey", Nothing, Nothing, "TD"))
        Assert.Throws(Of ArgumentNullException)(Sub() students.Delete(Nothing, "Fay", "Black", Nothing, "Bath", "TD"))
        Assert.Throws(Of ArgumentNullException)(Sub() results.Delete("C1", Nothing, Nothing, Nothing, Nothing))
        ' A mismatched original (Leeds, not Bath) matches no row: 0 is returned and no error is
        ' raised.
        Assert.Equal(0, students.Delete("C1", "Fay", "Black", Nothing, "Leeds", "TD"))
        Assert.Equal(0, students.Update("Fay", "Black", Nothing, "York", "TD", "C1", "Fay", "Black", #1/1/2000#, "Bath", "TD"))

        ' Taken before the update on the next line, so this copy still holds the original City of
        ' Bath.
        Dim table As StudentDataDataSet.StudentDataTable = students.GetData()
        Assert.Equal(1, students.Update("Fay", "Black", Nothing, "York", "TD", "C1", "Fay", "Black", Nothing, "Bath", "TD"))
        table.Rows.Find("C1")("City") = "Wells"
        ' The stale originals match no row, so saving the table throws instead of returning 0.
        Assert.Throws(Of DBConcurrencyException)(Sub() students.Update(table))
        Assert.Equal("York", students.GetData().Rows.Find("C1")("City"))
    End Sub

    <Fact>
    Public Sub CoursesAreInsertedUpdatedSavedAndDeleted()
        courses.Insert("D100", "Databases", "1", 30, Nothing)
        Assert.Equal(1, courses.Update("Databases and SQL", "1", 60, "Tables", "D100", "Databases", "1", 30, Nothing))
        Dim data As New StudentDataDataSet
        courses.Fill(data.Course)
        Dim row As DataRow = data.Course.Rows.Find("D100")
        Assert.Equal(60, row("CreditPoints"))
        row.Delete()
        data.Course.Rows.Add("D200", "Networks", "2", 15, Nothing)
        ' One deleted row plus one added row yields 2.
        Assert.Equal(2, courses.Update(data))
        Assert.Equal(1, courses.Delete("D200", "Networks", "2", 15, Nothing))
        ' The LIKE filter limits the check to this test's D codes.
        Assert.Empty(courses.GetData().Select("CourseCode LIKE 'D%'"))
    End Sub

    <Fact>
    Public Sub ResultsOfOneTutorsStudentsComeThroughTheJoin()
        students.Insert("E1", "Hal", "Stone", Nothing, Nothing, "TE")
        students.Insert("E2", "Ivy", "Moss", Nothing, Nothing, "TF")
        results.Insert("E1", "M1", "70", Nothing, Nothing)
        results.Insert("E1", "M2", "55", Nothing, Nothing)
        results.Insert("E2", "M1", "60", Nothing, Nothing)
        Dim data As New StudentDataDataSet
        ' Joins results to students, so only E1's two results with tutor TE return.
        Assert.Equal(2, results.FillByTutorID(data.Results, "TE"))
        Assert.Equal({"M1", "M2"}, Keys(data.Results, "CourseCode"))
        ' Results have a composite key of student ID and course code.
        data.Results.Rows.Find({"E1", "M1"})("Exam") = "75"
        Assert.Equal(1, results.Update(data))
        ' The originals must include the Exam of 75 just saved, or no row would match.
        Assert.Equal(1, results.Update("72", Nothing, "75", "E1", "M1", "70", Nothing, "75"))
        Assert.Equal(1, results.Delete("E1", "M2", "55", Nothing, Nothing))
        Dim all As StudentDataDataSet.ResultsDataTable = results.GetData()
        Assert.Equal("72", all.Rows.Find({"E1", "M1"})("TMA01"))
        Assert.Null(all.Rows.Find({"E1", "M2"}))
        Assert.NotNull(all.Rows.Find({"E2", "M1"}))
    End Sub

End Class
