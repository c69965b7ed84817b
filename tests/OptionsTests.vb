Imports System.IO.Compression
Imports GarminApplication.My

''' <summary>
''' The CSV to GPX Options and PGPSW Database Options menus, Help, Quick copy and the Include ticks,
''' through the real window.
''' </summary>
Public Class OptionsTests
    Inherits WindowTest

    ''' <summary>
    ''' Both extract menu items unpack their archive into the working folder, and the window then
    ''' matches pictures and sounds to camera files again; the counts of 25 rest on what the shipped
    ''' archives hold.
    ''' </summary>
    <Fact>
    Public Sub ExtractDefaultImagesAndAudioGiveEachCameraFileAPictureAndASound()
        ' Two camera files give the match check names to pair with the unpacked pictures and
        ' sounds.
        WriteCameraFile(Path.Combine(Folder, "pmobile_Seventy.csv"), "1.2500,52.0000,""Main Rd@70""")
        WriteCameraFile(Path.Combine(Folder, "redlight.csv"), "1.2500,52.0000,""Junction@30""")
        ' The archives lie beside the program; here the program is the test host.
        Dim Shipped = {"CSV Converter Images.zip", "CSV Converter Audio.zip"}
        For Each Archive In Shipped
            ' ConverterOptionsClicked looks for each archive beside the executable, so both are
            ' copied there. Overwrite is set so that a copy left by an earlier run does not make
            ' File.Copy fail.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Archive), Path.Combine(System.Windows.Forms.Application.StartupPath, Archive), True)
        Next
        Try
            Using Answers As New ModalAnswer(DialogResult.OK)
                Dim Form = StartForm(Folder)
                Form.ExtractCSVImages.PerformClick()
                Form.ExtractCSVAudio.PerformClick()
                ' The clicks already run MatchFiles. Clearing Shown first means the final Empty
                ' check covers only this last match.
                Answers.Shown.Clear()
                GarminModule.MatchFiles()

                Assert.Equal(25, Form.PictureBox.Items.Count)
                Assert.Equal(25, Form.AudioBox.Items.Count)
                Assert.Contains("pmobile_Seventy.bmp", Items(Form.PictureBox))
                Assert.Contains("redlight.wav", Items(Form.AudioBox))
                Assert.Empty(Answers.Shown)
            End Using
        Finally
            ' The archives are deleted even when an assertion fails, so later tests do not find
            ' them beside the host.
            For Each Archive In Shipped
                File.Delete(Path.Combine(System.Windows.Forms.Application.StartupPath, Archive))
            Next
        End Try
    End Sub

    ''' <summary>
    ''' The camera-only item should unpack just the .csv and the all item every entry. Each name
    ''' loses its prefix and has its numeric speed spelled out, so 30 becomes Thirty.
    ''' </summary>
    <Theory>
    <InlineData("MenuUnZipCamera", "gatso_Thirty.csv")>
    <InlineData("MenuUnZipAll", "gatso_Thirty.bmp gatso_Thirty.csv gatso_Thirty.wav")>
    Public Sub UnzipTakesTheChosenEntriesAndRenamesThem(ByVal MenuItem As String, ByVal Expected As String)
        ' The download sits in a folder of its own, so the listing of Folder below holds only what
        ' was unpacked.
        Dim Download = Path.Combine(NewWorkingFolder(), "PGPSW_Cameras.zip")
        Using Archive = ZipFile.Open(Download, ZipArchiveMode.Create)
            For Each Entry In {"pocketgps_uk_gatso_30.csv", "pocketgps_uk_gatso_30.bmp", "pocketgps_uk_gatso_30.wav"}
                Using Writer As New StreamWriter(Archive.CreateEntry(Entry).Open())
                    Writer.Write("Longitude,Latitude,Name" & vbCrLf & "1.2500,52.0000,""Main Rd@30""" & vbCrLf & "-1.0000,50.0000,""POCKETGPSWORLD.COM""" & vbCrLf)
                End Using
            Next
        End Using

        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            ' When the open dialog appears, it is handed the zip's path before being answered with
            ' OK.
            Answers.OnShown = Sub(Dialog) Form.OpenFileDialog1.FileName = Download
            ' VB compiles WithEvents controls as non-public properties, so the menu item is found
            ' by name through reflection.
            CType(GetType(frmGarmin).GetProperty(MenuItem, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form), ToolStripMenuItem).PerformClick()

            Assert.Equal(Expected.Split(" "c), Directory.GetFiles(Folder).Select(Function(Name) Path.GetFileName(Name)).OrderBy(Function(Name) Name))
            Assert.Contains("gatso_Thirty.csv", Items(Form.MainCameraBox))
        End Using
    End Sub

    ''' <summary>
    ''' Save stores the typed 12, Load undoes a later edit, and Reset brings back the defaults, here
    ''' 10, while the working folder survives.
    ''' </summary>
    <Fact>
    Public Sub SettingsAreSavedLoadedAndResetToDefaults()
        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            Form.txtGatsoApp201.Text = "12"
            Form.MenuSaveSettings.PerformClick()
            Form.txtGatsoApp201.Text = "99"

            ' The 99 typed after saving is replaced by the stored 12. The other boxes show values
            ' that were never changed, such as 5 and 30.
            Form.MenuLoadSettings.PerformClick()
            Assert.Equal("12", Form.txtGatsoApp201.Text)
            Assert.Equal("5", Form.txtGatsoOver20.Text)
            Assert.Equal("30", Form.txtRedlightDefault1.Text)
            Assert.True(Form.chkSpecs.Checked)

            ' Unticking first shows that Reset also restores tick boxes, through ShowSettings
            ' rereading every binding.
            Form.chkGatso.Checked = False
            Form.MenuResetDefaults.PerformClick()
            Assert.Equal("10", Form.txtGatsoApp201.Text)
            Assert.True(Form.chkGatso.Checked)
            Assert.Equal("Default Settings Loaded", Form.StatusDefaults.Text)
            Assert.Equal(Folder, MySettings.Default.WorkingDirectory)
        End Using
    End Sub

    ''' <summary>
    ''' Yes copies the 7 into every box of the column, and No leaves the default 10 in place.
    ''' </summary>
    <Theory>
    <InlineData(DialogResult.Yes, "7")>
    <InlineData(DialogResult.No, "10")>
    Public Sub ClickingTheApproachHeaderCopiesTheTopGatsoValueDownAfterYes(ByVal Answer As DialogResult, ByVal Expected As String)
        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            Form.txtGatsoApp201.Text = "7"
            Answers.Answer = Answer
            ClickOn(Form.lblApproach)

            For Each Box In {Form.txtGatsoApp701, Form.txtGatsoAppVar1, Form.txtSpecsApp501, Form.txtMobileApp301, Form.txtRedLightApp1}
                Assert.Equal(Expected, Box.Text)
            Next
            ' Only the Approach column is copied, so an over-speed box keeps its default 5.
            Assert.Equal("5", Form.txtGatsoOver70.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAWorkingFolderSavesItAndListsItsFiles()
        Dim Chosen = NewWorkingFolder()
        WriteCameraFile(Path.Combine(Chosen, "mobile_Fifty.csv"))
        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            Answers.OnShown = Sub(Dialog) Form.FolderBrowserDialog1.SelectedPath = Chosen
            Form.GetWorkingDirectory.PerformClick()

            ' Reload rereads the stored settings, so the match shows the chosen folder was saved
            ' and not just set in memory.
            MySettings.Default.Reload()
            Assert.Equal(Chosen, MySettings.Default.WorkingDirectory)
            Assert.Equal({"mobile_Fifty.csv"}, Items(Form.MainCameraBox))
        End Using
    End Sub

    ''' <summary>
    ''' Fresh settings start with adjacent cameras removed and unverified ones excluded. One click
    ''' on each box, both handled by AllowDuplicates_Click and so by CheckStatus, flips both labels.
    ''' </summary>
    <Fact>
    Public Sub TickingAdjacentAndUnverifiedAllowsAndIncludesThem()
        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            Assert.Equal("Removed", Form.lblAdjacent.Text)
            Assert.Equal("Excluded", Form.lblUnverified.Text)

            ClickOn(Form.AllowDuplicates)
            ClickOn(Form.chkUnknown)

            Assert.Equal("Allowed", Form.lblAdjacent.Text)
            Assert.Equal("Included", Form.lblUnverified.Text)
            Assert.Equal("Adjacent Cameras Allowed", Form.StatusDuplicates.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DownloadHandsTheCameraPageToTheBrowser()
        Dim Opened = Path.Combine(Folder, "opened.txt")
        ' BROWSER is set to a script that records what it is given into Opened, and the assertion
        ' below reads that back.
        Environment.SetEnvironmentVariable("BROWSER", RecordingScript(Opened))

        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            Form.MenuWebsite.PerformClick()

            Assert.Equal("http://www.pocketgpsworld.com/modules.php?name=Cameras&referer=SideBar", Recorded(Opened).Trim())
            Assert.Empty(Answers.Shown)

            ' With nothing to open the page, the error is reported and the window stays.
            Dim SearchPath = Environment.GetEnvironmentVariable("PATH")
            ' With PATH holding only the test folder, xdg-open cannot be found and the start
            ' fails.
            Environment.SetEnvironmentVariable("PATH", Folder)
            Try
                Form.MenuWebsite.PerformClick()
            Finally
                Environment.SetEnvironmentVariable("PATH", SearchPath)
            End Try
            ' Exactly one message appears, the link error, and the window has not closed.
            Assert.StartsWith("PGPSW Link Error: Link Module Error", Assert.Single(Answers.Shown))
            Assert.True(Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub HelpHandsThePageToTheHelpViewerOrSaysItIsMissing()
        Dim Viewed = Path.Combine(Folder, "viewed.txt")
        ' The help viewer is pointed at a recording script, so the test can see which page was
        ' handed to it.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", RecordingScript(Viewed))

        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)
            ' ProgramDirectory is joined straight to the page name, hence the trailing slash. The
            ' test folder has no help page, so MenuHelp_Click shows its message, recorded with the
            ' program name as caption.
            GarminModule.ProgramDirectory = Folder & "/"
            Form.MenuHelp.PerformClick()
            Assert.Equal({"GarminApplication: Sorry, Currently unable to locate the help files"}, Answers.Shown)

            ' The host's own directory holds the help page, so this time the page goes to the
            ' viewer.
            GarminModule.ProgramDirectory = AppDomain.CurrentDomain.BaseDirectory & "/"
            Form.MenuHelp.PerformClick()
            Assert.Contains("CSV Converter.htm", Recorded(Viewed))
        End Using
    End Sub

End Class
