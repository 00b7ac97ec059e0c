Imports System.IO
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'On Form Load...Get Special User Folder Path "My Documents"
        Dim MyPath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        ' Default source is the user's My Documents folder. Default destination is C:\Backup.
        TextEdit1.Text = MyPath
        TextEdit2.Text = "C:\Backup"

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        'Select Folder to Backup
        FolderBrowserDialog1.SelectedPath = 5
        FolderBrowserDialog1.ShowDialog()
        Dim MyPath As String = FolderBrowserDialog1.SelectedPath
        If MyPath = "5" Then
            TextEdit1.Text = TextEdit1.Text

        Else
            TextEdit1.Text = MyPath
        End If

    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        'Select Folder to Backup To
        FolderBrowserDialog1.SelectedPath = 5
        FolderBrowserDialog1.ShowDialog()
        Dim MyPath As String = FolderBrowserDialog1.SelectedPath

        If MyPath = "5" Then
            TextEdit2.Text = TextEdit2.Text

        Else
            TextEdit2.Text = MyPath
        End If

    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        'Start Backing up files - This button takes care of the main task

        Try
            'Set array to loop thru recursively
            Dim dirList As String    'Array to list list all folders in base dir and loop thru recursively
            Dim dirList2 As String
            Dim dirList3 As String
            Dim dirList4 As String
            Dim dirList5 As String

            Dim i As Integer 'Loop index
            Dim delList() As String
            Dim delList2() As String
            Dim delList3() As String
            Dim delList4() As String
            Dim delList5() As String
            Dim DirInfos As New DirectoryInfo(TextEdit1.Text)
            lblTemp.Text = "Copying Files... Please wait!"
            ' Work runs on the UI thread, so the label is repainted by hand to show progress.
            lblTemp.Update()


            Dim sFile As FileInfo

            For Each sFile In DirInfos.GetFiles

                ' The destination folder is created only when a file at this level passes the date
                ' test, so levels with nothing to copy get no folder in the backup.
                If Not System.IO.Directory.Exists(TextEdit2.Text) And FileDateTime((sFile.FullName)) < DateEdit1.DateTime Then
                    System.IO.Directory.CreateDirectory(TextEdit2.Text)
                End If
                'Note for DateTime Comparison: Less means older
                CopyFile(sFile.FullName, TextEdit2.Text & "\" & sFile.Name)


            Next
            Dim dName As DirectoryInfo

            For Each dName In DirInfos.GetDirectories

                ' Each level's paths are kept for the empty folder cleanup after all copying is
                ' done. The source root itself is never listed, so it is never removed.
                dirList += dName.FullName & "|"

                Dim sDir2 As New DirectoryInfo(dName.FullName)
                Dim sFile2 As FileInfo
                For Each sFile2 In sDir2.GetFiles

                    If Not System.IO.Directory.Exists(TextEdit2.Text & "\" & dName.Name) And FileDateTime((sFile2.FullName)) < DateEdit1.DateTime Then
                        System.IO.Directory.CreateDirectory(TextEdit2.Text & "\" & dName.Name)
                    End If
                    lblTemp.Text = "Copying File " & sFile2.Name
                    lblTemp.Update()

                    CopyFile(sFile2.FullName, TextEdit2.Text & "\" & dName.Name & "\" & sFile2.Name)

                Next


                ' The folder array is fetched once before the loop starts, so reusing sDir2 as the
                ' loop variable does not change what is enumerated.
                For Each sDir2 In sDir2.GetDirectories
                    dirList2 += sDir2.FullName & "|"

                    Dim sDir3 As New DirectoryInfo(sDir2.FullName)
                    Dim sFile3 As FileInfo


                    For Each sFile3 In sDir3.GetFiles


                        If Not System.IO.Directory.Exists(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name) And FileDateTime((sFile3.FullName)) < DateEdit1.DateTime Then
                            System.IO.Directory.CreateDirectory(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name)
                        End If
                        lblTemp.Text = "Copying File " & sFile3.Name
                        lblTemp.Update()

                        CopyFile(sFile3.FullName, TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sFile3.Name)

                    Next


                    For Each sDir3 In sDir3.GetDirectories
                        dirList3 += sDir3.FullName & "|"

                        Dim sDir4 As New DirectoryInfo(sDir3.FullName)
                        Dim sFile4 As FileInfo

                        For Each sFile4 In sDir4.GetFiles
                            If Not System.IO.Directory.Exists(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name) And FileDateTime((sFile4.FullName)) < DateEdit1.DateTime Then
                                System.IO.Directory.CreateDirectory(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name)
                            End If
                            lblTemp.Text = "Copying File " & sFile4.Name
                            lblTemp.Update()

                            CopyFile(sFile4.FullName, TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name & "\" & sFile4.Name)

                        Next

                        For Each sDir4 In sDir4.GetDirectories
                            dirList4 += sDir4.FullName & "|"

                            Dim sDir5 As New DirectoryInfo(sDir4.FullName)
                            Dim sFile5 As FileInfo

                            For Each sFile5 In sDir5.GetFiles
                                If Not System.IO.Directory.Exists(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name & "\" & sDir4.Name) And FileDateTime((sFile5.FullName)) < DateEdit1.DateTime Then
                                    System.IO.Directory.CreateDirectory(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name & "\" & sDir4.Name)
                                End If
                                lblTemp.Text = "Copying File " & sFile5.Name
                                lblTemp.Update()

                                CopyFile(sFile5.FullName, TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name & "\" & sDir4.Name & "\" & sFile5.Name)

                            Next

                            ' This is the deepest level walked. Folders below sDir5 are never
                            ' visited, and their files are never copied.
                            For Each sDir5 In sDir5.GetDirectories
                                dirList5 += sDir5.FullName & "|"

                                Dim sDir6 As New DirectoryInfo(sDir5.FullName)
                                Dim sFile6 As FileInfo

                                For Each sFile6 In sDir6.GetFiles
                                    If Not System.IO.Directory.Exists(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name & "\" & sDir4.Name & "\" & sDir5.Name) And FileDateTime((sFile6.FullName)) < DateEdit1.DateTime Then
                                        System.IO.Directory.CreateDirectory(TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name & "\" & sDir4.Name & "\" & sDir5.Name)
                                    End If
                                    lblTemp.Text = "Copying File " & sFile6.Name
                                    lblTemp.Update()

                                    CopyFile(sFile6.FullName, TextEdit2.Text & "\" & dName.Name & "\" & sDir2.Name & "\" & sDir3.Name & "\" & sDir4.Name & "\" & sDir5.Name & "\" & sFile6.Name)

                                Next
                            Next
                        Next

                    Next
                Next
            Next


            ' Folder lists are emptied deepest level first, so a parent whose only content was an
            ' emptied subfolder counts as empty when its own turn comes.
            delList5 = Split(dirList5, "|")   'Call the Delete folder function to delete any empty folders
            For i = 0 To delList5.Length - 1
                ' Folder names cannot contain "|", so the separator never splits a path. The
                ' trailing separator leaves an empty last entry, which this check skips, as it
                ' does the single empty entry of a level with no folders.
                If Len(delList5(i)) > 0 Then
                    DeleteFolder(delList5(i))
                    lblTemp.Text = "Deleting empty folders..."
                    lblTemp.Update()
                End If

            Next

            delList4 = Split(dirList4, "|")   'Call the Delete folder function to delete any empty folders
            For i = 0 To delList4.Length - 1
                If Len(delList4(i)) > 0 Then
                    DeleteFolder(delList4(i))
                    lblTemp.Text = "Deleting empty folders..."
                    lblTemp.Update()
                End If

            Next

            delList3 = Split(dirList3, "|")   'Call the Delete folder function to delete any empty folders
            For i = 0 To delList3.Length - 1
                If Len(delList3(i)) > 0 Then
                    DeleteFolder(delList3(i))
                    lblTemp.Text = "Deleting empty folders..."
                    lblTemp.Update()
                End If
            Next

            delList2 = Split(dirList2, "|")   'Call the Delete folder function to delete any empty folders
            For i = 0 To delList2.Length - 1
                If Len(delList2(i)) > 0 Then
                    DeleteFolder(delList2(i))
                    lblTemp.Text = "Deleting empty folders..."
                    lblTemp.Update()
                End If
            Next

            delList = Split(dirList, "|")   'Call the Delete folder function to delete any empty folders
            For i = 0 To delList.Length - 1
                If Len(delList(i)) > 0 Then
                    DeleteFolder(delList(i))
                    lblTemp.Text = "Deleting empty folders..."
                    lblTemp.Update()
                End If
            Next
            lblTemp.Text = "Ready..."
            lblTemp.Update()


            ' The export button appears only after a run finishes without an exception.
            SimpleButton4.Visible = True
        Catch ex As Exception
            ' Any exception stops the rest of the copying and cleanup. Files already copied or
            ' deleted stay that way.
            MsgBox(ex.Message & vbCrLf & "Please contact the application author at http://www.author.example")
        End Try

    End Sub

    ''' <summary>
    ''' Copies one file if it is older than the cutoff, optionally deletes the original, and logs
    ''' the relative path.
    ''' </summary>
    Public Function CopyFile(ByVal SourceName As String, ByVal DestinationName As String) As Boolean
        ' Only files last written before the chosen date are copied. Less means older.
        If FileDateTime((SourceName)) < DateEdit1.DateTime Then

            FileCopy(SourceName, DestinationName)

            Dim fleAttributes As FileAttributes      'Declare a variable to get the file attributes
            ' Attributes are read from the source, so this must come before the delete below.
            fleAttributes = System.IO.File.GetAttributes(SourceName)   'Get the file attributes of the selected file

            ' From here on any failure is ignored, so a file that cannot be deleted is still
            ' listed and the run goes on.
            On Error Resume Next
            'User would like the file to be deleted after copying if it's not a system or hidden file
            If CheckEdit1.Checked And (fleAttributes And FileAttributes.Hidden) = 0 And (fleAttributes And FileAttributes.System) = 0 Then
                File.Delete(SourceName)
            End If

            ' Strips the source root from the path before logging it. Root "C:\Docs" and file
            ' "C:\Docs\a\b.txt" give "\a\b.txt".
            Dim shortName As String = Replace(SourceName, TextEdit1.Text, "") 'Strip off the root path of the SourceName
            ImageListBoxControl1.Items.Add(shortName, 0)
            ImageListBoxControl1.Update()
        End If

    End Function

    ''' <summary>
    ''' Removes a folder only when it holds no files and no subfolders.
    ''' </summary>
    Public Function DeleteFolder(ByVal FolderNameToDelete As String) As String
        Dim strRV As String  'Declare a variable to return value
        Dim DirInfo As New DirectoryInfo(FolderNameToDelete)


        Dim lNoOfFiles As Integer = 0

        For Each DirInfo In DirInfo.GetDirectories

            lNoOfFiles += 1
            strRV += DirInfo.Name

        Next DirInfo
        Dim MyFInfo As FileInfo
        For Each MyFInfo In DirInfo.GetFiles

            lNoOfFiles += 1
            strRV += DirInfo.Name

        Next MyFInfo

        Try
            ' The folder is removed only when nothing was counted, so the delete is not recursive.
            ' A failure is shown and the caller goes on to the next folder.
            If lNoOfFiles = 0 Then
                System.IO.Directory.Delete(FolderNameToDelete)

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        TextBox1.Text = FolderNameToDelete & " -- " & lNoOfFiles & strRV & "|"

        Return lNoOfFiles
    End Function

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click

        'Export the logs from image listBoxControl1 to an excel file in the selected directory to backup to

        Try
            ' "/" and ":" are not allowed in Windows file names, so they are removed from the
            ' timestamp. A time like 3:04:05 becomes 30405.
            Dim MyExcelFileName As String = TextEdit2.Text & "\" & "ExportLog_" & Replace(Replace(Date.Now, "/", "_"), ":", "") & ".xls"


            ' The log is an HTML table saved with an .xls extension so a spreadsheet program will
            ' open it.
            Dim sw As StreamWriter = New StreamWriter(MyExcelFileName)

            sw.WriteLine("<table border=1 width=""700"">")
            sw.WriteLine("<tr align=center><td bgcolor=#6A88D5><font size=5 face=""Verdana, Arial, Helvetica, sans-serif"" color=#ffffff>Export Log from Backup App</font></td></tr>")
            sw.WriteLine("<tr align=center><td bgcolor=#C7D6F4><font size=3 face=""Verdana, Arial, Helvetica, sans-serif"" color=#ffffff>Date Exported: ")
            sw.WriteLine(Date.Now)
            sw.WriteLine("  ")
            sw.WriteLine("</font></td></tr>")


            Dim intCounter As Int32

            ' One row per logged file, in the order they were copied.
            For intCounter = 0 To ImageListBoxControl1.ItemCount - 1 Step 1
                sw.WriteLine("<tr><td>")
                sw.WriteLine(ImageListBoxControl1.Items(intCounter))
                sw.WriteLine("</td></tr>")
            Next


            sw.WriteLine("</table>")
            sw.Close()


            MsgBox("Excel log File has been exported to " & MyExcelFileName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
