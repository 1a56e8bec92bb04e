' Stand-in for the REXEL folder's estraiSismi2.exe, which these machines lack: for the
' combination in comb<N>.csv it writes each record's line of data.txt (read from the working
' directory, the REXEL folder) as <id>.txt into the folder comb<N> beside that file.
Module estraiSismi2

    Sub Main(ByVal args() As String)
        Dim folder As String = Path.ChangeExtension(args(0), Nothing)
        Dim ids As String() = File.ReadAllLines(args(0))(0).Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
        Directory.CreateDirectory(folder)
        For Each line In File.ReadAllLines("data.txt")
            Dim f As String() = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If f.Length > 0 AndAlso ids.Skip(1).Contains(f(0)) Then File.WriteAllText(folder & "\" & f(0) & ".txt", line & Environment.NewLine)
        Next
    End Sub
End Module
