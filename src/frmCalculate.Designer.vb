<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculate))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.lblMetresInfo = New System.Windows.Forms.Label
        Me.lblMetres = New System.Windows.Forms.Label
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.txtSpeed = New System.Windows.Forms.TextBox
        Me.lblDistance = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblSpeed = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnCalculate2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblSeconds2 = New System.Windows.Forms.Label
        Me.txtMetres2 = New System.Windows.Forms.TextBox
        Me.txtSpeed2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnCalculate)
        Me.GroupBox1.Controls.Add(Me.lblMetresInfo)
        Me.GroupBox1.Controls.Add(Me.lblMetres)
        Me.GroupBox1.Controls.Add(Me.txtTime)
        Me.GroupBox1.Controls.Add(Me.txtSpeed)
        Me.GroupBox1.Controls.Add(Me.lblDistance)
        Me.GroupBox1.Controls.Add(Me.lblTime)
        Me.GroupBox1.Controls.Add(Me.lblSpeed)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 110)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Calculate Warning Distances"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(97, 80)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(94, 22)
        Me.btnCalculate.TabIndex = 10
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'lblMetresInfo
        '
        Me.lblMetresInfo.AutoSize = True
        Me.lblMetresInfo.BackColor = System.Drawing.Color.LightPink
        Me.lblMetresInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMetresInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetresInfo.Location = New System.Drawing.Point(215, 54)
        Me.lblMetresInfo.MinimumSize = New System.Drawing.Size(59, 20)
        Me.lblMetresInfo.Name = "lblMetresInfo"
        Me.lblMetresInfo.Size = New System.Drawing.Size(59, 20)
        Me.lblMetresInfo.TabIndex = 9
        Me.lblMetresInfo.Text = "Metres"
        Me.lblMetresInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMetres
        '
        Me.lblMetres.AutoSize = True
        Me.lblMetres.BackColor = System.Drawing.Color.LavenderBlush
        Me.lblMetres.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMetres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetres.Location = New System.Drawing.Point(159, 54)
        Me.lblMetres.MinimumSize = New System.Drawing.Size(50, 20)
        Me.lblMetres.Name = "lblMetres"
        Me.lblMetres.Size = New System.Drawing.Size(50, 20)
        Me.lblMetres.TabIndex = 8
        Me.lblMetres.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTime
        '
        Me.txtTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.Location = New System.Drawing.Point(97, 53)
        Me.txtTime.MaxLength = 2
        Me.txtTime.MinimumSize = New System.Drawing.Size(4, 18)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(42, 21)
        Me.txtTime.TabIndex = 2
        Me.txtTime.Text = "00"
        Me.txtTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpeed
        '
        Me.txtSpeed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpeed.Location = New System.Drawing.Point(21, 53)
        Me.txtSpeed.MaxLength = 2
        Me.txtSpeed.MinimumSize = New System.Drawing.Size(4, 18)
        Me.txtSpeed.Name = "txtSpeed"
        Me.txtSpeed.Size = New System.Drawing.Size(42, 21)
        Me.txtSpeed.TabIndex = 1
        Me.txtSpeed.Text = "00"
        Me.txtSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDistance
        '
        Me.lblDistance.AutoSize = True
        Me.lblDistance.BackColor = System.Drawing.Color.LightPink
        Me.lblDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance.Location = New System.Drawing.Point(159, 20)
        Me.lblDistance.MinimumSize = New System.Drawing.Size(115, 20)
        Me.lblDistance.Name = "lblDistance"
        Me.lblDistance.Size = New System.Drawing.Size(115, 20)
        Me.lblDistance.TabIndex = 5
        Me.lblDistance.Text = "Alert Distance"
        Me.lblDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(83, 20)
        Me.lblTime.MinimumSize = New System.Drawing.Size(70, 20)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(70, 20)
        Me.lblTime.TabIndex = 4
        Me.lblTime.Text = "Seconds"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpeed
        '
        Me.lblSpeed.AutoSize = True
        Me.lblSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.Location = New System.Drawing.Point(7, 20)
        Me.lblSpeed.MinimumSize = New System.Drawing.Size(70, 20)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(70, 20)
        Me.lblSpeed.TabIndex = 3
        Me.lblSpeed.Text = "Speed"
        Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnCalculate2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.lblSeconds2)
        Me.GroupBox2.Controls.Add(Me.txtMetres2)
        Me.GroupBox2.Controls.Add(Me.txtSpeed2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 110)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Calculate Warning Distances"
        '
        'btnCalculate2
        '
        Me.btnCalculate2.Location = New System.Drawing.Point(97, 80)
        Me.btnCalculate2.Name = "btnCalculate2"
        Me.btnCalculate2.Size = New System.Drawing.Size(94, 22)
        Me.btnCalculate2.TabIndex = 10
        Me.btnCalculate2.Text = "Calculate"
        Me.btnCalculate2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightPink
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(215, 54)
        Me.Label1.MinimumSize = New System.Drawing.Size(52, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Seconds"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeconds2
        '
        Me.lblSeconds2.AutoSize = True
        Me.lblSeconds2.BackColor = System.Drawing.Color.LavenderBlush
        Me.lblSeconds2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeconds2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeconds2.Location = New System.Drawing.Point(159, 54)
        Me.lblSeconds2.MinimumSize = New System.Drawing.Size(50, 20)
        Me.lblSeconds2.Name = "lblSeconds2"
        Me.lblSeconds2.Size = New System.Drawing.Size(50, 20)
        Me.lblSeconds2.TabIndex = 8
        Me.lblSeconds2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMetres2
        '
        Me.txtMetres2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMetres2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetres2.Location = New System.Drawing.Point(97, 53)
        Me.txtMetres2.MaxLength = 4
        Me.txtMetres2.MinimumSize = New System.Drawing.Size(4, 18)
        Me.txtMetres2.Name = "txtMetres2"
        Me.txtMetres2.Size = New System.Drawing.Size(42, 21)
        Me.txtMetres2.TabIndex = 2
        Me.txtMetres2.Text = "00"
        Me.txtMetres2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpeed2
        '
        Me.txtSpeed2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSpeed2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpeed2.Location = New System.Drawing.Point(21, 53)
        Me.txtSpeed2.MaxLength = 2
        Me.txtSpeed2.MinimumSize = New System.Drawing.Size(4, 18)
        Me.txtSpeed2.Name = "txtSpeed2"
        Me.txtSpeed2.Size = New System.Drawing.Size(42, 21)
        Me.txtSpeed2.TabIndex = 1
        Me.txtSpeed2.Text = "00"
        Me.txtSpeed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.LightPink
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(159, 20)
        Me.Label3.MinimumSize = New System.Drawing.Size(115, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Alert Time"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(83, 20)
        Me.Label4.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Metres"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 20)
        Me.Label5.MinimumSize = New System.Drawing.Size(70, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Speed"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCalculate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 233)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalculate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Calculate Warnings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDistance As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents txtSpeed As System.Windows.Forms.TextBox
    Friend WithEvents lblMetresInfo As System.Windows.Forms.Label
    Friend WithEvents lblMetres As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCalculate2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSeconds2 As System.Windows.Forms.Label
    Friend WithEvents txtMetres2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpeed2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
