' Handles the form's options and tools menu: saving or resetting settings, opening the distance
' tool and the help page, rebuilding camera files, copying a top value down a column of speed
' boxes, and unpacking bundled image or audio archives. The handlers share state through
' My.Settings and form-level fields such as SpeedData, Test, FileName, ZipFileName and the camera
' file numbers, which other form methods also use. After an archive is unpacked into the working
' folder, GetMaximum, CheckStatus and MatchFiles run in that order.
Imports System.IO

Partial Public Class frmGarmin
    Inherits System.Windows.Forms.Form

    Private Sub SaveDefaults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuSaveSettings.Click


        ' Persists the current My.Settings values so they are reloaded at the next start.
        My.Settings.Save()

    End Sub

    Private Sub ResetDefaults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuResetDefaults.Click

        ' Reset puts every setting back to its default but the working folder, which is kept. The
        ' status text then reads DefaultsLoaded from those restored values.
        Dim KeptDirectory As String = My.Settings.WorkingDirectory
        My.Settings.Reset()
        My.Settings.WorkingDirectory = KeptDirectory
        ShowSettings()
        StatusDefaults.Text = My.Settings.DefaultsLoaded & " Settings Loaded"

    End Sub

    ''' <summary>
    ''' Shows the settings just reread in the boxes and ticks bound to them, which Mono's bindings do
    ''' not do by themselves.
    ''' </summary>
    Private Sub ShowSettings()
        ' BindingContext(My.Settings) returns the manager for every control bound to the settings
        ' object, and ReadValue pulls each setting's value back into its control's property.
        For Each SettingBinding As Binding In Me.BindingContext(My.Settings).Bindings
            SettingBinding.ReadValue()
        Next
    End Sub

    Private Sub DistanceCheckerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistanceCheckerToolStripMenuItem.Click

        frmCalculate.Show()
        Exit Sub

    End Sub
    Private Sub NewCameras_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewCameras.Click

        ' The trailing backslash lets the Dir patterns below form paths such as folder\*.csv.
        Dim FolderData As String = My.Settings.WorkingDirectory & "\"

        ' The button is disabled before the checks and is not re-enabled here, even when a check
        ' fails.
        NewCameras.Enabled = False
        NewCameras.BackColor = SystemColors.Control

        ' Closes the three camera file numbers, which Build_Camera_File works with once it runs.
        FileClose(OutputCameraFile, InputCameraFile, PreviousCameraFile)

        ' Dir returns the first matching file name, or an empty string when none match.
        Test = Dir(FolderData & "*.csv", FileAttribute.Normal)

        If Trim(Test) <> "" Then
            ' Test is reused, so the check after this block tests only for a PREV file.
            Test = Dir(FolderData & "*.prev", FileAttribute.Normal)
        Else
            MsgBox("No CSV Files Detected", MsgBoxStyle.Critical, "FileType Not Found")
            Exit Sub
        End If

        If Trim(Test) <> "" Then

            Build_Camera_File()

        Else
            MsgBox("No PREV Files Detected", MsgBoxStyle.Critical, "FileType Not Found")
            Exit Sub
        End If

    End Sub


    Private Sub MenuHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuHelp.Click

        ' Any failure while locating or opening help jumps to LaunchError, which reports it.
        On Error GoTo LaunchError
        ' ProgramDirectory is joined directly to the file name, so it must already end with a
        ' separator.
        If File.Exists(ProgramDirectory & "CSV Converter.htm") Then
            Help.ShowHelp(Me, ProgramDirectory & "CSV Converter.htm")
        Else
            MsgBox("Sorry, Currently unable to locate the help files")
        End If
        Exit Sub

LaunchError:
        MsgBox("Launch Help File Error " & Err.Description & " " & Err.Number, MsgBoxStyle.Critical, "Help File Error")

    End Sub

    ''' <summary>
    ''' Puts CopyThisText into seven boxes. Gathering them in ThisBox lets a single loop set them
    ''' all; indexes 0 to 6 match the seven parameters.
    ''' </summary>
    Private Sub UserSpeed(ByVal CopyThisText As String, ByVal UpdateBox1 As TextBox, ByVal UpdateBox2 As TextBox, ByVal UpdateBox3 As TextBox, ByVal UpdateBox4 As TextBox, ByVal UpdateBox5 As TextBox, ByVal UpdateBox6 As TextBox, ByVal UpdateBox7 As TextBox)
        Dim ThisBox(6) As TextBox
        Dim Fields As Integer

        ThisBox(0) = UpdateBox1
        ThisBox(1) = UpdateBox2
        ThisBox(2) = UpdateBox3
        ThisBox(3) = UpdateBox4
        ThisBox(4) = UpdateBox5
        ThisBox(5) = UpdateBox6
        ThisBox(6) = UpdateBox7

        For Fields = 0 To 6
            ThisBox(Fields).Text = CopyThisText
        Next Fields

    End Sub

    Private Sub ProximityHeaderClicked(ByVal HeaderClicked As Object, ByVal e As EventArgs) Handles lblOverSpeed.Click, lblApproach.Click

        ' HeaderClicked is typed Object, so .Text is resolved at run time, and the label's text
        ' picks the branch.
        Response = MsgBox("Copy top Values down " & HeaderClicked.Text & " Column", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Quick Copy Seconds")
        If Response = vbYes Then
            If HeaderClicked.Text = "Approach" Then
                ' Fills rows 10, 20 through 70 of SpeedData column 2. Val reads leading digits, so
                ' "35 mph" stores 35 and an empty box stores 0.
                For X As Integer = 10 To 70 Step 10
                    SpeedData(X, 2) = Val(txtGatsoApp201.Text)
                Next X

                ' txtGatsoApp201 is only read, because it is not among the target boxes.
                Call UserSpeed(txtGatsoApp201.Text, txtSpecsApp201, txtGatsoApp301, txtGatsoApp401, txtGatsoApp501, txtGatsoApp601, txtGatsoApp701, txtGatsoAppVar1)
                Call UserSpeed(txtGatsoApp201.Text, txtSpecsApp201, txtSpecsApp301, txtSpecsApp401, txtSpecsApp501, txtSpecsApp601, txtSpecsApp701, txtSpecsAppVar1)
                Call UserSpeed(txtGatsoApp201.Text, txtMobileApp201, txtMobileApp301, txtMobileApp401, txtMobileApp501, txtMobileApp601, txtMobileApp701, txtMobileAppVar1)

                txtRedLightApp1.Text = txtGatsoApp201.Text

                My.Settings.Save()

            ElseIf HeaderClicked.Text = "OverSpeed" Then
                ' Same fill as the Approach branch, but into column 3 from the 20 overspeed box.
                For X As Integer = 10 To 70 Step 10
                    SpeedData(X, 3) = Val(txtGatsoOver20.Text)
                Next X

                Call UserSpeed(txtGatsoOver20.Text, txtSpecsOver20, txtGatsoOver30, txtGatsoOver40, txtGatsoOver50, txtGatsoOver60, txtGatsoOver70, txtGatsoOverVar)
                Call UserSpeed(txtGatsoOver20.Text, txtSpecsOver20, txtSpecsOver30, txtSpecsOver40, txtSpecsOver50, txtSpecsOver60, txtSpecsOver70, txtSpecsOverVar)
                Call UserSpeed(txtGatsoOver20.Text, txtMobileOver20, txtMobileOver30, txtMobileOver40, txtMobileOver50, txtMobileOver60, txtMobileOver70, txtMobileOverVar)

                txtRedLightOver.Text = txtGatsoOver20.Text

            End If

        Else
            Exit Sub
        End If

    End Sub

    Private Sub AllowDuplicates_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AllowDuplicates.Click, chkUnknown.Click

        CheckStatus()

    End Sub

    Private Sub ConverterOptionsClicked(ByVal sender As Object, ByVal e As EventArgs) Handles ExtractCSVImages.Click, ExtractCSVAudio.Click

        ' sender.Equals picks the archive by which menu item raised the click.
        If sender.Equals(ExtractCSVImages) Then
            FileName = "CSV Converter Images.zip"
        Else
            FileName = "CSV Converter Audio.zip"
        End If

        ' The archive is looked for in the folder the program started from.
        ZipFileName = Application.StartupPath & "\" & FileName
        TargetDirectory = My.Settings.WorkingDirectory
        If File.Exists(ZipFileName) Then
            ClearScreen()
            GroupBox1.Text = ZipFileName
            TargetDirectory = My.Settings.WorkingDirectory

            ' The shell's CopyHere lets a zip be opened as a folder and unpacked, as in
            ' MenuUnZip_Click.
            Dim app As New Shell32.Shell

            ' CopyHere opens the zip as a shell folder and copies its items into the working
            ' folder.
            app.NameSpace("" & TargetDirectory).CopyHere(app.NameSpace("" & ZipFileName).Items())
            app = Nothing

        End If


        ' These refreshes run whether or not the archive was found.
        GetMaximum()

        CheckStatus()

        MatchFiles()

    End Sub

End Class
