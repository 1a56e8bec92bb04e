' Stand-in for the REXEL folder's findSp.exe, which these machines lack: it keeps every
' combination of n records whose mean spectrum lies within the tolerances of the target
' spectrum from Ti to Te, and writes them to combo1.csv in the REXEL folder.
' Arguments: folder n upper lower Ti Te target-file start end records-file.
Module findSp

    Sub Main(ByVal args() As String)
        Dim rexelDir As String = args(0)
        Dim n As Integer = CInt(args(1))
        Dim upper As Double = Number(args(2)), lower As Double = Number(args(3))
        Dim ti As Double = Number(args(4)), te As Double = Number(args(5))
        Dim periods As New List(Of Double), target As New List(Of Double)
        For Each f In Fields(rexelDir & "\" & args(6))
            periods.Add(Number(f(0)))
            target.Add(Number(f(1)))
        Next
        Dim records As List(Of String()) = Fields(rexelDir & "\" & args(9))
        Dim first As Integer = CInt(args(7)), last As Integer = CInt(args(8))
        If last = 0 Then last = records.Count
        records = records.GetRange(first - 1, last - first + 1)

        Dim k As Integer = 0
        Using sw As New StreamWriter(rexelDir & "\combo1.csv", False)
            For Each combo In Combinations(0, records.Count, n)
                Dim kept As Boolean = True
                For p As Integer = 0 To periods.Count - 1
                    If periods(p) < ti OrElse periods(p) > te Then Continue For
                    Dim mean As Double = combo.Average(Function(r) Number(records(r)(p + 1)))
                    If mean < target(p) * (1 - lower) OrElse mean > target(p) * (1 + upper) Then kept = False
                Next
                If kept Then
                    k = k + 1
                    sw.WriteLine("OK " & k & ";" & String.Join(";", combo.Select(Function(r) records(r)(0))) & ";")
                End If
            Next
        End Using
    End Sub

    Private Function Number(ByVal s As String) As Double
        Return Double.Parse(s, CultureInfo.InvariantCulture)
    End Function

    ' The lines of a file that hold something, split at blanks.
    Private Function Fields(ByVal path As String) As List(Of String())
        Return File.ReadAllLines(path).Select(Function(l) l.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)) _
            .Where(Function(f) f.Length > 0).ToList()
    End Function

    ' Every set of n indexes from start to count - 1, in increasing order.
    Private Iterator Function Combinations(ByVal start As Integer, ByVal count As Integer, ByVal n As Integer) As IEnumerable(Of List(Of Integer))
        If n = 0 Then
            Yield New List(Of Integer)
            Return
        End If
        For i As Integer = start To count - n
            For Each rest In Combinations(i + 1, count, n - 1)
                rest.Insert(0, i)
                Yield rest
            Next
        Next
    End Function
End Module
