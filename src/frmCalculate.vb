''' <summary>
''' Converts between speed in mph, time in seconds and distance in metres with a two-button form,
''' each handler reading its own text boxes and writing one label, with failures shown in a message
''' box.
''' </summary>
Public Class frmCalculate

    ''' <summary>
    ''' For example, 30 mph for 10 s gives 30*1609/3600*10 = 134.08, which Int truncates to 134.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        On Error GoTo Err_Handler
        'Calculate distance from seconds and mph  distance(metres) = mph * 1609/3600  * seconds
        Me.lblMetres.Text = Int(CDbl(txtSpeed.Text) * 1609 / 3600 * CDbl(txtTime.Text))
        Exit Sub
Err_Handler:
        MsgBox("Calculate Error " & Err.Description & " " & Err.Number, MsgBoxStyle.Critical, "Distance Checker")
    End Sub

    ''' <summary>
    ''' For example, 134 m at 30 mph gives 134/30*3600/1609 ≈ 9.99, which Format "00" rounds to
    ''' "10".
    ''' </summary>
    Private Sub btnCalculate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate2.Click
        ' Blank or non-numeric text makes CDbl raise, which jumps to the handler.
        On Error GoTo Err_Handler
        'time (seconds) = distance/ (mph * 1609/3600)
        Me.lblSeconds2.Text = Format(CDbl(txtMetres2.Text) / CDbl(txtSpeed2.Text) * 3600 / 1609, "00")
        Exit Sub
Err_Handler:
        MsgBox("Calculate Error " & Err.Description & " " & Err.Number, MsgBoxStyle.Critical, "Distance Checker")
    End Sub
End Class
