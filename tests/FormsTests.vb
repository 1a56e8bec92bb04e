' Drives the program's own forms as a user does, in the test output folder, which holds the
' program, the stand-ins of stubs/ and the files of stubs/REXEL (the REXEL folder).
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' The tests run from the output folder, which holds rexel.exe, data.txt and the rest, so its
    ''' directory is the path the main window is expected to find on its own.
    ''' </summary>
    Private ReadOnly rexelDir As String = Path.GetDirectoryName(GetType(FormsTests).Assembly.Location)
    ''' <summary>
    ''' The window opened by Start; Dispose closes it so no form outlives its test.
    ''' </summary>
    Private main As REXELaid.Form1

    ' Opens a new main window, as the program does at its start.
    Private Function Start() As REXELaid.Form1
        ' Clearing the default instance makes the next read of My.Forms.Form1 build a new window,
        ' so no test inherits another test's values or a closed form.
        REXELaid.My.MyProject.Forms.Form1 = Nothing
        main = REXELaid.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A test that fails before calling Start leaves main Nothing.
        If main IsNot Nothing Then main.Close()
    End Sub

    ' A modal dialog blocks the test's thread: a timer hands the form to act once it is open.
    Private Shared Sub WhenOpen(ByVal isIt As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        ' Ticks come through the message loop that a modal dialog keeps running, so the handler
        ' gets control while the click that opened the dialog has not yet returned.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Visible skips forms created but not yet shown; if several
                                   ' forms match, the first in OpenForms is taken.
                                   Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Visible AndAlso isIt(o))
                                   If f Is Nothing Then Return
                                   ' Stopped before act, so a second modal loop opened by act
                                   ' cannot tick this handler again.
                                   timer.Stop()
                                   act(f)
                               End Sub
        timer.Start()
    End Sub

    Private Shared Sub WhenDialog(ByVal act As Action(Of REXELaid.combos))
        WhenOpen(Function(f) TypeOf f Is REXELaid.combos, Sub(f) act(CType(f, REXELaid.combos)))
    End Sub

    ' Closes the next message box; its text lands in the list returned.
    Private Shared Function WhenMessage(Optional ByVal after As Action = Nothing) As List(Of String)
        ' Returned empty at once and filled only when the box closes, so callers read it after the
        ' action that raised the box has returned.
        Dim seen As New List(Of String)
        ' The box is found by its type name and its text is read from the private field
        ' msgbox_text; if either name differs, the lookup fails with an exception instead of
        ' reading the text.
        WhenOpen(Function(f) f.GetType().Name = "MessageBoxForm",
                 Sub(f)
                     seen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                     f.Close()
                     ' Lets a caller arm its next hook only once the box is gone, as
                     ' OpeningWithNoPathAsksForIt does for the dialog that follows the warning.
                     If after IsNot Nothing Then after()
                 End Sub)
        Return seen
    End Function

    ' Opens the combos dialog with Form1's button and returns the lines it holds, then closes it.
    Private Function OpenFound(ByVal button As Button) As List(Of String)
        Dim lines As New List(Of String)
        WhenDialog(Sub(c)
                       lines.AddRange(c.listc)
                       ' A line like "OK 3;R2;R5;" splits at blanks and semicolons into "OK", "3",
                       ' "R2"…, so the list must show "combo 3" for it, in the same order.
                       Assert.Equal(c.listc.Select(Function(l) "combo " & l.Split(" "c, ";"c)(1)), c.clist.Items.Cast(Of String))
                       c.exitButt.PerformClick()
                   End Sub)
        ' PerformClick returns only after exitButt closes the dialog, so lines is filled by then.
        button.PerformClick()
        Return lines
    End Function

    <Fact>
    Public Sub StartReadsTheRexelFolderOrWarns()
        Start()
        Assert.Equal(rexelDir, main.pathDir.Text)
        Assert.Equal(20D, main.lowVal.Value)
        Assert.Equal(15D, main.upVal.Value)

        ' Without rexel.exe the folder no longer counts as the REXEL folder; Finally restores it
        ' even when an assert fails.
        File.Move(Path.Combine(rexelDir, "rexel.exe"), Path.Combine(rexelDir, "rexel.off"))
        Try
            ' Armed before Start because the warning appears while the window opens.
            Dim seen As List(Of String) = WhenMessage()
            Start()
            Assert.StartsWith("Warning: you're not running this program from the REXEL folder.", seen.Single())
            Assert.Equal("", main.pathDir.Text)
        Finally
            File.Move(Path.Combine(rexelDir, "rexel.off"), Path.Combine(rexelDir, "rexel.exe"))
        End Try
    End Sub

    <Fact>
    Public Sub FolderButtonFillsThePath()
        Start()
        ' Drops the trailing "/" that GetTempPath gives on such systems, so the comparison uses
        ' the path without it.
        Dim chosen As String = Path.GetTempPath().TrimEnd("/"c)
        main.FolderBrowserDialog1.SelectedPath = chosen
        ' Emptied first so the assert shows the button filled it.
        main.pathDir.Text = ""
        WhenOpen(Function(f) f.Text = "Browse For Folder", Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick())
        main.browseButt.PerformClick()
        Assert.Equal(chosen, main.pathDir.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Start().exitButt.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub SearchListsTheCombinationsWithinTheBounds()
        Start()
        main.nspVal.Value = 2
        main.startVal.Value = 2
        main.endVal.Value = 5
        main.lowVal.Value = 10
        main.upVal.Value = 30
        ' Records R2 to R5 give 6 pairs; with 30% above and 10% below, only R4 with R5 falls
        ' outside.
        Assert.Equal({"OK 1;R2;R3;", "OK 2;R2;R4;", "OK 3;R2;R5;", "OK 4;R3;R4;", "OK 5;R3;R5;"}, OpenFound(main.searchButt))
        main.upVal.Value = 10
        ' A culture with a decimal comma passes the same bounds and periods.
        Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        ' it-IT writes decimals with a comma; expecting the same lines shows the bounds still
        ' reach the search as the same values.
        Globalization.CultureInfo.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            Assert.Equal({"OK 1;R2;R3;", "OK 2;R2;R4;"}, OpenFound(main.searchButt))
        Finally
            Globalization.CultureInfo.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ExtractWritesTheChosenCombinationAndItsRecords()
        ' The blank line is skipped, so list index 1 is "OK 2;R3;R5;", and its number 2 names
        ' comb2.csv.
        File.WriteAllLines(Path.Combine(rexelDir, "combo1.csv"), {"OK 1;R1;R2;", "", "OK 2;R3;R5;"})
        File.Delete(Path.Combine(rexelDir, "comb2.csv"))
        Dim seen As List(Of String) = Nothing
        WhenDialog(Sub(c)
                       seen = WhenMessage()
                       ' With nothing selected, extracting writes no file and shows no message.
                       c.extractButt.PerformClick()
                       Assert.False(File.Exists(Path.Combine(rexelDir, "comb2.csv")))
                       Assert.Empty(seen)
                       c.clist.SelectedIndex = 1
                       c.extractButt.PerformClick()
                       c.Close()
                   End Sub)
        Start().openCombosButt.PerformClick()
        Assert.Equal({"OK 2;R3;R5;"}, File.ReadAllLines(Path.Combine(rexelDir, "comb2.csv")))
        Dim data As String() = File.ReadAllLines(Path.Combine(rexelDir, "data.txt"))
        Assert.Equal({"R3.txt", "R5.txt"}, Directory.GetFiles(Path.Combine(rexelDir, "comb2")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        ' data(2), the third line of data.txt, is expected to be R3's line.
        Assert.Equal({data(2)}, File.ReadAllLines(Path.Combine(rexelDir, "comb2", "R3.txt")))
        Assert.Equal({"Records extracted in " & rexelDir & "\comb2"}, seen)
    End Sub

    <Fact>
    Public Sub OpeningAgainListsTheNewFileAndDropsOldCombFolders()
        File.WriteAllLines(Path.Combine(rexelDir, "combo1.csv"), {"OK 1;R1;R2;", "OK 2;R3;R4;"})
        Assert.Equal({"OK 1;R1;R2;", "OK 2;R3;R4;"}, OpenFound(Start().openCombosButt))
        File.WriteAllLines(Path.Combine(rexelDir, "combo1.csv"), {"OK 7;R5;R6;", "OK 8;R1;R7;", "OK 9;R2;R3;"})
        Directory.CreateDirectory(Path.Combine(rexelDir, "comb4"))
        File.WriteAllText(Path.Combine(rexelDir, "comb4", "R1.txt"), "R1")
        File.WriteAllText(Path.Combine(rexelDir, "comb4.csv"), "OK 4;R1;")
        File.Delete(Path.Combine(rexelDir, "comb7.csv"))
        WhenDialog(Sub(c)
                       c.clist.SelectedIndex = 0
                       ' Only closes the "Records extracted" box so the click can return.
                       WhenMessage()
                       c.extractButt.PerformClick()
                       c.Close()
                   End Sub)
        main.openCombosButt.PerformClick()
        Assert.Equal({"OK 7;R5;R6;"}, File.ReadAllLines(Path.Combine(rexelDir, "comb7.csv")))
        ' Reopening removed the old comb4 folder but left comb4.csv.
        Assert.False(Directory.Exists(Path.Combine(rexelDir, "comb4")))
        Assert.True(File.Exists(Path.Combine(rexelDir, "comb4.csv")))
    End Sub

    <Fact>
    Public Sub OpeningWithNoPathAsksForIt()
        Start().pathDir.Text = ""
        ' -1 means the dialog never opened; 0 means it opened with an empty list.
        Dim items As Integer = -1
        Dim seen As List(Of String) = WhenMessage(Sub() WhenDialog(Sub(c)
                                                                       items = c.clist.Items.Count
                                                                       c.Close()
                                                                   End Sub))
        main.openCombosButt.PerformClick()
        Assert.Equal({"Please set the REXEL path first."}, seen)
        Assert.Equal(0, items)
    End Sub
End Class
