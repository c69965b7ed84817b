Imports System.Xml
Imports GarminApplication.My

''' <summary>
''' Process (MenuProcess_Click, CreateGPX and what it calls) and the rules it rests on, and
''' RenameFiles.
''' </summary>
Public Class ProcessTests
    Inherits WindowTest

    ''' <summary>Each waypoint of a GPX as "lon lat name proximity".</summary>
    Private Function Waypoints(ByVal GpxName As String) As String()
        Dim Gpx As New XmlDocument
        Gpx.Load(Path.Combine(Folder, GpxName))
        ' Longitude and latitude stay as the attribute text, so 51.5000 compares with its trailing
        ' zeros; Proximity is the first such element under the waypoint.
        Return Gpx.GetElementsByTagName("wpt").Cast(Of XmlElement).Select(Function(Wpt) _
            Wpt.GetAttribute("lon") & " " & Wpt.GetAttribute("lat") & " " & Wpt.Item("name").InnerText & " " & Wpt.GetElementsByTagName("Proximity")(0).InnerText).ToArray()
    End Function

    ''' <summary>Starts the window on the folder, lets Prepare set it up, then runs Process.</summary>
    Private Function Process(Optional ByVal Prepare As Action(Of frmGarmin) = Nothing) As frmGarmin
        ' Prepare runs before Shown is cleared, so messages from set-up do not count, and the form
        ' is returned through the function's own name.
        Using Answers As New ModalAnswer(DialogResult.OK)
            Process = StartForm(Folder)
            If Prepare IsNot Nothing Then Prepare(Process)
            Answers.Shown.Clear()
            Process.MenuProcess.PerformClick()
            Assert.Contains(Answers.Shown, Function(Message) Message.StartsWith("Processing Complete: GPX Files Created"))
        End Using
    End Function

    <Fact>
    Public Sub ProcessTurnsEachCsvIntoAGpxWithApproachAndOverSpeedWaypoints()
        WriteCameraFile(Path.Combine(Folder, "gatso_Thirty.csv"), "-0.1234,51.5000,""High St@30""")
        WriteCameraFile(Path.Combine(Folder, "redlight.csv"), "0.5000,51.0000,""Junction@30""")

        ' The default seconds are 10 for approach and 5 for over-speed. 30 mph is about 13.41 m/s,
        ' giving 134.1 m and 67.1 m, written as 134 and 67.
        Dim Form = Process()

        ' 30 mph for 10 s (approach) is 134 m, for 5 s (over-speed) 67 m.
        Assert.Equal({"-0.1234 51.5000 High St#30 134", "-0.1234 51.5000 High St@30 67"}, Waypoints("gatso_Thirty.gpx"))
        ' The approach waypoint's name has # in place of @.
        Assert.Equal({"0.5000 51.0000 Junction#30 134", "0.5000 51.0000 Junction@30 67"}, Waypoints("redlight.gpx"))
        ' Every .csv is gone afterwards, and a .prev of the same name exists for each.
        Assert.Empty(Directory.GetFiles(Folder, "*.csv"))
        Assert.True(File.Exists(Path.Combine(Folder, "gatso_Thirty.prev")))
        Assert.True(File.Exists(Path.Combine(Folder, "redlight.prev")))
        Assert.Equal("1", Form.GatsoProcessed.Text)
        Assert.Equal("1", Form.RedLightProcessed.Text)
        ' Two cameras are written, with four waypoints in all: one approach and one over-speed
        ' each.
        Assert.Equal("2", Form.TotalWritten.Text)
        Assert.Equal("4", Form.TotalGPXWritten.Text)
        ' The processed date is stored in settings as today's date text.
        Assert.Equal(CStr(Today), MySettings.Default.lblProcessedDate)
        Assert.Equal({"gatso_Thirty.gpx", "redlight.gpx"}, Items(Form.MainCameraBox).OrderBy(Function(Name) Name))
    End Sub

    <Theory>
    <InlineData(False, "-0.12345 51.50002 Lane@30 67", "1")>
    <InlineData(True, "-0.1234 51.5000 High St@30 67|-0.12345 51.50002 Lane@30 67", "0")>
    Public Sub AdjacentCamerasAreRemovedOnBothSidesOfGreenwichUnlessAllowed(ByVal Allowed As Boolean, ByVal Expected As String, ByVal Removed As String)
        ' Each pair lies about 4 m apart, one pair west of Greenwich at negative longitude and one
        ' east of it.
        WriteCameraFile(Path.Combine(Folder, "gatso_Thirty.csv"), "-0.1234,51.5000,""High St@30""", "-0.12345,51.50002,""Lane@30""")
        WriteCameraFile(Path.Combine(Folder, "specs_Thirty.csv"), "1.2500,52.0000,""Main Rd@30""", "1.25005,52.00002,""Bridge@30""")

        Dim Form = Process(Sub(Window) Window.AllowDuplicates.Checked = Allowed)

        ' Without Allowed, only Lane's over-speed waypoint stays from the west pair; with it, both
        ' stay.
        Assert.Equal(Expected.Split("|"c), Waypoints("gatso_Thirty.gpx").Where(Function(Point) Point.EndsWith(" 67")))
        Assert.Equal(If(Allowed, 2, 1), Waypoints("specs_Thirty.gpx").Count(Function(Point) Point.EndsWith(" 67")))
        ' One camera is removed per file and there are two files, so AdjRemoved reads 2 or 0.
        Assert.Equal(CStr(2 * CInt(Removed)), Form.AdjRemoved.Text)
    End Sub

    <Fact>
    Public Sub AnUntickedCameraTypeIsOmitted()
        WriteCameraFile(Path.Combine(Folder, "specs_Thirty.csv"), "1.2500,52.0000,""Main Rd@30""")

        Dim Form = Process(Sub(Window) Window.chkSpecs.Checked = False)

        ' The omitted type is named in the status list, no .gpx is made, and the .csv is still
        ' taken away.
        Assert.Contains("SPECS 30 Cameras Omitted", Items(Form.ProcessStatus))
        Assert.False(File.Exists(Path.Combine(Folder, "specs_Thirty.gpx")))
        Assert.False(File.Exists(Path.Combine(Folder, "specs_Thirty.csv")))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub AnUnverifiedFileIsSkippedUnlessIncluded(ByVal Included As Boolean)
        WriteCameraFile(Path.Combine(Folder, "gatso_TBA.csv"), "1.2500,52.0000,""Main Rd@30""")

        ' A TBA speed marks the file unverified. The .gpx exists only when chkUnknown is ticked,
        ' and the .csv goes either way.
        Process(Sub(Window) Window.chkUnknown.Checked = Included)

        Assert.Equal(Included, File.Exists(Path.Combine(Folder, "gatso_TBA.gpx")))
        Assert.False(File.Exists(Path.Combine(Folder, "gatso_TBA.csv")))
    End Sub

    ''' <summary>
    ''' A variable camera takes the default speed box (40 mph: 178 m), and so does a red light
    ''' speed not ending in 0 (the red light default, 20 mph: 89 m).
    ''' </summary>
    <Theory>
    <InlineData("gatso_Variable.csv", "Lane@0", "Lane#70 178")>
    <InlineData("redlight.csv", "Junction@35", "Junction#35 89")>
    Public Sub CamerasWithoutAFixedSpeedTakeTheDefaultSpeed(ByVal CsvName As String, ByVal Camera As String, ByVal Approach As String)
        WriteCameraFile(Path.Combine(Folder, CsvName), "1.2500,52.0000,""" & Camera & """")

        ' 40 mph is about 17.88 m/s, so 10 s gives 178.8 m, shown as 178, and 20 mph gives 89.4 m,
        ' shown as 89: the fraction is dropped. The variable camera's approach name carries 70.
        Process(Sub(Window)
                    Window.txtGatsoVarDefault1.Text = "40"
                    Window.txtRedlightDefault1.Text = "20"
                End Sub)

        ' First gives the approach waypoint, as the order in the first test shows.
        Assert.Equal("1.2500 52.0000 " & Approach, Waypoints(Path.ChangeExtension(CsvName, "gpx")).First())
    End Sub

    <Fact>
    Public Sub RenameSpellsOutTheSpeedAndDropsThePrefix()
        WriteCameraFile(Path.Combine(Folder, "pocketgps_uk_gatso_30.csv"))
        WriteCameraFile(Path.Combine(Folder, "pocketgps_uk_redlight.csv"))
        Using Answers As New ModalAnswer(DialogResult.OK)
            Dim Form = StartForm(Folder)

            ' RenameFiles is called on the module directly, and the list box is expected to follow
            ' the renames too.
            GarminModule.RenameFiles(".csv")

            Assert.Equal({"gatso_Thirty.csv", "redlight.csv"}, Directory.GetFiles(Folder).Select(Function(Name) Path.GetFileName(Name)).OrderBy(Function(Name) Name))
            Assert.Equal({"gatso_Thirty.csv", "redlight.csv"}, Items(Form.MainCameraBox).OrderBy(Function(Name) Name))
        End Using
    End Sub

End Class
