Imports System.IO
Public Class SimpleDatabase

    Private fItem As Dictionary(Of String, String)
    Private fModified As Boolean
    Private fFileName As String
    ' Stands for a line break inside a description in the file; ReadLine does not split on it.
    Private Const LineSeparator As String = ChrW(&H2028)

    Public Sub New()
        Me.FileName = ""
        fItem = New Dictionary(Of String, String)
        fModified = False
    End Sub

    Public Property FileName() As String
        Get
            Return fFileName
        End Get
        Set(ByVal value As String)
            fFileName = value
        End Set
    End Property

    Public ReadOnly Property Modified() As Boolean
        Get
            Return fModified
        End Get
    End Property

    'The property that returns Key set
    Public ReadOnly Property WordList() As Dictionary(Of String, String).KeyCollection
        Get
            Return fItem.Keys
        End Get
    End Property

    'The read-only property that returns the description for a key
    Default Public ReadOnly Property Description(ByVal word As String) As String
        Get
            ' An unknown key throws KeyNotFoundException.
            Return fItem.Item(word)
        End Get
    End Property

    Public Sub add(ByVal word As String, ByVal description As String)
        ' A duplicate ID throws ArgumentException before Modified is set.
        fItem.Add(word, description)
        fModified = True
    End Sub

    Public Sub load()
        Dim reader As StreamReader

        ' Clearing first makes load replace the list rather than merge into it.
        fItem.Clear()

        Try
            reader = New StreamReader(FileName)

            Do While Not reader.EndOfStream
                ' Each entry is two lines, ID then description, since arguments evaluate left to
                ' right; save stored the description's line breaks as line separators. A repeated
                ' ID throws ArgumentException, which is reported below as an opening problem.
                fItem.Add(reader.ReadLine, reader.ReadLine?.Replace(LineSeparator, Environment.NewLine))
            Loop

        Catch ex As ArgumentException
            fItem.Clear()
            Throw New ArgumentException("There was a problem opening the file " & FileName)
        Catch ex As IO.IOException
            fItem.Clear()
            Throw New IO.IOException("There was an input-output error for " & FileName)
        Catch ex As UnauthorizedAccessException
            fItem.Clear()
            Throw New UnauthorizedAccessException("There was an unauthorised access error for " & FileName)
        Finally
            ' Runs on every exit, so Modified is False even after a failed load.
            fModified = False
            ' reader is Nothing when the StreamReader constructor threw.
            If Not reader Is Nothing Then
                reader.Close()
            End If
        End Try
    End Sub

    Public Sub save()
        Dim writer As StreamWriter
        Dim key As String

        Try
            writer = New StreamWriter(FileName)
            ' Writes the same two-line layout that load reads back, so each of the description's
            ' line breaks goes as one line separator.
            For Each key In WordList
                writer.WriteLine(key)
                writer.WriteLine(Description(key)?.Replace(vbCrLf, LineSeparator).Replace(vbCr, LineSeparator).Replace(vbLf, LineSeparator))
            Next
            fModified = False
        Catch ex As ArgumentException
            Throw New ArgumentException("There was a problem opening the file " & FileName)
        Catch ex As IO.IOException
            Throw New IO.IOException("There was an input-output error for " & FileName)
        Catch ex As UnauthorizedAccessException
            Throw New UnauthorizedAccessException("There was an unauthorised access error for " & FileName)
        Finally
            If Not writer Is Nothing Then
                writer.Close()
            End If
        End Try
    End Sub

End Class
