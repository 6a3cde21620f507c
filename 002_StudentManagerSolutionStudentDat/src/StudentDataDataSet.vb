Namespace Global.StudentManagerSolution

    ''' <summary>
    ''' The student data that the table adapters fill and save: the Student, Course and Results tables
    ''' with the database's columns and primary keys.
    ''' </summary>
    Public Class StudentDataDataSet
        Inherits Global.System.Data.DataSet

        Public Sub New()
            MyBase.New("StudentDataDataSet")
            Me.Tables.Add(New StudentDataTable())
            Me.Tables.Add(New CourseDataTable())
            Me.Tables.Add(New ResultsDataTable())
        End Sub

        Public ReadOnly Property Student() As StudentDataTable
            Get
                Return CType(Me.Tables("Student"), StudentDataTable)
            End Get
        End Property

        Public ReadOnly Property Course() As CourseDataTable
            Get
                Return CType(Me.Tables("Course"), CourseDataTable)
            End Get
        End Property

        Public ReadOnly Property Results() As ResultsDataTable
            Get
                Return CType(Me.Tables("Results"), ResultsDataTable)
            End Get
        End Property

        Public Class StudentDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("Student")
                Me.Columns.Add("ID", GetType(String))
                Me.Columns.Add("GivenName", GetType(String))
                Me.Columns.Add("FamilyName", GetType(String))
                Me.Columns.Add("DateOfBirth", GetType(Date))
                Me.Columns.Add("City", GetType(String))
                Me.Columns.Add("TutorID", GetType(String))
                Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("ID")}
            End Sub
        End Class

        Public Class CourseDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("Course")
                Me.Columns.Add("CourseCode", GetType(String))
                Me.Columns.Add("CourseTitle", GetType(String))
                Me.Columns.Add("CourseLevel", GetType(String))
                Me.Columns.Add("CreditPoints", GetType(Integer))
                Me.Columns.Add("CourseDescription", GetType(String))
                Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CourseCode")}
            End Sub
        End Class

        Public Class ResultsDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("Results")
                Me.Columns.Add("ID", GetType(String))
                Me.Columns.Add("CourseCode", GetType(String))
                Me.Columns.Add("TMA01", GetType(String))
                Me.Columns.Add("TMA02", GetType(String))
                Me.Columns.Add("Exam", GetType(String))
                Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("ID"), Me.Columns("CourseCode")}
            End Sub
        End Class

    End Class

End Namespace
