Imports System.IO
Imports System.IO.Path
Imports System.Text
Imports System.Xml


Module GarminModule

    ' Module state shared by the forms and the routines below.
    Public Test As String
    Public SearchDir As String
    Public FileName As String
    Public ZipFileName As String
    Public TargetDirectory As String
    Public ProgramDirectory As String
    Public Loading As Boolean
    Public Response As MsgBoxResult
    ' Alert seconds by road speed (10 to 70): column 2 approach, column 3 over-speed.
    Public SpeedData(70, 3) As Double
    Public FileFormat As String
    Public OrigFileName As String
    Public NewFileName As String
    ''' <summary>
    ''' RenameFiles leaves the speed it detected here; when no speed digits are in the name, the For
    ''' loop still ends with it at 70.
    ''' </summary>
    Public Counter As Integer
    Public OutFile As String
    Public DistanceUnits As String

    ' The GPX document being built and its current elements.
    Public objDoc As XmlDocument
    Public XmlDeclare As XmlDeclaration
    Public RootElement As XmlElement
    Public WptElement As XmlElement
    Public NameElement As XmlElement
    Public ExElement As XmlElement
    Public WptExtension As XmlElement
    Public ProxElement As XmlElement
    Public Attr As XmlAttribute

    ' The camera row being read and its alert distances in metres.
    Public SpeedID As String
    Public CameraID As String
    Public DataElement As String
    Public Longitude As String
    Public Latitude As String
    Public Camera As String
    ''' <summary>
    ''' Both are whole metres written by ProcessCameraData and reset to "0" for each row, which
    ''' CreateGPX reads as no waypoint for that alert.
    ''' </summary>
    Public ApproachProximity As String
    Public OverspeedProximity As String

    ''' <summary>
    ''' Ignored ends up True when the whole current file is skipped, as unverified or because its
    ''' camera type is unchecked, and CreateGPX then writes no GPX for it. CanIgnoreCameraType tells
    ''' the row loop to stop reading at once, and CameraAdded marks that at least one waypoint was
    ''' made for the current row.
    ''' </summary>
    Public Ignored As Boolean
    Public CanIgnoreCameraType As Boolean
    Public CameraAdded As Boolean

    ' RemoveDuplicates holds a whole camera file, header row included, in these arrays.
    Public DupLon(99999) As String
    Public DupLat(99999) As String
    Public DupName(99999) As String
    ''' <summary>
    ''' DupCounter is the number of records read in the first pass, DupCounter2 the record being
    ''' tested in the second pass, and DupCounter3 the later record it is compared with.
    ''' </summary>
    Public DupCounter As Integer
    Public DupCounter2 As Integer
    Public DupCounter3 As Integer
    Public DupFound As Boolean
    ''' <summary>
    ''' Duplicates dropped across all files of one CreateGPX run; Camera_Added adds it back to the
    ''' written count to show the total read.
    ''' </summary>
    Public DuplicateFound As Integer
    ''' <summary>
    ''' The window around the record being tested, 0.001 either side in each axis, with both ends
    ''' excluded.
    ''' </summary>
    Public MinLon As Double
    Public MaxLon As Double
    Public MinLat As Double
    Public MaxLat As Double

    ''' <summary>
    ''' Results of MatchFiles: whether any camera file is listed, and whether every one has a sound
    ''' and a picture. The Missing strings gather the names that lack one, each after a line break.
    ''' </summary>
    Public CSVFound As Boolean
    Public SoundFound As Boolean
    Public PictureFound As Boolean
    Public MissingSoundFile As String
    Public MissingPictureFile As String
    ''' <summary>
    ''' Candidate paths for the camera file being checked: index 0 is the .wav and index 1 the .mp3.
    ''' </summary>
    Public TestSound(1) As String
    Public TestPicture As String

    ' New Cameras count and its file numbers; 1 and 2 are taken by CreateGPX and RemoveDuplicates.
    Public NewCamera As Integer
    Public Const OutputCameraFile As Integer = 3
    Public Const InputCameraFile As Integer = 4
    Public Const PreviousCameraFile As Integer = 5

    ''' <summary>
    ''' True when at least two processes share this program's process name, the current one
    ''' included. UBound of a one-item array is 0, so a second running copy makes it 1.
    ''' </summary>
    Public Function PrevInstance() As Boolean
        If UBound(Process.GetProcessesByName((Process.GetCurrentProcess).ProcessName)) > 0 Then
            PrevInstance = True
        Else
            PrevInstance = False
        End If
    End Function

    ''' <summary>
    ''' Zeroes every counter on the main form and empties the status list before a new run.
    ''' </summary>
    Public Sub ClearScreen()
        With frmGarmin
            .GatsoProcessed.Text = 0
            .Specsprocessed.Text = 0
            .MobileProcessed.Text = 0
            .PMobileProcessed.Text = 0
            .RedLightProcessed.Text = 0
            .TotalProcessed.Text = 0
            .TotalWritten.Text = 0
            .TotalGPXWritten.Text = 0
            .AdjRemoved.Text = 0
            .ProcessStatus.Items.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Each box is cleared by its first pattern and added to by the next, so .csv then .gpx names
    ''' share MainCameraBox and .wav then .mp3 names share AudioBox. Any error, such as a working
    ''' folder that does not exist, is shown and then ends the program.
    ''' </summary>
    Public Sub PopulateListboxes()
        On Error GoTo Proc_Err
        Application.DoEvents()
        ListMyDir(My.Settings.WorkingDirectory, "*.csv", frmGarmin.MainCameraBox, True)
        ListMyDir(My.Settings.WorkingDirectory, "*.gpx", frmGarmin.MainCameraBox, False)
        ListMyDir(My.Settings.WorkingDirectory, "*.wav", frmGarmin.AudioBox, True)
        ListMyDir(My.Settings.WorkingDirectory, "*.mp3", frmGarmin.AudioBox, False)
        ListMyDir(My.Settings.WorkingDirectory, "*.bmp", frmGarmin.PictureBox, True)
        Exit Sub
Proc_Err:
        MsgBox("Populate ListBoxes Error " & Err.Description & " " & Err.Number, vbCritical, "Populate Listboxes Error")
        End

    End Sub

    ''' <summary>
    ''' Lists the bare file names, without path, in Directory that match the wildcard Filetype, in
    ''' the order GetFiles returns them. ClearBox False appends to the items already there. Refresh
    ''' after each add repaints the box while a long folder is read.
    ''' </summary>
    Public Sub ListMyDir(ByVal Directory As String, ByVal Filetype As String, ByVal MyListBox As ListBox, ByVal ClearBox As Boolean)
        Dim FolderInfo As DirectoryInfo
        Dim FileList() As FileInfo
        Dim fInfo As FileInfo

        FolderInfo = New DirectoryInfo(Directory)
        FileList = FolderInfo.GetFiles(Filetype)

        If ClearBox Then MyListBox.Items.Clear()
        For Each fInfo In FileList
            MyListBox.Items.Add(fInfo.Name)
            MyListBox.Refresh()
        Next

    End Sub

    ''' <summary>
    ''' Refreshes the file lists and then sets the form's menus and status labels from them; the
    ''' routines that change files call it after each step so the form follows the folder.
    ''' </summary>
    Public Sub CheckStatus()
        frmGarmin.GroupBox1.Text = "PGPSW Camera Files Directory:  " & My.Settings.WorkingDirectory
        On Error GoTo Proc_Err
        Application.DoEvents()
        PopulateListboxes()
        ' These locals hide the module Counter, so the value RenameFiles left there is not
        ' touched.
        Dim Counter As Integer
        Dim Counter2 As Integer

        With frmGarmin
            ' An empty list disables processing outright; otherwise the loop below decides. The
            ' loop enables processing on the first .csv and exits, and any non-.csv item before
            ' that sets the disabled state. Example: a.gpx then b.csv is disabled by the first
            ' item and enabled by the second, while a list of only .gpx names leaves processing
            ' off.
            If .MainCameraBox.Items.Count = 0 Then
                .MenuProcess.Enabled = False
                .MenuProcess.BackColor = SystemColors.Control
                .StatusCSV.Text = "CSV File(s) Not Found"
                .StatusCSV.BackColor = Color.LightPink
            End If

            If frmGarmin.MainCameraBox.Items.Count = 0 Then
                frmGarmin.MainCameraBox.BackColor = Color.White
            End If
            If frmGarmin.AudioBox.Items.Count = 0 Then
                frmGarmin.AudioBox.BackColor = Color.White
            End If
            If frmGarmin.PictureBox.Items.Count = 0 Then
                frmGarmin.PictureBox.BackColor = Color.White
            End If
            'Check for .CSV file(s), active accordingly
            For Counter = 0 To .MainCameraBox.Items.Count - 1
                Test = UCase(.MainCameraBox.Items(Counter))
                If InStr(Test, ".CSV") > 0 Then
                    .MenuProcess.Enabled = True
                    .MenuProcess.BackColor = Color.LightGreen
                    .StatusCSV.Text = "CSV File(s) Found"
                    .StatusCSV.BackColor = Color.LightGreen
                    Exit For
                Else
                    .MenuProcess.Enabled = False
                    .MenuProcess.BackColor = SystemColors.Control
                    .StatusCSV.Text = "CSV File(s) Not Found"
                    .StatusCSV.BackColor = Color.LightPink
                End If
            Next
            ' The status text mirrors the duplicate checkbox, and CreateGPX reads the same
            ' checkbox to decide whether RemoveDuplicates runs.
            If .AllowDuplicates.Checked Then
                .StatusDuplicates.Text = "Adjacent Cameras Allowed"
                .StatusDuplicates.BackColor = Color.LightGreen

            Else
                .StatusDuplicates.Text = "Adjacent Cameras Removed"
                .StatusDuplicates.BackColor = Color.PeachPuff

            End If

            'Check for .PREV file(s), active accordingly
            Test = Dir(My.Settings.WorkingDirectory & "\" & "*.prev")
            ' The new-camera check needs both a .prev copy and at least one listed .csv to compare
            ' it with; with no .prev at all, NewCameras keeps whatever state it already had.
            If Trim(Test) <> "" Then
                For Counter2 = 0 To .MainCameraBox.Items.Count - 1
                    Test = UCase(.MainCameraBox.Items(Counter2))
                    If InStr(Test, ".CSV") > 0 Then
                        .NewCameras.Enabled = True
                        .NewCameras.BackColor = Color.LightGreen
                        Exit For
                    Else
                        .NewCameras.Enabled = False
                        .NewCameras.BackColor = SystemColors.Control
                    End If
                Next
            End If

            If .AllowDuplicates.Checked Then
                .lblAdjacent.Text = "Allowed"
            Else
                .lblAdjacent.Text = "Removed"
            End If
            If .chkUnknown.Checked Then
                .lblUnverified.Text = "Included"
            Else
                .lblUnverified.Text = "Excluded"
            End If

        End With
        Exit Sub
Proc_Err:
        MsgBox("Check Status Error " & Err.Description & " " & Err.Number, vbCritical, "Status Error")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Attaches hover help to controls on both forms. A new ToolTip is made on each call, and
    ''' InitialDelay is in milliseconds, so tips appear almost at once.
    ''' </summary>
    Public Sub ToolTips()
        On Error GoTo Proc_Err
        Application.DoEvents()
        'Tooltips
        Dim MyTips As New ToolTip

        MyTips.ShowAlways = True

        MyTips.InitialDelay = 5
        MyTips.SetToolTip(frmGarmin.lblSpeed, "Road Speed Column")
        MyTips.SetToolTip(frmGarmin.lblApproach, "Approach Seconds" & vbCrLf & vbCrLf & "Click for Quick Column Copy")
        MyTips.SetToolTip(frmGarmin.lblOverSpeed, "OverSpeed Seconds" & vbCrLf & vbCrLf & "Click for Quick Column Copy")
        MyTips.SetToolTip(frmGarmin.txtGatsoVarDefault1, "Your Default Warning Speed for Variable Cameras")
        MyTips.SetToolTip(frmGarmin.txtMobileVarDefault1, "Your Default Warning Speed for Variable Cameras")
        MyTips.SetToolTip(frmGarmin.MainCameraBox, "Main Camera Files")
        MyTips.SetToolTip(frmGarmin.AudioBox, "Audio Files")
        MyTips.SetToolTip(frmGarmin.PictureBox, "Picture Files")
        MyTips.SetToolTip(frmGarmin.AllowDuplicates, "Select / Deselect Duplicated Cameras")
        MyTips.SetToolTip(frmGarmin.chkUnknown, "Select / Deselect Un-Verified Cameras")
        MyTips.SetToolTip(frmGarmin.chkGatso, "Select / Deselect Gatso Cameras")
        MyTips.SetToolTip(frmGarmin.chkSpecs, "Select / Deselect Specs Cameras")
        MyTips.SetToolTip(frmGarmin.chkMobile, "Select / Deselect Mobile Cameras")
        MyTips.SetToolTip(frmGarmin.chkPMobile, "Select / Deselect PMobile Cameras")
        MyTips.SetToolTip(frmGarmin.chkRedLight, "Select / Deselect Redlight Cameras")
        MyTips.SetToolTip(frmGarmin.lblRead, "Total Cameras Read")
        MyTips.SetToolTip(frmGarmin.lblWritten, "Total Cameras Written" & vbCrLf & vbCrLf & "Adjusted for Duplicates Removed")
        MyTips.SetToolTip(frmGarmin.TotalProcessed, "Total Cameras Read")
        MyTips.SetToolTip(frmGarmin.TotalWritten, "Total Cameras Written" & vbCrLf & vbCrLf & "Adjusted for Duplicates Removed")
        MyTips.SetToolTip(frmGarmin.TotalGPX, "Total Cameras written to GPX files")
        MyTips.SetToolTip(frmGarmin.TotalGPXWritten, "Total Cameras Written to GPX Files" & vbCrLf & vbCrLf & _
                          "Takes into account 1 entry for Approach proximity" & vbCrLf & vbCrLf & "and 1 entry for OverSpeed proximity" & vbCrLf & vbCrLf & "where appropriate")

        'Calculator Tooltips
        MyTips.SetToolTip(frmCalculate.lblSpeed, "Road Speed")
        MyTips.SetToolTip(frmCalculate.lblTime, "Alert Time")

        Exit Sub
Proc_Err:
        MsgBox("Set Tooltips Error " & Err.Description & " " & Err.Number, vbCritical, "Tooltips Error")
        End

    End Sub

    ''' <summary>
    ''' Deletes every .gpx in the working folder plus three named extra files, then refreshes the
    ''' form.
    ''' </summary>
    Public Sub ClearFiles()
        On Error GoTo Proc_Err
        Dim StrFileName As String
        StrFileName = My.Settings.WorkingDirectory & "\"
        Application.DoEvents()
        'Delete Converted GPX Files
        SearchDir = Dir(StrFileName & "*.gpx")
        ' After each delete, Dir is called again with the pattern rather than continued. This
        ' works because the file just removed can no longer be returned, so the loop ends when no
        ' .gpx is left.
        Do While SearchDir <> ""
            File.Delete(StrFileName & SearchDir)
            SearchDir = Dir(StrFileName & "*.gpx")
        Loop

        If File.Exists(StrFileName & "licence.txt") Then File.Delete(StrFileName & "licence.txt")
        If File.Exists(StrFileName & "_need_help.htm") Then File.Delete(StrFileName & "_need_help.htm")
        If File.Exists(StrFileName & "release.txt") Then File.Delete(StrFileName & "release.txt")

        CheckStatus()

        Exit Sub
Proc_Err:
        MsgBox("Error in Clear Files Module: " & Err.Description & " " & Err.Number, vbCritical, "Clear Files")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Strips the fixed 13-character prefix from matching files with extension MyExtension and
    ''' spells out the speed found in the name. Example: the prefix followed by gatso_30.csv becomes
    ''' gatso_Thirty.csv, the spelling CreateGPX looks for.
    ''' </summary>
    Public Sub RenameFiles(ByVal MyExtension As String)
        On Error GoTo Proc_Err
        Dim StrFileName As String
        Dim Speed As Integer
        Application.DoEvents()

        StrFileName = My.Settings.WorkingDirectory & "\"
        FileFormat = "\pocketgps_uk_" & "*" & MyExtension
        OrigFileName = Dir(StrFileName & FileFormat)

        ' Dir restarts its search on each pass; a renamed file no longer starts with the prefix,
        ' so each pass finds a file not yet done.
        Do While OrigFileName <> ""
            If UCase(Left(OrigFileName, 13)) = "POCKETGPS_UK_" Then
                ' The lowest of 20, 30 ... 70 present anywhere in the name wins, so a name holding
                ' both 50 and 30 gets 30 spelled out. Replace then changes every occurrence of
                ' that number.
                For Speed = 20 To 70 Step 10
                    Test = InStr(OrigFileName, Speed)
                    Counter = Speed
                    If Test > 0 Then Exit For
                Next

                NewFileName = Replace(OrigFileName, "pocketgps_uk_", "")

                Select Case Counter
                    Case 20
                        NewFileName = Replace(NewFileName, "20", "Twenty")
                    Case 30
                        NewFileName = Replace(NewFileName, "30", "Thirty")
                    Case 40
                        NewFileName = Replace(NewFileName, "40", "Forty")
                    Case 50
                        NewFileName = Replace(NewFileName, "50", "Fifty")
                    Case 60
                        NewFileName = Replace(NewFileName, "60", "Sixty")
                    Case 70
                        NewFileName = Replace(NewFileName, "70", "Seventy")
                End Select

                'Rename csv files
                If File.Exists(StrFileName & NewFileName) Then File.Delete(StrFileName & NewFileName)
                ' Copy followed by delete acts as a move that replaces any file already under the
                ' new name, since the existing one was deleted just before.
                File.Copy(StrFileName & OrigFileName, StrFileName & NewFileName)
                File.Delete(StrFileName & OrigFileName)

            End If
            OrigFileName = Dir(StrFileName & FileFormat)
        Loop

        CheckStatus()

        Exit Sub
Proc_Err:
        MsgBox("Error in Rename Files Module: " & Err.Description & " " & Err.Number, vbCritical, "Rename Files")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Sets the progress bar maximum to the line count less two of each listed file whose name
    ''' contains a checked camera type, summed. The MOBILE test excludes names containing PMOBILE,
    ''' because that word contains MOBILE too. RemoveDuplicates later lowers the total by one for
    ''' each duplicate dropped. Example: a checked gatso file of 52 lines adds 50.
    ''' </summary>
    Public Sub GetMaximum()
        'This is in order to complete a Progress Bar
        On Error GoTo Proc_Err
        Dim CounterMaxima As Integer
        Dim StrFileName As String

        StrFileName = My.Settings.WorkingDirectory & "\"
        frmGarmin.ProgressBar1.Maximum = 0
        For CounterMaxima = 0 To frmGarmin.MainCameraBox.Items.Count - 1
            Test = UCase(Dir(StrFileName & frmGarmin.MainCameraBox.Items(CounterMaxima)))
            If InStr(UCase(Test), "GATSO") > 0 And frmGarmin.chkGatso.Checked = True Then
                frmGarmin.ProgressBar1.Maximum = frmGarmin.ProgressBar1.Maximum + File.ReadAllLines(StrFileName & Test).Length - 2
            End If
            If InStr(UCase(Test), "SPECS") > 0 And frmGarmin.chkSpecs.Checked = True Then
                frmGarmin.ProgressBar1.Maximum = frmGarmin.ProgressBar1.Maximum + File.ReadAllLines(StrFileName & Test).Length - 2
            End If
            If InStr(UCase(Test), "MOBILE") > 0 And InStr(UCase(Test), "PMOBILE") = 0 And frmGarmin.chkMobile.Checked = True Then
                frmGarmin.ProgressBar1.Maximum = frmGarmin.ProgressBar1.Maximum + File.ReadAllLines(StrFileName & Test).Length - 2
            End If
            If InStr(UCase(Test), "PMOBILE") > 0 And frmGarmin.chkPMobile.Checked = True Then
                frmGarmin.ProgressBar1.Maximum = frmGarmin.ProgressBar1.Maximum + File.ReadAllLines(StrFileName & Test).Length - 2
            End If
            If InStr(UCase(Test), "REDLIGHT") > 0 And frmGarmin.chkRedLight.Checked = True Then
                frmGarmin.ProgressBar1.Maximum = frmGarmin.ProgressBar1.Maximum + File.ReadAllLines(StrFileName & Test).Length - 2
            End If
        Next

        Exit Sub
Proc_Err:
        MsgBox("Error in Get Maximum Module: " & Err.Description & " " & Err.Number, vbCritical, "Get Maximum")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Converts each .csv in the working folder into a .gpx of the same base name, with one or two
    ''' waypoints per camera row, and deletes the .csv afterwards. It relies on module state: objDoc
    ''' and RootElement hold the document for the current file, and FileName holds the full CSV path
    ''' for RemoveDuplicates. SpeedID and CameraID, taken from the file name, select which form
    ''' fields are used.
    ''' </summary>
    Public Sub CreateGPX()

        ' objDoc is the Actual XML Doc header - up to </gpx>
        ' The objDoc has a ROOT Element representing - <gpx...>.  Anything added to the objDoc is inserted in the Root Element
        ' Now the Element (CSV) is Processed
        ' WptElement = Waypoint Element this has the lon and lat Attributes
        ' ExElement - extension Element containing the Waypoint Extension stuff ie the Prox type warnings
        ' So this is all added to the objDoc and Root Element.
        ' Keep a prev file, but overwrite it every time

        On Error GoTo Proc_Err
        ' Reset once per run, so the totals in Camera_Added cover every file processed in this
        ' call.
        DuplicateFound = 0
        Application.DoEvents()
        'Declare Variables Needed
        Dim StrFileName As String
        Dim tPrevFile As String
        'XML Output File

        Dim objWriter As System.Xml.XmlTextWriter

        FileFormat = "\" & "*.csv"
        DistanceUnits = "1609" 'metres per mile

        StrFileName = My.Settings.WorkingDirectory & "\"

        SearchDir = Dir(StrFileName & FileFormat)

        ' Each pass ends by deleting the CSV it read, so calling Dir afresh returns the next
        ' unprocessed file and the loop stops when none are left.
        Do While SearchDir <> ""

            FileName = StrFileName & SearchDir
            OutFile = ChangeExtension(FileName, "gpx")

            tPrevFile = ChangeExtension(FileName, "prev")

            'Copy to a prev file to stop reprocessing until New Camera process is run and add these to main files

            If InStr(UCase(SearchDir), "GATSO") > 0 Or _
             InStr(UCase(SearchDir), "REDLIGHT") > 0 Then

                ' GATSO and REDLIGHT files are copied to .prev before duplicates are removed, so
                ' the copy holds the file as supplied; UpdateNewCameras compares the next download
                ' against it.
                Test = Dir(tPrevFile)
                If Trim(Test) <> "" Then FileSystem.Kill(tPrevFile)
                FileSystem.FileCopy(FileName, tPrevFile)

            End If

            'Start the File writes - do this right at the beginning so not to open / close output file endlessly.
            objDoc = Nothing
            ' A fresh document for each file. The GPX root built next is attached to it only at
            ' the end, after all waypoints are appended.
            objDoc = New XmlDocument
            XmlDeclare = objDoc.CreateXmlDeclaration("1.0", "UTF-8", "no")

            objDoc.AppendChild(XmlDeclare)

            '***********************************************************************
            'Write to File - add Header stuff  - then create the skeleton file.

            RootElement = objDoc.CreateElement("gpx")
            RootElement.SetAttribute("xmlns", "http://www.topografix.com/GPX/1/1")
            RootElement.SetAttribute("creator", "CSV to GPX Creator")
            RootElement.SetAttribute("version", "1.1")
            RootElement.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
            RootElement.SetAttribute("schemaLocation", "http://www.w3.org/2001/XMLSchema-instance", "http://www.topografix.com/GPX/1/1 http://www.topografix.com/GPX/1/1/gpx.xsd")

            ' Starts the root's content with a line break so the first waypoint is written on its
            ' own line.
            RootElement.InsertBefore(RootElement.OwnerDocument.CreateTextNode(vbCrLf), RootElement.FirstChild)

            'Work out the speed of the camera
            If InStr(UCase(SearchDir), "TWENTY") > 0 Then SpeedID = "20"
            ' Later tests override earlier ones, so VAR or TBA anywhere in the name takes
            ' precedence over a spelled-out speed.
            If InStr(UCase(SearchDir), "THIRTY") > 0 Then SpeedID = "30"
            If InStr(UCase(SearchDir), "FORTY") > 0 Then SpeedID = "40"
            If InStr(UCase(SearchDir), "FIFTY") > 0 Then SpeedID = "50"
            If InStr(UCase(SearchDir), "SIXTY") > 0 Then SpeedID = "60"
            If InStr(UCase(SearchDir), "SEVENTY") > 0 Then SpeedID = "70"
            If InStr(UCase(SearchDir), "VAR") > 0 Then SpeedID = "Variable"
            If InStr(UCase(SearchDir), "TBA") > 0 Then SpeedID = "Unverified"

            ' PMOBILE is tested last because a PMOBILE name also contains MOBILE; this order lets
            ' the more specific match win.
            If InStr(UCase(SearchDir), "GATSO") > 0 Then CameraID = "GATSO"
            If InStr(UCase(SearchDir), "SPECS") > 0 Then CameraID = "SPECS"
            If InStr(UCase(SearchDir), "REDLIGHT") > 0 Then CameraID = "REDLIGHT"
            If InStr(UCase(SearchDir), "MOBILE") > 0 Then CameraID = "MOBILE"
            If InStr(UCase(SearchDir), "PMOBILE") > 0 Then CameraID = "PMOBILE"

            Ignored = False
            'Work out if we are going to ignore all "Unverified" camera GPX files.

            If SpeedID = "Unverified" Then  'TBA Cameras
                ' Unverified files are skipped whole unless the unknown box is ticked. Nothing is
                ' read and no GPX is written, but the CSV is still deleted below.
                If Not frmGarmin.chkUnknown.Checked Then
                    Ignored = True
                End If
            End If

            If Not Ignored Then
                ' RemoveDuplicates rewrites the CSV at FileName in place, so it must run before
                ' the file is opened for reading below. Its own checkbox test makes it do nothing
                ' for an unchecked type.
                If Not frmGarmin.AllowDuplicates.Checked Then
                    If CameraID = "GATSO" Then
                        RemoveDuplicates(CameraID, frmGarmin.chkGatso, frmGarmin.ProcessStatus, Color.DarkOrange)
                    End If
                    If CameraID = "SPECS" Then
                        RemoveDuplicates(CameraID, frmGarmin.chkSpecs, frmGarmin.ProcessStatus, Color.Yellow)
                    End If
                    If CameraID = "MOBILE" Then
                        RemoveDuplicates(CameraID, frmGarmin.chkMobile, frmGarmin.ProcessStatus, Color.Purple)
                    End If
                    If CameraID = "PMOBILE" Then
                        RemoveDuplicates(CameraID, frmGarmin.chkPMobile, frmGarmin.ProcessStatus, Color.LightBlue)
                    End If
                    If CameraID = "REDLIGHT" Then
                        RemoveDuplicates(CameraID, frmGarmin.chkRedLight, frmGarmin.ProcessStatus, Color.Red)
                    End If

                End If

                ' File number 1 is free here because RemoveDuplicates closes its numbers 1 and 2
                ' before returning.
                FileOpen(1, StrFileName & SearchDir, OpenMode.Input)
                DataElement = LineInput(1)  'Get headers out of the way and ignore at this stage
                'Now it is time to read a line of data
                Do While Not EOF(1)

                    ' Each row is read as three comma-separated fields; a name containing POCKET
                    ' marks the end of the camera rows and stops the read.
                    Input(1, Longitude)
                    Input(1, Latitude)
                    Input(1, Camera)

                    If InStr(UCase(Camera), "POCKET") > 0 Then
                        Exit Do
                    End If
                    'Start the booleans to reset
                    Ignored = False
                    ApproachProximity = "0"
                    OverspeedProximity = "0"
                    CameraAdded = False
                    Select Case CameraID
                        Case "GATSO"
                            ' An unchecked type stops the read on its first row. CheckOmitted has
                            ' set Ignored, so the partly built document is never written.
                            CheckOmitted("GATSO", SpeedID, frmGarmin.chkGatso)
                            If CanIgnoreCameraType Then Exit Do

                            ' The text after the first @ decides the case. When it does not start
                            ' with a number, including a name with no @, where Mid returns the
                            ' whole name, the variable-speed default and seconds are used.
                            ' Otherwise the last two characters give the speed, which must equal
                            ' one of the speed labels; with no match nothing is computed and no
                            ' waypoint is made. Example: a name ending @30 gives 30 and uses the
                            ' 30 mph seconds.
                            Test = Mid(Camera, InStr(Camera, "@") + 1)
                            If Val(Test) = 0 Then
                                Test = Val(frmGarmin.txtGatsoVarDefault1.Text)
                                ProcessCameraData("GATSO Var", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtGatsoAppVar1.Text), Val(frmGarmin.txtGatsoOverVar.Text))
                            Else
                                Test = Val(Microsoft.VisualBasic.Right(Camera, 2))

                                If Test = Val(frmGarmin.lblGatso20.Text) Then
                                    ProcessCameraData("GATSO 20", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtGatsoApp201.Text), Val(frmGarmin.txtGatsoOver20.Text))
                                End If
                                If Test = Val(frmGarmin.lblGatso30.Text) Then
                                    ProcessCameraData("GATSO 30", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtGatsoApp301.Text), Val(frmGarmin.txtGatsoOver30.Text))
                                End If
                                If Test = Val(frmGarmin.lblGatso40.Text) Then
                                    ProcessCameraData("GATSO 40", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtGatsoApp401.Text), Val(frmGarmin.txtGatsoOver40.Text))
                                End If
                                If Test = Val(frmGarmin.lblGatso50.Text) Then
                                    ProcessCameraData("GATSO 50", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtGatsoApp501.Text), Val(frmGarmin.txtGatsoOver50.Text))
                                End If
                                If Test = Val(frmGarmin.lblGatso60.Text) Then
                                    ProcessCameraData("GATSO 60", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtGatsoApp601.Text), Val(frmGarmin.txtGatsoOver60.Text))
                                End If
                                If Test = Val(frmGarmin.lblGatso70.Text) Then
                                    ProcessCameraData("GATSO 70", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtGatsoApp701.Text), Val(frmGarmin.txtGatsoOver70.Text))
                                End If
                            End If
                        Case "SPECS"
                            CheckOmitted("SPECS", SpeedID, frmGarmin.chkSpecs)
                            If CanIgnoreCameraType Then Exit Do

                            Test = Mid(Camera, InStr(Camera, "@") + 1)
                            If Val(Test) = 0 Then
                                Test = Val(frmGarmin.txtSpecsVarDefault1.Text)
                                ProcessCameraData("SPECS Var", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtSpecsAppVar1.Text), Val(frmGarmin.txtSpecsOverVar.Text))
                            Else
                                Test = Val(Microsoft.VisualBasic.Right(Camera, 2))
                                If Test = Val(frmGarmin.lblSpecs20.Text) Then
                                    ProcessCameraData("SPECS 20", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtSpecsApp201.Text), Val(frmGarmin.txtSpecsOver20.Text))
                                End If
                                If Test = Val(frmGarmin.lblSpecs30.Text) Then
                                    ProcessCameraData("SPECS 30", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtSpecsApp301.Text), Val(frmGarmin.txtSpecsOver30.Text))
                                End If
                                If Test = Val(frmGarmin.lblSpecs40.Text) Then
                                    ProcessCameraData("SPECS 40", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtSpecsApp401.Text), Val(frmGarmin.txtSpecsOver40.Text))
                                End If
                                If Test = Val(frmGarmin.lblSpecs50.Text) Then
                                    ProcessCameraData("SPECS 50", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtSpecsApp501.Text), Val(frmGarmin.txtSpecsOver50.Text))
                                End If
                                If Test = Val(frmGarmin.lblSpecs60.Text) Then
                                    ProcessCameraData("SPECS 60", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtSpecsApp601.Text), Val(frmGarmin.txtSpecsOver60.Text))
                                End If
                                If Test = Val(frmGarmin.lblSpecs70.Text) Then
                                    ProcessCameraData("SPECS 70", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtSpecsApp701.Text), Val(frmGarmin.txtSpecsOver70.Text))
                                End If
                            End If
                        Case "MOBILE"
                            CheckOmitted("MOBILE", SpeedID, frmGarmin.chkMobile)
                            If CanIgnoreCameraType Then Exit Do
                            Test = Mid(Camera, InStr(Camera, "@") + 1)
                            If Val(Test) = 0 Then
                                Test = Val(frmGarmin.txtMobileVarDefault1.Text)
                                ProcessCameraData("MOBILE Var", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileAppVar1.Text), Val(frmGarmin.txtMobileOverVar.Text))
                            Else
                                Test = Val(Microsoft.VisualBasic.Right(Camera, 2))
                                If Test = Val(frmGarmin.lblMobile20.Text) Then
                                    ProcessCameraData("MOBILE 20", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp201.Text), Val(frmGarmin.txtMobileOver20.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile30.Text) Then
                                    ProcessCameraData("MOBILE 30", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp301.Text), Val(frmGarmin.txtMobileOver30.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile40.Text) Then
                                    ProcessCameraData("MOBILE 40", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp401.Text), Val(frmGarmin.txtMobileOver40.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile50.Text) Then
                                    ProcessCameraData("MOBILE 50", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp501.Text), Val(frmGarmin.txtMobileOver50.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile60.Text) Then
                                    ProcessCameraData("MOBILE 60", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp601.Text), Val(frmGarmin.txtMobileOver60.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile70.Text) Then
                                    ProcessCameraData("MOBILE 70", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp701.Text), Val(frmGarmin.txtMobileOver70.Text))
                                End If

                            End If
                        Case "PMOBILE"
                            CheckOmitted("PMOBILE", SpeedID, frmGarmin.chkPMobile)
                            If CanIgnoreCameraType Then Exit Do
                            Test = Mid(Camera, InStr(Camera, "@") + 1)
                            If Val(Test) = 0 Then
                                ' Partial-mobile rows share the mobile default speed and the
                                ' mobile seconds fields.
                                Test = Val(frmGarmin.txtMobileVarDefault1.Text)
                                ProcessCameraData("PMOBILE Var", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileAppVar1.Text), Val(frmGarmin.txtMobileOverVar.Text))
                            Else
                                Test = Val(Microsoft.VisualBasic.Right(Camera, 2))
                                If Test = Val(frmGarmin.lblMobile20.Text) Then
                                    ProcessCameraData("PMOBILE 20", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp201.Text), Val(frmGarmin.txtMobileOver20.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile30.Text) Then
                                    ProcessCameraData("PMOBILE 30", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp301.Text), Val(frmGarmin.txtMobileOver30.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile40.Text) Then
                                    ProcessCameraData("PMOBILE 40", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp401.Text), Val(frmGarmin.txtMobileOver40.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile50.Text) Then
                                    ProcessCameraData("PMOBILE 50", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp501.Text), Val(frmGarmin.txtMobileOver50.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile60.Text) Then
                                    ProcessCameraData("PMOBILE 60", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp601.Text), Val(frmGarmin.txtMobileOver60.Text))
                                End If
                                If Test = Val(frmGarmin.lblMobile70.Text) Then
                                    ProcessCameraData("PMOBILE 70", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtMobileApp701.Text), Val(frmGarmin.txtMobileOver70.Text))
                                End If
                            End If
                        Case "REDLIGHT"
                            CheckOmitted("REDLIGHT", SpeedID, frmGarmin.chkRedLight)
                            If CanIgnoreCameraType Then Exit Do

                            ' A red light speed is kept only when the name has an @ and its last
                            ' two characters end in 0; otherwise the red light default applies.
                            ' Example: @30 keeps 30, while @35 or a name without @ uses the
                            ' default.
                            Test = Val(Microsoft.VisualBasic.Right(Camera, 2))
                            If Microsoft.VisualBasic.Right(Test, 1) <> 0 Or InStr(Camera, "@") = 0 Then
                                Test = Val(frmGarmin.txtRedlightDefault1.Text)
                            End If
                            ProcessCameraData("REDLIGHT", CInt(Test), frmGarmin.ProcessStatus, Val(frmGarmin.txtRedLightApp1.Text), Val(frmGarmin.txtRedLightOver.Text))

                    End Select

                    ' The proximities are strings compared with a number, so this is a numeric
                    ' test, and the "0" left by the reset means that alert is off. The order
                    ' matters because AddProximityWarning edits the shared Camera name. It turns @
                    ' into # for the approach waypoint and back into @ for the over-speed one, so
                    ' with both alerts "Gatso@30" yields "Gatso#30" and then "Gatso@30".
                    If ApproachProximity > 0 Then
                        AddProximityWarning(ApproachProximity, "@", "#")
                    End If
                    If OverspeedProximity > 0 Then
                        AddProximityWarning(OverspeedProximity, "#", "@")
                    End If
                    ' Counted once per camera row, even when two waypoints were written for it.
                    If CameraAdded Then Camera_Added()
                Loop
            End If
            ' Closes the input whether the rows ran out, met the POCKET row or were cut short by
            ' an unchecked type; it also runs for skipped files that were never opened.
            FileClose(1)
            If File.Exists(StrFileName & "temp\" & SearchDir) Then FileSystem.Kill(StrFileName & "temp\" & SearchDir)
            ' Only here is the root attached, so an ignored file leaves no output. The
            ' XmlTextWriter writes the document in UTF-8 to OutFile, replacing any earlier .gpx of
            ' that name.
            If Not Ignored Then
                objDoc.AppendChild(RootElement)
                objWriter = New XmlTextWriter(OutFile, System.Text.Encoding.UTF8)
                objDoc.WriteTo(objWriter)
                objWriter.Close()
            End If
            ' The CSV is deleted in every case, and this deletion is also what moves the Dir loop
            ' on to the next file.
            FileSystem.Kill(StrFileName & SearchDir)

            ' Refreshes the lists so the form shows the CSV gone and the new GPX present.
            CheckStatus()
            SearchDir = Dir(StrFileName & FileFormat)

        Loop

        objDoc = Nothing
        Exit Sub
' Any failure shows the error and ends the program; files already handled earlier in the run stay
' converted and deleted.
Proc_Err:
        MsgBox("Error in Create GPX Module: " & Err.Description & " " & Err.Number, vbCritical, "CreateGPX")
        frmGarmin.Enabled = True
        End
    End Sub

    ''' <summary>
    ''' Reports a camera type whose checkbox is clear and flags the current file as skipped.
    ''' CanIgnoreCameraType is cleared first, so a checked type leaves it False. The status list is
    ''' scrolled so its last ten entries stay in view.
    ''' </summary>
    Public Sub CheckOmitted(ByVal CameraType As String, ByVal CameraSpeed As String, ByVal IsChecked As CheckBox)
        CanIgnoreCameraType = False
        If Not IsChecked.Checked Then
            Ignored = True
            CanIgnoreCameraType = True
            frmGarmin.ProcessStatus.Items.Add(CameraType & " " & CameraSpeed & " Cameras Omitted")
            If frmGarmin.ProcessStatus.Items.Count > 10 Then
                frmGarmin.ProcessStatus.TopIndex = frmGarmin.ProcessStatus.Items.Count - 10
            End If
            frmGarmin.ProcessStatus.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' RoadSpeed is in mph. The seconds arrive as Integer, so Val results from the text
    ''' boxes are rounded to whole seconds on the way in.
    ''' </summary>
    Public Sub ProcessCameraData(ByVal CameraProcess As String, ByVal RoadSpeed As Integer, MyListBox As ListBox, ByVal ApproachSeconds As Integer, ByVal OverSpeedSeconds As Integer)
        ' Works out alert distances in whole metres as speed in metres per second times the
        ' seconds, truncated by Int. Example: 30 mph with 5 approach seconds gives 30*1609/3600*5
        ' = 67.04, so 67. A seconds value of zero or less leaves that proximity as it was before
        ' the call, which CreateGPX has reset to "0".
        Dim MetresPerMile As Integer
        MetresPerMile = 1609


        ' The status list gets one entry per change of camera and speed, not one per row, and the
        ' group caption serves as the record of the last entry. RemoveDuplicates writes a caption
        ' of a different form, so the first row processed after it always logs again.
        If frmGarmin.ProcessingGroup.Text <> "Processing - " & CameraProcess & " " Then
            MyListBox.Items.Add("Processing - " & CameraProcess)
            If MyListBox.Items.Count > 10 Then
                MyListBox.TopIndex = MyListBox.Items.Count - 10
            End If
            'Reset the Label to hold correct value.  Then we can do a Refresh of it to get screen what we are doing
            'The Space at the end of the Textstring is part of the comparison above
            MyListBox.Refresh()
            frmGarmin.ProcessingGroup.Text = "Processing - " & CameraProcess & " "
            frmGarmin.ProcessingGroup.Refresh()
        End If

        If ApproachSeconds > 0 Then
            ApproachProximity = Int(RoadSpeed * MetresPerMile / 3600 * ApproachSeconds)
        End If
        If OverSpeedSeconds > 0 Then
            OverspeedProximity = Int(RoadSpeed * MetresPerMile / 3600 * OverSpeedSeconds)
        End If

    End Sub

    ''' <summary>
    ''' Appends one wpt element to RootElement for the current row. It is named after the shared
    ''' Camera with OldMarker replaced by NewMarker, and it carries Proximity metres in a Proximity
    ''' element inside a WaypointExtension. The edited name is stored back in Camera, so the next
    ''' call starts from it.
    ''' </summary>
    Public Sub AddProximityWarning(ByVal Proximity As String, ByVal OldMarker As String, ByVal NewMarker As String)
        ' Adding 1 to the text is a numeric add on the counter; this counts waypoints, not
        ' cameras.
        frmGarmin.TotalGPXWritten.Text = frmGarmin.TotalGPXWritten.Text + 1 'Update the Graphics Display

        WptElement = objDoc.CreateElement("wpt")

        Attr = objDoc.CreateAttribute("lon")
        Attr.Value = Longitude
        WptElement.Attributes.Append(Attr)

        Attr = objDoc.CreateAttribute("lat")
        Attr.Value = Latitude
        WptElement.Attributes.Append(Attr)
        RootElement.AppendChild(WptElement)

        ' The waypoint was just appended, so NextSibling is Nothing and InsertBefore places the
        ' line break after it, at the end of the root.
        WptElement.ParentNode.InsertBefore(WptElement.OwnerDocument.CreateTextNode(vbCrLf), WptElement.NextSibling)
        'Puts a carriage return after each WPT.

        'Camera icons
        Camera = Replace(Camera, "@0", "@70") 'Make everthing speed the one that can't possibly be so it doesn't adjust this.

        ' Every OldMarker in the name is replaced, not just the first one.
        Camera = Replace(Camera, OldMarker, NewMarker)
        NameElement = objDoc.CreateElement("name")
        NameElement.InnerText = Camera
        WptElement.AppendChild(NameElement)

        ExElement = objDoc.CreateElement("extensions")
        WptElement.AppendChild(ExElement)

        WptExtension = objDoc.CreateElement("WaypointExtension")
        ' Each waypoint's extension block declares its own namespace and schema location through
        ' these attributes.
        WptExtension.SetAttribute("xmlns", "http://www.garmin.com/xmlschemas/GpxExtensions/v2")
        WptExtension.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
        WptExtension.SetAttribute("schemaLocation", "http://www.w3.org/2001/XMLSchema-instance", "http://www.garmin.com/xmlschemas/GpxExtensions/v2 http://www.garmin.com/xmlschemas/GpxExtensions/v2/GpxExtensionsv2.xsd")
        ExElement.AppendChild(WptExtension)

        ProxElement = objDoc.CreateElement("Proximity")
        ProxElement.InnerText = Proximity
        WptExtension.AppendChild(ProxElement)
        ' Tells CreateGPX that Camera_Added must run for this row.
        CameraAdded = True
    End Sub

    ''' <summary>
    ''' Rewrites the CSV at the module's FileName without adjacent cameras, when the type's checkbox
    ''' is ticked. A record is dropped if any later record lies strictly within 0.001 of it in both
    ''' longitude and latitude, so only the last of a close group is kept. Example: 1.2500,51.5000
    ''' followed by 1.2505,51.5004 drops the first and writes the second. Any record whose name
    ''' field is exactly Name is copied through unchanged.
    ''' </summary>
    Public Sub RemoveDuplicates(ByVal CameraProcess As String, ByVal IsChecked As CheckBox, ByVal MyListBox As ListBox, ByVal Colour As Color)

        On Error GoTo Proc_Err
        If IsChecked.Checked Then
            ' Fixed file numbers 1 and 2; both are closed before returning so CreateGPX can reopen
            ' number 1.
            Dim filenum1 As Integer = 1
            Dim filenum2 As Integer = 2
            Dim StrFileName As String

            StrFileName = My.Settings.WorkingDirectory & "\"
            'Remove Duplicates
            Application.DoEvents()

            If IsChecked.Checked Then
                frmGarmin.ProgressBar1.ForeColor = Colour
                'This is so that we don't keep resetting the process type each time a Duplicate file is run (rather than skipped)
                If frmGarmin.ProcessingGroup.Text <> "Processing - " & CameraProcess & " Duplicates " & SpeedID Then
                    MyListBox.Items.Add("Processing - " & CameraProcess & " Duplicates " & Microsoft.VisualBasic.Left(SpeedID, 3))
                    If MyListBox.Items.Count > 10 Then
                        MyListBox.TopIndex = MyListBox.Items.Count - 10
                    End If
                    'Reset the Label to hold correct value.  Then we can do a Refresh of it to get screen what we are doing
                    MyListBox.Refresh()
                    frmGarmin.ProcessingGroup.Text = "Processing - " & CameraProcess & " Duplicates " & SpeedID
                    frmGarmin.ProcessingGroup.Refresh()
                End If
            End If

            DupCounter = 0
            DupCounter2 = 0
            DupCounter3 = 0

            ' The first pass loads every record, header included, so each record can later be
            ' compared with all that follow it. The arrays hold at most 100000 records, and a
            ' longer file raises an error that the handler reports before ending the program.
            FileOpen(filenum1, FileName, OpenMode.Input)
            'Construct an Array of all parts of FileName
            While Not EOF(filenum1)
                Input(filenum1, DataElement)
                DupLon(DupCounter) = DataElement
                Input(filenum1, DataElement)
                DupLat(DupCounter) = DataElement
                Input(filenum1, DataElement)
                DupName(DupCounter) = DataElement
                DupCounter += 1
            End While
            FileClose(filenum1)

            FileOpen(filenum1, FileName, OpenMode.Input)
            FileOpen(filenum2, StrFileName & "temp.tmp", OpenMode.Output)

            ' The second pass reads the same file again into the same indexes, so the values match
            ' the first pass and records are written out in file order.
            While Not EOF(filenum1)
                Input(filenum1, DataElement)
                DupLon(DupCounter2) = DataElement
                Input(filenum1, DataElement)
                DupLat(DupCounter2) = DataElement
                Input(filenum1, DataElement)
                DupName(DupCounter2) = DataElement

                If DupName(DupCounter2) = "Name" Then
                    PrintLine(filenum2, DupLon(DupCounter2) & "," & DupLat(DupCounter2) & "," & DupName(DupCounter2))
                Else
                    'Now Modify the Longitude to see if it falls between 2 markers
                    'Reqires Searching through all rows to see if we have any "duplicates".
                    'Create 2 new variables MinLon and MaxLon which are +/-0.001 from centre point.
                    ' On both sides of Greenwich the window is lon ± 0.001, open at both ends:
                    ' 1.2500 gives 1.2490 to 1.2510, and -0.1234 gives -0.1244 to -0.1224.
                    MinLon = DupLon(DupCounter2) - 0.001
                    MaxLon = DupLon(DupCounter2) + 0.001
                    MinLat = DupLat(DupCounter2) - 0.001
                    MaxLat = DupLat(DupCounter2) + 0.001

                    DupFound = False
                    ' Only later records are scanned, so the last record has an empty range and is
                    ' always written. The comparisons set text against numbers, so they are
                    ' numeric.
                    For DupCounter3 = DupCounter2 + 1 To DupCounter - 1
                        If DupLon(DupCounter3) > MinLon And DupLon(DupCounter3) < MaxLon _
                        And (DupLat(DupCounter3) > MinLat And DupLat(DupCounter3) < MaxLat) Then
                            'This will check if Longitude within 0.002 of another and if the Latitude also matches
                            'consider this as a duplicate.

                            DupFound = True
                            ' Each dropped record also lowers the progress maximum, never below
                            ' zero, so the bar can still reach its end.
                            If frmGarmin.ProgressBar1.Maximum > 0 Then
                                frmGarmin.ProgressBar1.Maximum = frmGarmin.ProgressBar1.Maximum - 1
                            End If
                            DuplicateFound = DuplicateFound + 1
                            Exit For
                            'If there has been a match, then there is no point in continuiing to check, so break out of this For
                        End If
                    Next
                    If Not DupFound Then
                        PrintLine(filenum2, DupLon(DupCounter2) & "," & DupLat(DupCounter2) & "," & DupName(DupCounter2))
                        'This allows all headers and non-duplicates to be written to a temp file
                        'we will then overwrite the original files with these ones, thereby deleting all the duplicates
                    End If
                End If
                DupCounter2 = DupCounter2 + 1
            End While

            ' Closes both numbers in one call, then replaces the original: the CSV is deleted, the
            ' temp file is copied into its place, and the temp file is removed.
            FileClose(filenum1, filenum2)
            Kill(FileName)
            File.Copy(StrFileName & "temp.tmp", FileName)
            File.Delete(StrFileName & "temp.tmp")
        End If
        Exit Sub
Proc_Err:
        MsgBox("Error in Remove Duplicates Module: " & Err.Description & " " & Err.Number, vbCritical, "Remove Duplicates")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Updates the per-type and overall counters for one camera and advances the progress bar by
    ''' one, stopping at its maximum.
    ''' </summary>
    Public Sub Camera_Added()
        'This is in order to set the Progress Bar
        On Error GoTo Proc_Err
        Application.DoEvents()
        'Update the Graphics Display Correctly
        Select Case CameraID
            Case "GATSO"
                frmGarmin.GatsoProcessed.Text = frmGarmin.GatsoProcessed.Text + 1
                frmGarmin.GatsoProcessed.Refresh()
            Case "SPECS"
                frmGarmin.Specsprocessed.Text = frmGarmin.Specsprocessed.Text + 1
                frmGarmin.Specsprocessed.Refresh()
            Case "MOBILE"
                frmGarmin.MobileProcessed.Text = frmGarmin.MobileProcessed.Text + 1
                frmGarmin.MobileProcessed.Refresh()
            Case "PMOBILE"
                frmGarmin.PMobileProcessed.Text = frmGarmin.PMobileProcessed.Text + 1
                frmGarmin.PMobileProcessed.Refresh()
            Case "REDLIGHT"
                frmGarmin.RedLightProcessed.Text = frmGarmin.RedLightProcessed.Text + 1
                frmGarmin.RedLightProcessed.Refresh()
        End Select
        frmGarmin.TotalWritten.Text = frmGarmin.TotalWritten.Text + 1
        frmGarmin.TotalWritten.Refresh()
        ' The read count is the written count plus dropped duplicates, so the removed box always
        ' shows DuplicateFound. Example: 40 written and 3 dropped shows 43 read and 3 removed.
        frmGarmin.TotalProcessed.Text = frmGarmin.TotalWritten.Text + DuplicateFound
        frmGarmin.TotalProcessed.Refresh()
        frmGarmin.AdjRemoved.Text = frmGarmin.TotalProcessed.Text - frmGarmin.TotalWritten.Text
        If frmGarmin.ProgressBar1.Value < frmGarmin.ProgressBar1.Maximum Then
            frmGarmin.ProgressBar1.Value = frmGarmin.ProgressBar1.Value + 1
        End If
        Exit Sub
Proc_Err:
        MsgBox("Error in Add Camera Module: " & Err.Description & " " & Err.Number, vbCritical, "Add Camera Error")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Checks each listed .csv or .gpx for a sound file (.wav or .mp3) and a .bmp with the same
    ''' base name in the working folder, then colours the lists and names any file that lacks one.
    ''' </summary>
    Public Sub MatchFiles()
        'Lats Longs is SPEED _ and the Files are LONGLAT.
        On Error GoTo Proc_Err
        PictureFound = True
        SoundFound = True
        CSVFound = False
        MissingSoundFile = ""
        MissingPictureFile = ""

        Dim FileCounter As Integer
        With frmGarmin
            For FileCounter = 0 To .MainCameraBox.Items.Count - 1
                Test = My.Settings.WorkingDirectory & "\" & .MainCameraBox.Items(FileCounter)
                ' The files are looked up under the name as listed; only the extension test ignores
                ' case.
                If UCase(Microsoft.VisualBasic.Right(Test, 4)) = ".CSV" Or UCase(Microsoft.VisualBasic.Right(Test, 4)) = ".GPX" Then
                    CSVFound = True
                    ' ChangeExtension swaps only the last extension, so gatso_Thirty.csv is
                    ' checked as gatso_Thirty.wav.
                    TestSound(0) = ChangeExtension(Test, ".wav")
                    TestSound(1) = ChangeExtension(Test, ".mp3")
                    TestPicture = ChangeExtension(Test, ".bmp")

                    ' Either sound format is enough; a file counts as missing its sound only when
                    ' neither exists.
                    If Dir(TestSound(0)) = "" And Dir(TestSound(1)) = "" Then
                        SoundFound = False
                        MissingSoundFile = MissingSoundFile & vbCrLf & .MainCameraBox.Items(FileCounter)
                    End If
                    If Dir(TestPicture) = "" Then
                        PictureFound = False
                        MissingPictureFile = MissingPictureFile & vbCrLf & .MainCameraBox.Items(FileCounter)
                    End If
                End If
            Next

            ' The sound and picture results are applied in turn, so the picture block sets the
            ' camera list's colour last.
            If Not SoundFound Then
                .MainCameraBox.BackColor = Color.LightPink
                .AudioBox.BackColor = Color.LightPink
                MsgBox("The following camera file(s) have no matching Sound file" & vbCrLf & vbCrLf & MissingSoundFile, vbInformation, "Missing .MP3 or .WAV File(s) Detected")
            Else
                If CSVFound Then
                    .MainCameraBox.BackColor = Color.LightGreen
                End If
                If .AudioBox.Items.Count > 0 Then
                    .AudioBox.BackColor = Color.LightGreen
                End If
            End If

            If Not PictureFound Then
                .MainCameraBox.BackColor = Color.LightPink
                .PictureBox.BackColor = Color.LightPink
                MsgBox("The following camera file(s) have no matching Picture file" & vbCrLf & vbCrLf & _
                       MissingPictureFile, vbInformation, "Missing .BMP File(s) Detected")
            Else
                If CSVFound Then
                    .MainCameraBox.BackColor = Color.LightGreen
                End If
                If .PictureBox.Items.Count > 0 Then
                    .PictureBox.BackColor = Color.LightGreen
                End If
            End If
        End With
        Exit Sub
Proc_Err:
        MsgBox(" End Match Files Module " & Err.Description & " " & Err.Number, vbCritical, "Match Files")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Writes the fixed and red light cameras that are new since the last conversion into New
    ''' Cameras.txt, replacing that file on each run, and reports how many were found.
    ''' </summary>
    Public Sub Build_Camera_File()

        'Reads the fixed and redlight Camera CSV Files
        'New cameras are written to a New Cameras file which can then be re-added to the main files once
        'the new file is checked
        On Error GoTo Proc_Err
        Dim StrFileName As String
        StrFileName = My.Settings.WorkingDirectory & "\"

        ' File numbers 3 to 5 are closed first so that none is still open when FileOpen uses it.
        FileSystem.FileClose(OutputCameraFile, InputCameraFile, PreviousCameraFile)

        FileSystem.FileOpen(OutputCameraFile, StrFileName & "New Cameras.txt", OpenMode.Output)
        ' The header line starts with ;, and every row after it has the longitude,latitude,name
        ' form that ReadCameras builds.
        PrintLine(OutputCameraFile, ";Longitude,Latitude,Name")
        NewCamera = 0

        ' One pass for each pattern; each pass goes through every file that matches it.
        UpdateNewCameras("gatso*.csv", "Fixed")
        UpdateNewCameras("redlight*.csv", "Redlight")

        FileSystem.FileClose(OutputCameraFile, InputCameraFile, PreviousCameraFile)

        MsgBox(NewCamera & " New Fixed Cameras Detected and Logged" & _
            vbCrLf & vbCrLf & "New Cameras File saved as:" & vbCrLf & vbCrLf & _
            StrFileName & "New Cameras.txt", vbInformation, "New Fixed Cameras Check")

        Exit Sub
Proc_Err:
        MsgBox(" Build Camera File Module " & Err.Description & " " & Err.Number, vbCritical, "New Cameras")
        frmGarmin.Enabled = True
        End

    End Sub

    ''' <summary>
    ''' Writes each camera row of the working folder's files matching Pattern that the .prev of the
    ''' same name lacks (every row, where there is no .prev) to OutputCameraFile, counting it in
    ''' NewCamera.
    ''' </summary>
    Public Sub UpdateNewCameras(ByVal Pattern As String, ByVal CameraKind As String)
        Dim PreviousCameras As List(Of String)

        frmGarmin.ProcessStatus.Items.Add("Processing - " & CameraKind & " Cameras")
        frmGarmin.ProcessStatus.Refresh()
        ' Directory.GetFiles returns full paths, so the .prev path is the same file with its
        ' extension changed. The .prev is read completely and closed before the current file is
        ' opened.
        For Each CameraFile As String In Directory.GetFiles(My.Settings.WorkingDirectory, Pattern)
            PreviousCameras = ReadCameras(PreviousCameraFile, ChangeExtension(CameraFile, "prev"))
            For Each CameraRow As String In ReadCameras(InputCameraFile, CameraFile)
                ' Rows match only as identical text, so a camera whose coordinates or name changed
                ' in any way counts as new, and a row repeated in the current file is written each
                ' time. Contains scans the whole previous list for every row.
                If Not PreviousCameras.Contains(CameraRow) Then
                    PrintLine(OutputCameraFile, CameraRow)
                    NewCamera += 1
                End If
            Next
            ' Lets the form repaint between files.
            Application.DoEvents()
        Next

    End Sub

    ''' <summary>
    ''' The camera rows of a camera file as "longitude,latitude,name", read as CreateGPX reads them:
    ''' the header skipped, the POCKET row ending the file. None when the file does not exist.
    ''' </summary>
    Private Function ReadCameras(ByVal FileNumber As Integer, ByVal CameraFile As String) As List(Of String)
        ' The list starts empty, so a missing file gives an empty list and every row of the
        ' current file counts as new.
        ReadCameras = New List(Of String)
        If Not File.Exists(CameraFile) Then Exit Function
        FileOpen(FileNumber, CameraFile, OpenMode.Input)
        ' The header line is skipped whole. The module fields Longitude, Latitude and Camera are
        ' overwritten by each row read here.
        DataElement = LineInput(FileNumber)
        Do While Not EOF(FileNumber)
            Input(FileNumber, Longitude)
            Input(FileNumber, Latitude)
            Input(FileNumber, Camera)
            ' Stops at the POCKET row as CreateGPX does, so that row and anything after it are
            ' left out.
            If InStr(UCase(Camera), "POCKET") > 0 Then Exit Do
            ReadCameras.Add(Longitude & "," & Latitude & "," & Camera)
        Loop
        FileClose(FileNumber)
    End Function

End Module
