' Lets the user edit a file as plain text by passing it through two external batch scripts, with
' every intermediate file kept under fixed names in the application folder. Open copies the chosen
' file to file.lua, runs elsword1.bat and loads the file.txt it leaves into the text box. Save
' writes the box text to file.sav, runs elsword2.bat and copies its file.out back over the opened
' path, which luaPath remembers between the two calls.
Imports System.IO
Imports System.Reflection

Public Class Form1
    Private luaPath As String
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Old copies are removed because File.Copy will not overwrite, and a leftover
                ' file.txt would otherwise be loaded if the batch step wrote none.
                If IO.File.Exists(AppPath() + "file.lua") = True Then
                    IO.File.Delete(AppPath() + "file.lua")
                End If
                If IO.File.Exists(AppPath() + "file.txt") = True Then
                    IO.File.Delete(AppPath() + "file.txt")
                End If
                IO.File.Copy(OpenFileDialog1.FileName, AppPath() + "file.lua")
                luaPath = OpenFileDialog1.FileName
                Dim proc As New Process
                proc.StartInfo.FileName = "elsword1.bat"
                proc.StartInfo.UseShellExecute = True
                proc.Start()
                ' Blocks the form until the batch step exits, so file.txt is complete before
                ' loading.
                proc.WaitForExit()
                ' Keeps the text after the last backslash, e.g. "C:\mods\npc.lua" shows as
                ' "npc.lua".
                Me.Text = "ElswordLuaEditor [" + OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.LastIndexOf("\") + 1) + "]"
                RichTextBox1.LoadFile(AppPath() + "file.txt", RichTextBoxStreamType.PlainText)
                IO.File.Delete(AppPath() + "file.txt")
            End If
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' With the default backSlash, callers can append a file name directly, as in AppPath() +
    ''' "file.sav".
    ''' </summary>
    Function AppPath(Optional backSlash As Boolean = True) As String
        AppPath = Path.GetDirectoryName(Assembly.GetCallingAssembly().Location)
        If backSlash Then
            AppPath += "\"
        End If
        Return AppPath
    End Function
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            ' Clear a stale file.out first, so that only this batch step's output replaces the opened file.
            If IO.File.Exists(AppPath() + "file.out") = True Then
                IO.File.Delete(AppPath() + "file.out")
            End If
            ' Replaces any earlier file.sav rather than appending.
            Dim writer As New StreamWriter(AppPath() + "file.sav")
            writer.Write(RichTextBox1.Text)
            writer.Close()
            Dim proc As New Process
            proc.StartInfo.FileName = "elsword2.bat"
            proc.StartInfo.UseShellExecute = True
            proc.Start()
            proc.WaitForExit()
            ' Requires a prior Open, the only place luaPath is set. The delete is needed because
            ' File.Copy will not overwrite; it waits for file.out, so a failed batch step loses no file.
            If IO.File.Exists(luaPath) = True AndAlso IO.File.Exists(AppPath() + "file.out") = True Then
                IO.File.Delete(luaPath)
            End If
            IO.File.Copy(AppPath() + "file.out", luaPath)
            IO.File.Delete(AppPath() + "file.out")
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub
End Class
