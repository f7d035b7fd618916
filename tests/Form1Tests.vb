Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly folder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    Private ReadOnly form As New Form1
    Private timer As New Timer

    Public Sub New()
        ' Form1 starts elsword1.bat and elsword2.bat from the folder it runs in.
        Directory.SetCurrentDirectory(folder)
        File.Delete(Path.Combine(folder, "file.lua"))
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        form.Close()
    End Sub

    ''' <summary>
    ''' Answers each dialog with its button buttonText, after typing fileName as its file name,
    ''' and closes a message box, so that a failed job fails its test instead of blocking it.
    ''' </summary>
    Private Sub Answer(buttonText As String, Optional fileName As String = Nothing)
        timer.Dispose()
        timer = New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is Form1).ToList()
                    Dim controls = dialog.Controls.Cast(Of Control)()
                    Dim button = controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = buttonText)
                    If button Is Nothing Then
                        dialog.Close()
                        Continue For
                    End If
                    If fileName IsNot Nothing Then controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                    button.PerformClick()
                Next
            End Sub
        timer.Start()
    End Sub

    Private Function OpenLua(text As String) As String
        Dim lua = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".lua")
        File.WriteAllText(lua, text)
        Answer("Open", lua)
        form.OpenToolStripMenuItem.PerformClick()
        Return lua
    End Function

    <Fact>
    Public Sub OpenShowsTheFileAndNamesItInTheTitle()
        Dim lua = OpenLua("local hp = 100")
        Assert.Equal("local hp = 100", form.RichTextBox1.Text)
        Assert.EndsWith(Path.GetFileName(lua) & "]", form.Text)
        Assert.False(File.Exists(Path.Combine(folder, "file.txt")))
        ' A second Open clears what the first left in the program's folder.
        OpenLua("local mp = 50")
        Assert.Equal("local mp = 50", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditBackIntoTheOpenedFile()
        Dim lua = OpenLua("local hp = 100")
        form.RichTextBox1.Text = "local hp = 200"
        form.SaveToolStripMenuItem.PerformClick()
        Assert.Equal("local hp = 200", File.ReadAllText(lua))
        Assert.False(File.Exists(Path.Combine(folder, "file.out")))
    End Sub

    <Fact>
    Public Sub SaveKeepsTheFileWhenNothingIsOpenOrTheBatchStepWritesNothing()
        ' Save before any Open shows the error instead of ending the program.
        form.RichTextBox1.Text = "stale"
        Answer("OK")
        form.SaveToolStripMenuItem.PerformClick()
        ' A batch step that writes no file.out leaves the opened file as it was.
        Dim lua = OpenLua("local hp = 100")
        Dim bat = Path.Combine(folder, "elsword2.bat")
        Dim stub = File.ReadAllText(bat)
        File.WriteAllText(bat, "#!/bin/sh" & vbLf)
        Try
            form.SaveToolStripMenuItem.PerformClick()
        Finally
            File.WriteAllText(bat, stub)
        End Try
        Assert.Equal("local hp = 100", File.ReadAllText(lua))
    End Sub

    <Fact>
    Public Sub CancelledOpenChangesNothing()
        form.RichTextBox1.Text = "unsaved"
        Answer("Cancel")
        form.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("unsaved", form.RichTextBox1.Text)
        Assert.Equal("ElswordLuaEditor", form.Text)
        Assert.False(File.Exists(Path.Combine(folder, "file.lua")))
    End Sub
End Class
