' A window that takes a REXEL folder and numeric search settings, runs findSp.exe from the
' application folder on that folder, waits for it to exit, then shows the combos dialog. On load,
' if rexel.exe or rexel_disp.exe is in the application folder, the folder field defaults to that
' folder and the lower and upper bounds come from RIC_SPEC.txt.
Imports System.IO

Public Class Form1

    Private Sub search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchButt.Click
        Dim myProcess As New Process
        myProcess.StartInfo.FileName = My.Application.Info.DirectoryPath & "\findSp.exe"
        myProcess.StartInfo.WorkingDirectory = pathDir.Text

        ' Throws if pathDir is empty or not an existing folder, so nothing is launched for a bad
        ' path.
        System.IO.Directory.SetCurrentDirectory(pathDir.Text)

        Try             'delete the comb file (it doesn't exist if first run)
            System.IO.File.Delete(pathDir.Text & "\comb_out.txt")
        Catch ex1 As Exception
        End Try

        ' Bounds are whole percentages and findSp.exe receives fractions, for example 30 becomes
        ' 0.3 and 10 becomes 0.1; fractions and periods are written with a point in any culture.
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        ' The path is quoted so spaces survive; the nine arguments are positional, in the order
        ' folder, nspVal, upper, lower, tiVal, teVal, input file, start, end, output file.
        myProcess.StartInfo.Arguments = ControlChars.Quote & pathDir.Text & ControlChars.Quote & " " & nspVal.Value & " " & (upVal.Value / 100).ToString(inv) & " " _
                                        & (lowVal.Value / 100).ToString(inv) & " " & tiVal.Value.ToString(inv) & " " & teVal.Value.ToString(inv) _
                                        & " " & "SPETTRO_INPUT.txt" & " " & startVal.Value & " " & endVal.Value & " " & "data.txt"

        myProcess.Start()
        ' Blocks the UI thread, so combos opens only after the search process has exited.
        myProcess.WaitForExit()


        combos.ShowDialog()

    End Sub

    Private Sub browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browseButt.Click
        FolderBrowserDialog1.ShowDialog()
        pathDir.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (Not File.Exists(My.Application.Info.DirectoryPath & "\rexel.exe")) And (Not File.Exists(My.Application.Info.DirectoryPath & "\rexel_disp.exe")) Then
            MsgBox("Warning: you're not running this program from the REXEL folder." & vbCrLf & "Please insert the full REXEL path in the dialog.")
        Else
            pathDir.Text = My.Application.Info.DirectoryPath
            Dim rr As StreamReader
            ' Expects the lower bound on the first line and the upper on the second; a non-integer
            ' line makes CInt throw.
            rr = New StreamReader(pathDir.Text & "\RIC_SPEC.txt", True)
            lowVal.Value = CInt(rr.ReadLine())
            upVal.Value = CInt(rr.ReadLine())
            rr.Close()
        End If
    End Sub
    Private Sub exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButt.Click
        Me.Close()
    End Sub

    Private Sub openCombos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openCombosButt.Click
        ' Reopens the results dialog without running the search again.
        combos.ShowDialog()
    End Sub
End Class
