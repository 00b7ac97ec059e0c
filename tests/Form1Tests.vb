Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' Mono's Windows Forms wants one UI thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test shows Form1 as the start does and presses its buttons as a user would.</summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "BackupFilesAppTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly source As String = Path.Combine(root, "source")
    Private ReadOnly destination As String = Path.Combine(root, "destination")
    Private ReadOnly older As Date = New Date(2000, 1, 1)

    Public Sub New()
        Directory.CreateDirectory(source)
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(root, True)
    End Sub

    ''' <summary>Makes a file under the source folder, last written at the given date.</summary>
    Private Function MakeFile(ByVal relativePath As String, ByVal written As Date) As String
        Dim fullPath As String = Path.Combine(source, relativePath)
        Directory.CreateDirectory(Path.GetDirectoryName(fullPath))
        File.WriteAllText(fullPath, relativePath)
        File.SetLastWriteTime(fullPath, written)
        Return fullPath
    End Function

    ''' <summary>A path as the log shows it: relative to the source, with a leading separator.</summary>
    Private Shared Function Logged(ByVal ParamArray parts As String()) As String
        Return Path.DirectorySeparatorChar & String.Join(Path.DirectorySeparatorChar, parts)
    End Function

    Private Function LogRows() As String()
        Return Enumerable.Range(0, form.ImageListBoxControl1.ItemCount).Select(Function(i) form.ImageListBoxControl1.Items(i).ToString()).ToArray()
    End Function

    ''' <summary>Presses a button; a modal window it opens is handed to answer, which must close it.</summary>
    Private Sub Press(ByVal button As Button, ByVal answer As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim modal As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f IsNot form AndAlso f.Visible)
                                   If modal Is Nothing Then Return
                                   timer.Stop()
                                   Try
                                       answer(modal)
                                   Catch ex As Exception
                                       failure = ex
                                       modal.Close()
                                   End Try
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Application.DoEvents()
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>Presses a button and returns the text of the message box it shows, if any, closed as a user closes it.</summary>
    Private Function PressForMessage(ByVal button As Button) As String
        Dim message As String = Nothing
        Press(button, Sub(box)
                          message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                          box.DialogResult = DialogResult.OK
                      End Sub)
        Return message
    End Function

    Private Sub StartBackup(ByVal deleteOriginals As Boolean)
        form.TextEdit1.Text = source
        form.TextEdit2.Text = destination
        form.CheckEdit1.Checked = deleteOriginals
        Assert.Null(PressForMessage(form.SimpleButton2))
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    <Fact>
    Public Sub StartShowsThreeTabsAndDefaultFolders()
        Assert.Equal({"Control Panel", "About Us", "Help"}, form.XtraTabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Personal), form.TextEdit1.Text)
        Assert.Equal("C:\Backup", form.TextEdit2.Text)
    End Sub

    <Fact>
    Public Sub FolderButtonsTakeThePickedFolderAndKeepTheFieldOnCancel()
        form.TextEdit1.Text = source
        Press(form.SimpleButton1, Sub(dialog)
                                      Dim controls As IEnumerable(Of Control) = AllControls(dialog)
                                      Dim tree As TreeView = controls.OfType(Of TreeView)().Single()
                                      tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "Personal")
                                      controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                                  End Sub)
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Personal), form.TextEdit1.Text)

        form.TextEdit2.Text = destination
        Press(form.SimpleButton3, Sub(dialog) AllControls(dialog).OfType(Of Button)().Single(Function(b) b.Text = "Cancel").PerformClick())
        Assert.Equal(destination, form.TextEdit2.Text)
    End Sub

    <Fact>
    Public Sub BackupCopiesOlderFilesAndLogsThem()
        MakeFile("a.txt", older)
        MakeFile(Path.Combine("sub", "b.txt"), older)
        MakeFile("new.txt", Date.Now)

        StartBackup(False)

        Assert.Equal({Logged("a.txt"), Logged("sub", "b.txt")}, LogRows())
        Assert.True(File.Exists(Path.Combine(destination, "a.txt")))
        Assert.Equal(Path.Combine("sub", "b.txt"), File.ReadAllText(Path.Combine(destination, "sub", "b.txt")))
        Assert.False(File.Exists(Path.Combine(destination, "new.txt")))
        Assert.True(File.Exists(Path.Combine(source, "a.txt")))
        Assert.Equal("Ready...", form.lblTemp.Text)
        Assert.True(form.SimpleButton4.Visible)
    End Sub

    <Fact>
    Public Sub ExportWritesTheLogIntoTheDestination()
        MakeFile("a.txt", older)
        MakeFile(Path.Combine("sub", "b.txt"), older)
        StartBackup(False)

        Dim message As String = PressForMessage(form.SimpleButton4)

        Dim exported As String = Directory.GetFiles(destination, "ExportLog_*.xls").Single()
        Assert.Equal("Excel log File has been exported to " & destination & "\" & Path.GetFileName(exported), message)
        Dim rows As String() = File.ReadAllLines(exported)
        Assert.Contains("Export Log from Backup App", rows(1))
        Dim loggedRows As String() = rows.Where(Function(r) r.StartsWith(Path.DirectorySeparatorChar)).ToArray()
        Assert.Equal({Logged("a.txt"), Logged("sub", "b.txt")}, loggedRows)
        Assert.Equal("</table>", rows.Last())
    End Sub

    <Fact>
    Public Sub OnlyFilesWrittenBeforeTheDateAreCopiedAndGetFolders()
        form.DateEdit1.EditValue = New Date(2010, 6, 1)
        MakeFile("at.txt", New Date(2010, 6, 1))
        MakeFile("before.txt", New Date(2010, 5, 31, 23, 59, 59))
        MakeFile(Path.Combine("recent", "after.txt"), New Date(2010, 6, 2))

        StartBackup(False)

        Assert.Equal({Logged("before.txt")}, LogRows())
        Assert.False(File.Exists(Path.Combine(destination, "at.txt")))
        Assert.False(Directory.Exists(Path.Combine(destination, "recent")))
    End Sub

    <Fact>
    Public Sub BackupWalksFiveFolderLevels()
        MakeFile(Path.Combine("1", "2", "3", "4", "5", "five.txt"), older)
        MakeFile(Path.Combine("1", "2", "3", "4", "5", "6", "six.txt"), older)

        StartBackup(False)

        Assert.Equal({Logged("1", "2", "3", "4", "5", "five.txt")}, LogRows())
        Assert.True(File.Exists(Path.Combine(destination, "1", "2", "3", "4", "5", "five.txt")))
        Assert.False(Directory.Exists(Path.Combine(destination, "1", "2", "3", "4", "5", "6")))
    End Sub

    <Fact>
    Public Sub DeleteOptionRemovesCopiedFilesButHiddenOnesAndEmptiedFolders()
        Dim hidden As String = MakeFile(".hidden", older)
        File.SetAttributes(hidden, File.GetAttributes(hidden) Or FileAttributes.Hidden)
        Dim kept As String = MakeFile(Path.Combine("keep", "new.txt"), Date.Now)
        MakeFile(Path.Combine("gone", "deeper", "old.txt"), older)
        Directory.CreateDirectory(Path.Combine(source, "empty"))

        StartBackup(True)

        Assert.Contains(Logged(".hidden"), LogRows())
        Assert.True(File.Exists(hidden))
        Assert.True(File.Exists(Path.Combine(destination, "gone", "deeper", "old.txt")))
        Assert.True(File.Exists(kept))
        Assert.Equal({Path.Combine(source, "keep")}, Directory.GetDirectories(source))
    End Sub

    <Fact>
    Public Sub FailuresAreShownInMessageBoxes()
        form.TextEdit1.Text = Path.Combine(root, "missing")
        form.TextEdit2.Text = destination
        Dim message As String = PressForMessage(form.SimpleButton2)
        Assert.Contains("missing", message)
        Assert.EndsWith(vbCrLf & "Please contact the application author at http://www.author.example", message)
        Assert.False(form.SimpleButton4.Visible)

        MakeFile("a.txt", older)
        StartBackup(False)
        Directory.Delete(destination, True)
        File.WriteAllText(destination, "a file where the destination folder was")
        message = PressForMessage(form.SimpleButton4)
        Assert.False(message.StartsWith("Excel log File has been exported"), message)
        Assert.Empty(Directory.GetFiles(root, "ExportLog_*", SearchOption.AllDirectories))
    End Sub

End Class
