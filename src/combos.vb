Public Class combos
Public listc As New List(Of String)

Private Sub combos_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    clist.Items.Clear()
    listc.Clear()
    ' This exits before reading or deleting anything, which leaves the list empty.
    If Form1.pathDir.Text = "" Then MsgBox("Please set the REXEL path first.") : Exit Sub
    'elimina tutte le comb esistenti: nota che va fatto qui e non al momento della specifica in quanto le comb esistenti potevano anche non esistere più per estrazioni successive
    Dim rexelDir As New System.IO.DirectoryInfo(Form1.pathDir.Text)
    Dim combDirs As System.IO.DirectoryInfo()
    Dim m As System.IO.DirectoryInfo
    Dim sr As New System.IO.StreamReader(Form1.pathDir.Text & "\combo1.csv", True)
    Dim k As Integer
    k = 0
    While sr.Peek() <> -1
        listc.Add(sr.ReadLine())
        Dim buffer() As String
        buffer = listc(k).Split(";".ToCharArray(), StringSplitOptions.RemoveEmptyEntries)
        ' A first field of "OK 3" becomes the item "combo 3"; lines with no fields are neither listed nor kept.
        If buffer.Length > 0 AndAlso Not buffer(0) = "" Then
            clist.Items.Add("combo " & buffer(0).Replace("OK ", ""))
            k = k + 1
        Else
            listc.RemoveAt(k)
        End If
    End While
    sr.Close()
    combDirs = rexelDir.GetDirectories("comb*")
    For Each m In combDirs
        ' Each folder is deleted together with all of its contents.
        System.IO.Directory.Delete(m.FullName, True)
    Next m
End Sub

Private Sub extract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles extractButt.Click
    If clist.SelectedIndex < 0 Then Exit Sub
    'crea file combo x#
    Dim sw As New System.IO.StreamWriter(Form1.pathDir.Text & "\comb" & clist.SelectedItem.replace("combo ", "") & ".csv", False)
    sw.WriteLine(listc(clist.SelectedIndex))
    sw.Close()
    'esegue estrazione della combo comb#
    Dim p As New Process
    p.StartInfo.WorkingDirectory = Form1.pathDir.Text
    p.StartInfo.FileName = My.Application.Info.DirectoryPath & "\estraiSismi2.exe"
    p.StartInfo.Arguments = """" & Form1.pathDir.Text & "\comb" & clist.SelectedItem.replace("combo ", "") & ".csv" & """"
    p.Start()
    ' This blocks the dialog until the tool exits, so the message appears only after extraction
    ' ends.
    p.WaitForExit()
    MsgBox("Records extracted in " & Form1.pathDir.Text & "\comb" & clist.SelectedItem.replace("combo ", ""))
End Sub

Private Sub exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButt.Click
    Me.Close()
End Sub
End Class
