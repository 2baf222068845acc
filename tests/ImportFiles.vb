Imports System.IO

''' <summary>The import files of tests/data (one per job code, two or more records each), to copy and change.</summary>
Public Module ImportFiles

    Public Function Records(ByVal code As String) As List(Of String())
        Return File.ReadAllLines(Path.Combine(TestFolder.RepoRoot, "tests", "data", code & ".csv")).
            Select(Function(line) line.Split(","c)).ToList()
    End Function

    ''' <summary>Writes records as a CSV file in the current folder and returns its name.</summary>
    Public Function Write(ByVal records As IEnumerable(Of String()), Optional ByVal name As String = "import.csv") As String
        File.WriteAllLines(name, records.Select(Function(r) String.Join(",", r)))
        Return name
    End Function

    ''' <summary>A copy of a record with field index set to value.</summary>
    Public Function Changed(ByVal record As String(), ByVal index As Integer, ByVal value As String) As String()
        Dim copy As String() = DirectCast(record.Clone(), String())
        copy(index) = value
        Return copy
    End Function

End Module
