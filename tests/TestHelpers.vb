Imports System.Reflection
Imports GarminApplication.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's own window on a working folder that a test makes, and answers the message
''' boxes and dialogs that the program shows, as a user would.
''' </summary>
Friend Module TestHelpers

    ''' <summary>A new empty working folder.</summary>
    Friend Function NewWorkingFolder() As String
        NewWorkingFolder = Path.Combine(Path.GetTempPath(), "garmin-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(NewWorkingFolder)
    End Function

    ''' <summary>A camera CSV as the database gives it: header, camera rows, the POCKET row.</summary>
    Friend Sub WriteCameraFile(ByVal FilePath As String, ByVal ParamArray Rows() As String)
        File.WriteAllLines(FilePath, {"Longitude,Latitude,Name"}.Concat(Rows).Concat({"0.0000,0.0000,""POCKETGPSWORLD.COM"""}))
    End Sub

    ''' <summary>Starts from no saved settings, saves the working folder and shows frmGarmin, as the
    ''' program starts it.</summary>
    Friend Function StartForm(ByVal Folder As String) As frmGarmin
        ' Mono keeps user.config in <local data>/<company>/<assembly>_<evidence>/.
        Dim LocalData = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        For Each Saved In Directory.GetDirectories(LocalData).SelectMany(Function(Company) Directory.GetDirectories(Company, "GarminApplication.Tests_*"))
            Directory.Delete(Saved, True)
        Next
        MySettings.Default.Reload()
        MySettings.Default.WorkingDirectory = Folder
        MySettings.Default.Save()
        StartForm = MyProject.Forms.frmGarmin
        StartForm.Show()
        Application.DoEvents()
    End Function

    ''' <summary>A script, standing for a program that the window starts, that writes what it is
    ''' handed to Record.</summary>
    Friend Function RecordingScript(ByVal Record As String) As String
        RecordingScript = Record & ".sh"
        File.WriteAllText(RecordingScript, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & Record & ".part"" && mv """ & Record & ".part"" """ & Record & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & RecordingScript & """").WaitForExit()
    End Function

    ''' <summary>What the script wrote to Record, waiting up to five seconds for it.</summary>
    Friend Function Recorded(ByVal Record As String) As String
        For Wait = 1 To 50
            If File.Exists(Record) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return File.ReadAllText(Record)
    End Function

    Friend Function Items(ByVal Box As ListBox) As String()
        Return Box.Items.Cast(Of Object).Select(Function(Item) CStr(Item)).ToArray()
    End Function

    ''' <summary>Raises a control's Click event as a mouse click does.</summary>
    Friend Sub ClickOn(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' While it lives, answers each modal window (message box or dialog) with Answer, after
    ''' OnShown has had its say, and keeps each message box's title and text.
    ''' </summary>
    Friend Class ModalAnswer
        Implements IDisposable

        Public ReadOnly Shown As New List(Of String)
        Public Answer As DialogResult
        Public OnShown As Action(Of Form)
        Private WithEvents Ticker As New Timer With {.Interval = 50}

        Public Sub New(ByVal Answer As DialogResult)
            Me.Answer = Answer
            Ticker.Start()
        End Sub

        Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
            For Each Modal As Form In Application.OpenForms.Cast(Of Form).Where(Function(Open) Open.Modal).ToArray()
                Dim Text As FieldInfo = Modal.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Shown.Add(Modal.Text & ": " & If(Text Is Nothing, "", CStr(Text.GetValue(Modal))))
                If OnShown IsNot Nothing Then OnShown(Modal)
                Modal.DialogResult = Answer
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Ticker.Stop()
        End Sub
    End Class

End Module

''' <summary>A test of the window on a working folder of its own.</summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly Folder As String = NewWorkingFolder()

    ''' <summary>
    ''' Closes the window without its FormClosing handler, which ends the process, and clears the
    ''' speed that CreateGPX keeps from file to file, as a new start of the program does.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        GarminModule.SpeedID = Nothing
        MyProject.Forms.frmGarmin = Nothing
        MyProject.Forms.frmCalculate = Nothing
    End Sub
End Class
