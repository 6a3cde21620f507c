Module Program

    ' With the SQL Server stand-in running on a fresh database, puts in a few students, courses and
    ' results, changes and deletes some, then prints tutor T1's students and their results.
    Sub Main()
        Dim students As New StudentTableAdapter
        Dim courses As New CourseTableAdapter
        Dim results As New ResultsTableAdapter

        students.Insert("S1", "Ann", "Smith", #5/6/2001#, "Leeds", "T1")
        students.Insert("S2", "Bob", "Jones", #11/22/2000#, "York", "T1")
        students.Insert("S3", "Cat", "Brown", Nothing, "Hull", "T2")
        courses.Insert("M250", "Object-oriented Java programming", "2", 30, "Objects and classes")
        courses.Insert("M256", "Software development with Java", "2", 30, Nothing)
        results.Insert("S1", "M250", "80", "75", Nothing)
        results.Insert("S2", "M250", "65", Nothing, Nothing)
        results.Insert("S2", "M256", "70", "72", "68")
        results.Insert("S3", "M256", "50", Nothing, Nothing)

        ' Bob moves to Leeds; Ann sits her exam; Bob drops M256; Cat changes tutor.
        Console.WriteLine("Updated students: " & students.Update("Bob", "Jones", #11/22/2000#, "Leeds", "T1", "S2", "Bob", "Jones", #11/22/2000#, "York", "T1"))
        Console.WriteLine("Updated results: " & results.Update("80", "75", "71", "S1", "M250", "80", "75", Nothing))
        Console.WriteLine("Deleted results: " & results.Delete("S2", "M256", "70", "72", "68"))
        Dim data As New StudentDataDataSet
        students.Fill(data.Student)
        data.Student.Rows.Find("S3")("TutorID") = "T3"
        Console.WriteLine("Saved student rows: " & students.Update(data))

        students.FillByTutorID(data.Student, "T1")
        results.FillByTutorID(data.Results, "T1")
        Console.WriteLine("Tutor T1's students:")
        For Each student As DataRow In data.Student.Rows
            Console.WriteLine("  {0} {1} {2}, born {3:yyyy-MM-dd}, {4}", student("ID"), student("GivenName"), student("FamilyName"), student("DateOfBirth"), student("City"))
        Next
        Console.WriteLine("Their results:")
        For Each result As DataRow In data.Results.Rows
            Console.WriteLine("  {0} {1}: TMA01 {2}, TMA02 {3}, exam {4}", result("ID"), result("CourseCode"), result("TMA01"), result("TMA02"), result("Exam"))
        Next
        courses.Fill(data.Course)
        Console.WriteLine("Courses: " & String.Join(", ", data.Course.Rows.Cast(Of DataRow)().Select(Function(c) c("CourseCode") & " (" & c("CreditPoints") & " points)")))
    End Sub

End Module
