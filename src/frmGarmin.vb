' Form that drives a convert-and-load workflow: on load it migrates saved user settings once,
' makes sure the working folder exists, then refreshes its status and file lists. Menu handlers
' let the user pick the working folder, extract files from a chosen zip archive into it, and
' regenerate .gpx output there. Shared state lives in My.Settings (WorkingDirectory,
' PerformedUpgrade, DefaultsLoaded) and in module-level values such as Loading, ZipFileName,
' TargetDirectory and SearchDir. Handlers that change the folder contents end by calling
' CheckStatus and MatchFiles. Errors go to On Error handlers, and in load and unzip the handler
' shows a message and then ends the program.
Partial Public Class frmGarmin
    Inherits System.Windows.Forms.Form

    Private Sub frmGarmin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Err_Handler
        ' Unless the command line is exactly "Development", the program ends at once when
        ' PrevInstance returns True.
        If Command() <> "Development" Then If PrevInstance() = True Then End
        ' Upgrade copies values from the previous settings store, and the PerformedUpgrade flag
        ' keeps this to a single run per store. DefaultsLoaded is set to "User" so the status
        ' strip reports user settings.
        If My.Settings.PerformedUpgrade = False Then
            My.Settings.Upgrade()
            My.Settings.PerformedUpgrade = True
            My.Settings.DefaultsLoaded = "User"
        End If
        ' Loading is True for the whole setup sequence and is cleared only after every step below
        ' has succeeded.
        Loading = True
        ProgramDirectory = Application.StartupPath & "\"
        ProgressBar1.Value = 0
        On Error GoTo Err_Handler
        GroupBox1.Text = "PGPSW Camera Files Directory:  " & My.Settings.WorkingDirectory
        ' If the saved folder no longer exists, the setting falls back to My Documents so later
        ' Dir and file calls get a real path.
        If My.Computer.FileSystem.DirectoryExists(My.Settings.WorkingDirectory) = False Then
            MsgBox("Working Folder Not Found" & Chr(13) & "Setting to " & My.Computer.FileSystem.SpecialDirectories.MyDocuments)
            My.Settings.WorkingDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If
        ClearScreen()
        CheckStatus()
        MatchFiles()
        ToolTips()
        StatusDefaults.Text = (My.Settings.DefaultsLoaded) & " Settings Loaded"
        StatusDefaults.BackColor = Color.LightGreen
        Me.txtGatsoApp201.Select()
        Me.Text = "  CSV to GPX Converter            Version: " & Application.ProductVersion
        Loading = False
        Exit Sub
Err_Handler:
        MsgBox("Form Load Error: " & Err.Description & " " & Err.Number, MsgBoxStyle.Critical, "Form Load")
        Me.Enabled = True
        End
    End Sub
    ''' <summary>
    ''' Saving here persists every setting changed during the session, and End then stops the whole
    ''' application rather than only this form.
    ''' </summary>
    Private Sub frmGarmin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        End
    End Sub
    Private Sub GetWorkingDirectory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetWorkingDirectory.Click
        FolderBrowserDialog1.Description = "Set Working Directory for Data Extraction"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.SelectedPath = My.Settings.WorkingDirectory
        ' The dialog result is not checked, so on Cancel SelectedPath keeps the preset current
        ' folder and the setting is written back unchanged.
        FolderBrowserDialog1.ShowDialog()
        My.Settings.WorkingDirectory = FolderBrowserDialog1.SelectedPath
        GroupBox1.Text = "PGPSW Camera Files Directory:  " & My.Settings.WorkingDirectory
        ' PerformClick runs the save-settings menu handler exactly as a user click would.
        MenuSaveSettings.PerformClick()
        Loading = True
        CheckStatus()
        MatchFiles()
    End Sub
    Private Sub MenuWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuWebsite.Click
        On Error GoTo Err_Handler
        ' Process.Start hands the address to the default browser, and any failure is reported by
        ' the handler below.
        Process.Start("http://www.pocketgpsworld.com/modules.php?name=Cameras&referer=SideBar")
        CheckStatus()
        Exit Sub
Err_Handler:
        MsgBox("Link Module Error " & Err.Description & " " & Err.Number, MsgBoxStyle.Critical, "PGPSW Link Error")
    End Sub
    Private Sub MenuUnZip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuUnZipAll.Click, MenuUnZipImage.Click, MenuUnZipCamera.Click, MenuUnZipAudio.Click
        On Error GoTo Err_Handler
        Dim FileExtension As String

        OpenFileDialog1.DefaultExt = "zip"
        OpenFileDialog1.Filter = "PGPSW Speed Cameras|PGPSW*.zip"
        OpenFileDialog1.InitialDirectory = My.Settings.WorkingDirectory
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        ZipFileName = OpenFileDialog1.FileName
        ' One handler serves four menu items, and sender selects the extension to extract. The
        ' all-files item falls through to "all".
        If sender.Equals(MenuUnZipAudio) Then
            FileExtension = "wav"
        ElseIf sender.Equals(MenuUnZipCamera) Then
            FileExtension = "csv"
        ElseIf sender.Equals(MenuUnZipImage) Then
            FileExtension = "bmp"
        Else
            FileExtension = "all"
        End If
        If ZipFileName <> "" Then
            ClearScreen()
            GroupBox1.Text = ZipFileName
            TargetDirectory = My.Settings.WorkingDirectory
            Dim i As Integer
            Dim fname As Object
            Dim sh As New Shell32.Shell
            If FileExtension <> "all" Then
                ' Shell32 exposes the zip as a folder, and each item whose path contains the
                ' extension text anywhere is copied. For example, "cams.csv" matches "csv".
                For i = 0 To sh.NameSpace("" & ZipFileName & "").Items.Count - 1
                    fname = sh.NameSpace("" & ZipFileName & "").Items.Item(i).Path
                    If InStr(fname, FileExtension) > 0 Then
                        sh.NameSpace("" & TargetDirectory & "").CopyHere(sh.NameSpace("" & ZipFileName & "").Items.Item(i))
                    End If
                Next
            Else
                ' For "all", every item is copied with a single CopyHere call.
                sh.NameSpace("" & TargetDirectory & "").CopyHere(sh.NameSpace("" & ZipFileName & "").Items)
            End If
            sh = Nothing
        End If
        ' Renaming, recounting and refreshing also run when the dialog was cancelled and
        ' ZipFileName is empty.
        RenameFiles(".csv")
        RenameFiles(".bmp")
        RenameFiles(".wav")
        GetMaximum()
        CheckStatus()
        MatchFiles()
        Exit Sub
Err_Handler:
        MsgBox("UnZip " & Err.Description & " " & Err.Number, MsgBoxStyle.Critical, "UnZip")
        Me.Enabled = True
        End
    End Sub
    Private Sub MenuProcess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuProcess.Click
        On Error GoTo Err_Handler
        ' The form and menus stay disabled for the run, and both the normal path and the error
        ' handler turn them back on.
        Me.Enabled = False
        MenuStrip1.Enabled = False
        MenuProcess.Enabled = False
        MenuProcess.BackColor = System.Drawing.SystemColors.Control
        Dim Destination As String
        Dim i As Integer
        ' FileClose releases these file numbers in case they are still open from an earlier run,
        ' before the output files are cleared and rewritten.
        FileClose(OutputCameraFile, InputCameraFile, PreviousCameraFile)
        Cursor.Current = Cursors.WaitCursor
        ProgressBar1.Value = 0
        GetMaximum()
        ClearFiles()
        Destination = My.Settings.WorkingDirectory & "\"
        ' Each call to Dir with the pattern starts a new search. Because each found file is
        ' deleted, repeating the call returns the next remaining .gpx until Dir returns "".
        SearchDir = Dir(Destination & "*.gpx", vbNormal)
        Do While SearchDir <> ""
            Kill(Destination & SearchDir)
            SearchDir = Dir(Destination & "*.gpx", vbNormal)
        Loop
        CreateGPX()
        MatchFiles()
        Cursor.Current = Cursors.Default
        ' MenuProcess is enabled only if some entry from index 1 onward contains ".CSV" after
        ' upper-casing. For example, the list {"header", "a.csv"} enables it.
        For i = 1 To MainCameraBox.Items.Count - 1
            Test = UCase(MainCameraBox.Items(i))
            If InStr(Test, ".CSV") > 0 Then
                MenuProcess.Enabled = True
                Exit For
            Else
                MenuProcess.Enabled = False
            End If
        Next
        ProgressBar1.Value = ProgressBar1.Maximum
        ProgressBar1.ForeColor = MainCameraBox.BackColor
        ProgressBar1.Refresh()
        ProcessingGroup.Text = "Processing - Complete"
        ProcessingGroup.Refresh()
        MsgBox("GPX Files Created" & vbCrLf & vbCrLf & "Use the Garmin POI Loader" & vbCrLf & vbCrLf & "to create and load the *.GPI file", MsgBoxStyle.Information, "Processing Complete")
        MenuStrip1.Enabled = True
        Me.Enabled = True
        lblProcessedDate.Text = Today
        lblProcessedTime.Text = TimeOfDay

        Exit Sub
Err_Handler:
        MsgBox("Processing Error " & Err.Description & " " & Err.Number, MsgBoxStyle.Critical, "Processing")
        Cursor.Current = Cursors.Default
        MenuStrip1.Enabled = True
        MenuProcess.Enabled = True
        Me.Enabled = True
    End Sub

    Private Sub LoadDefaults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLoadSettings.Click
        ' Reload drops unsaved changes and rereads the stored settings before ShowSettings
        ' displays them.
        My.Settings.Reload()
        ShowSettings()
    End Sub

End Class
