Imports System.Diagnostics
Imports GarminApplication.My

''' <summary>
''' The start (frmGarmin_Load and what it runs), the Distance Checker and New Cameras.
''' </summary>
Public Class StartTests
    Inherits WindowTest

    ''' <summary>
    ''' Start should list the camera file, find the sound and picture that share its base name,
    ''' colour the status and list green and enable Process, all with no messages.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheFolderAndFindsEachCameraFilesSoundAndPicture()
        WriteCameraFile(Path.Combine(Folder, "gatso_Thirty.csv"), "-0.1234,51.5000,""High St@30""")
        ' Empty files are enough for the start to list them.
        File.WriteAllText(Path.Combine(Folder, "gatso_Thirty.wav"), "")
        File.WriteAllText(Path.Combine(Folder, "gatso_Thirty.bmp"), "")

        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)

            Assert.Equal({"gatso_Thirty.csv"}, Items(Form.MainCameraBox))
            Assert.Equal({"gatso_Thirty.wav"}, Items(Form.AudioBox))
            Assert.Equal({"gatso_Thirty.bmp"}, Items(Form.PictureBox))
            Assert.Equal("CSV File(s) Found", Form.StatusCSV.Text)
            Assert.Equal(Drawing.Color.LightGreen, Form.StatusCSV.BackColor)
            Assert.True(Form.MenuProcess.Enabled)
            Assert.Equal(Drawing.Color.LightGreen, Form.MainCameraBox.BackColor)
            Assert.Empty(Answers.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub StartFlagsACameraFileWithoutItsPicture()
        WriteCameraFile(Path.Combine(Folder, "specs_Forty.csv"), "-0.1234,51.5000,""High St@40""")
        ' An .mp3 stands in for the sound, and the single message is about the picture alone.
        File.WriteAllText(Path.Combine(Folder, "specs_Forty.mp3"), "")

        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)

            Dim Message = Assert.Single(Answers.Shown)
            Assert.StartsWith("Missing .BMP File(s) Detected: ", Message)
            Assert.Contains("specs_Forty.csv", Message)
            Assert.Equal(Drawing.Color.LightPink, Form.MainCameraBox.BackColor)
            Assert.Equal(Drawing.Color.LightPink, Form.PictureBox.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub FirstStartOfABuildUpgradesAndFallsBackToMyDocumentsWhenTheFolderIsGone()
        ' PerformedUpgrade set to False makes the load treat this as a first start of the build,
        ' and the stored folder does not exist.
        MySettings.Default.PerformedUpgrade = False
        MySettings.Default.WorkingDirectory = Path.Combine(Folder, "gone")
        ' The settings are saved so that the form's load reads these values from the store.
        MySettings.Default.Save()

        Using Answers As New ModalAnswer(DialogResult.OK)
            ' The default instance is shown directly rather than through StartForm, which is given
            ' a folder.
            Dim Form = MyProject.Forms.frmGarmin
            Form.Show()

            Assert.StartsWith("GarminApplication: Working Folder Not Found", Answers.Shown.First())
            Assert.Equal(MyProject.Computer.FileSystem.SpecialDirectories.MyDocuments, MySettings.Default.WorkingDirectory)
            Assert.True(MySettings.Default.PerformedUpgrade)
            ' Here the status reads User Settings Loaded, unlike the Default text after a reset.
            Assert.Equal("User Settings Loaded", Form.StatusDefaults.Text)
        End Using
    End Sub

    ''' <summary>
    ''' A second plain copy must end on its own, while one started with Development must still be
    ''' running after 5 s.
    ''' </summary>
    <Fact>
    Public Sub ASecondCopyEndsAtOnceUnlessStartedForDevelopment()
        Dim Copies As New List(Of Diagnostics.Process)
        ' Started as the README says: through a copy of Mono named after the program.
        Dim Runtime = Path.Combine(Folder, "GarminApplication")
        File.Copy("/usr/bin/mono-sgen", Runtime)
        Diagnostics.Process.Start("chmod", "+x """ & Runtime & """").WaitForExit()
        Dim StartCopy = Function(Arguments As String)
                            Dim Info As New ProcessStartInfo(Runtime, """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GarminApplication.exe") & """ " & Arguments) With {.UseShellExecute = False}
                            ' Its own settings: the first copy waits on "Working Folder Not Found".
                            Info.EnvironmentVariables("HOME") = Folder
                            ' Each started copy is kept so the Finally block can end any that are
                            ' still running.
                            Copies.Add(Diagnostics.Process.Start(Info))
                            Return Copies.Last()
                        End Function
        Try
            StartCopy("")
            ' Three seconds let the first copy start before the second looks for it.
            Threading.Thread.Sleep(3000)
            Assert.True(StartCopy("").WaitForExit(20000))
            Assert.False(StartCopy("Development").WaitForExit(5000))
        Finally
            For Each Copy In Copies
                If Not Copy.HasExited Then Copy.Kill()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub DistanceCheckerGivesMetresFromSpeedAndSecondsAndSecondsFromMetres()
        Using Answers As New ModalAnswer(DialogResult.OK)
            StartForm(Folder).DistanceCheckerToolStripMenuItem.PerformClick()
        End Using
        Dim Checker = MyProject.Forms.frmCalculate
        ' The menu click shows the checker form, which is read through its default instance.
        Assert.True(Checker.Visible)

        Checker.txtSpeed.Text = "30"
        Checker.txtTime.Text = "10"
        Checker.btnCalculate.PerformClick()
        ' 30 mph is about 13.41 m/s, so 10 s gives 134.1 m, shown as 134.
        Assert.Equal("134", Checker.lblMetres.Text)

        Checker.txtMetres2.Text = "134"
        Checker.txtSpeed2.Text = "30"
        Checker.btnCalculate2.PerformClick()
        ' 134 m at 13.41 m/s is 9.99 s, shown as 10, so this direction rounds rather than drops
        ' the fraction.
        Assert.Equal("10", Checker.lblSeconds2.Text)

        ' A box that holds no number is reported, and the last answer stays.
        Using Answers As New ModalAnswer(DialogResult.OK)
            Checker.txtSpeed.Text = ""
            Checker.btnCalculate.PerformClick()
            Checker.txtSpeed2.Text = "abc"
            Checker.btnCalculate2.PerformClick()
            ' Each bad box gives one Calculate Error message.
            Assert.Equal(2, Answers.Shown.Where(Function(Message) Message.StartsWith("Distance Checker: Calculate Error")).Count())
        End Using
        Assert.Equal("134", Checker.lblMetres.Text)
        Assert.Equal("10", Checker.lblSeconds2.Text)
    End Sub

    <Fact>
    Public Sub NewCamerasWritesOnlyTheCamerasThatThePrevCopyLacks()
        ' The .csv holds two cameras and the .prev one of them, so only Main Rd is new.
        WriteCameraFile(Path.Combine(Folder, "gatso_Thirty.csv"), "-0.1234,51.5000,""High St@30""", "1.2500,52.0000,""Main Rd@30""")
        WriteCameraFile(Path.Combine(Folder, "gatso_Thirty.prev"), "-0.1234,51.5000,""High St@30""")
        WriteCameraFile(Path.Combine(Folder, "redlight.csv"), "0.5000,51.0000,""Junction@30""")
        ' The red light .prev is an exact copy, so that type has nothing new.
        File.Copy(Path.Combine(Folder, "redlight.csv"), Path.Combine(Folder, "redlight.prev"))

        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            Answers.Shown.Clear()
            Form.NewCameras.PerformClick()

            ' The output starts with a header marked by a semicolon, and the camera name loses its
            ' quotes.
            Assert.Equal({";Longitude,Latitude,Name", "1.2500,52.0000,Main Rd@30"}, File.ReadAllLines(Path.Combine(Folder, "New Cameras.txt")))
            ' There is one message, reporting the single new fixed camera.
            Assert.StartsWith("New Fixed Cameras Check: 1 New Fixed Cameras Detected", Assert.Single(Answers.Shown))
            ' Both camera types are still processed and listed.
            Assert.Equal({"Processing - Fixed Cameras", "Processing - Redlight Cameras"}, Items(Form.ProcessStatus))
        End Using
    End Sub

End Class
