<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMonitor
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMonitor))
        Me.Button_Exit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelRpm = New System.Windows.Forms.Label
        Me.LabelIgnAngle = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelRevLimit = New System.Windows.Forms.Label
        Me.LabelShiftLight = New System.Windows.Forms.Label
        Me.Labe10 = New System.Windows.Forms.Label
        Me.LabelPowerJet1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelIgnMap = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.QuickShiftIn = New System.Windows.Forms.Button
        Me.BurnOutRevLimitIn = New System.Windows.Forms.Button
        Me.LaunchRevLimitIn = New System.Windows.Forms.Button
        Me.Pickup3In = New System.Windows.Forms.Button
        Me.Pickup2In = New System.Windows.Forms.Button
        Me.Pickup1In = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LabelGSO = New System.Windows.Forms.Label
        Me.LabelGear = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Exit
        '
        Me.Button_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Exit.Location = New System.Drawing.Point(285, 188)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(88, 23)
        Me.Button_Exit.TabIndex = 45
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "RPM:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(63, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "IGNITION:"
        '
        'LabelRpm
        '
        Me.LabelRpm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelRpm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRpm.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRpm.ForeColor = System.Drawing.Color.Blue
        Me.LabelRpm.Location = New System.Drawing.Point(162, 35)
        Me.LabelRpm.Name = "LabelRpm"
        Me.LabelRpm.Size = New System.Drawing.Size(80, 30)
        Me.LabelRpm.TabIndex = 49
        Me.LabelRpm.Text = "0"
        Me.LabelRpm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelIgnAngle
        '
        Me.LabelIgnAngle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelIgnAngle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelIgnAngle.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelIgnAngle.ForeColor = System.Drawing.Color.Blue
        Me.LabelIgnAngle.Location = New System.Drawing.Point(162, 65)
        Me.LabelIgnAngle.Name = "LabelIgnAngle"
        Me.LabelIgnAngle.Size = New System.Drawing.Size(80, 30)
        Me.LabelIgnAngle.TabIndex = 52
        Me.LabelIgnAngle.Text = "0"
        Me.LabelIgnAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(248, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "[deg]"
        '
        'LabelRevLimit
        '
        Me.LabelRevLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRevLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelRevLimit.ForeColor = System.Drawing.Color.Red
        Me.LabelRevLimit.Location = New System.Drawing.Point(285, 43)
        Me.LabelRevLimit.Name = "LabelRevLimit"
        Me.LabelRevLimit.Size = New System.Drawing.Size(85, 22)
        Me.LabelRevLimit.TabIndex = 62
        Me.LabelRevLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelShiftLight
        '
        Me.LabelShiftLight.BackColor = System.Drawing.Color.Khaki
        Me.LabelShiftLight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelShiftLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelShiftLight.ForeColor = System.Drawing.Color.Black
        Me.LabelShiftLight.Location = New System.Drawing.Point(162, 175)
        Me.LabelShiftLight.Name = "LabelShiftLight"
        Me.LabelShiftLight.Size = New System.Drawing.Size(60, 22)
        Me.LabelShiftLight.TabIndex = 65
        Me.LabelShiftLight.Text = "--"
        Me.LabelShiftLight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labe10
        '
        Me.Labe10.AutoSize = True
        Me.Labe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Labe10.Location = New System.Drawing.Point(81, 179)
        Me.Labe10.Name = "Labe10"
        Me.Labe10.Size = New System.Drawing.Size(75, 16)
        Me.Labe10.TabIndex = 64
        Me.Labe10.Text = "Shift light:"
        '
        'LabelPowerJet1
        '
        Me.LabelPowerJet1.BackColor = System.Drawing.Color.Khaki
        Me.LabelPowerJet1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPowerJet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPowerJet1.ForeColor = System.Drawing.Color.Black
        Me.LabelPowerJet1.Location = New System.Drawing.Point(162, 131)
        Me.LabelPowerJet1.Name = "LabelPowerJet1"
        Me.LabelPowerJet1.Size = New System.Drawing.Size(60, 22)
        Me.LabelPowerJet1.TabIndex = 68
        Me.LabelPowerJet1.Text = "--"
        Me.LabelPowerJet1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(76, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "Power Jet:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(85, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 16)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Ign. map:"
        '
        'LabelIgnMap
        '
        Me.LabelIgnMap.BackColor = System.Drawing.Color.Khaki
        Me.LabelIgnMap.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelIgnMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelIgnMap.ForeColor = System.Drawing.Color.Black
        Me.LabelIgnMap.Location = New System.Drawing.Point(162, 109)
        Me.LabelIgnMap.Name = "LabelIgnMap"
        Me.LabelIgnMap.Size = New System.Drawing.Size(60, 22)
        Me.LabelIgnMap.TabIndex = 59
        Me.LabelIgnMap.Text = "--"
        Me.LabelIgnMap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.QuickShiftIn)
        Me.GroupBox1.Controls.Add(Me.BurnOutRevLimitIn)
        Me.GroupBox1.Controls.Add(Me.LaunchRevLimitIn)
        Me.GroupBox1.Controls.Add(Me.Pickup3In)
        Me.GroupBox1.Controls.Add(Me.Pickup2In)
        Me.GroupBox1.Controls.Add(Me.Pickup1In)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(29, 239)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(341, 88)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input Test"
        '
        'QuickShiftIn
        '
        Me.QuickShiftIn.BackColor = System.Drawing.Color.Black
        Me.QuickShiftIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QuickShiftIn.Location = New System.Drawing.Point(161, 59)
        Me.QuickShiftIn.Name = "QuickShiftIn"
        Me.QuickShiftIn.Size = New System.Drawing.Size(12, 12)
        Me.QuickShiftIn.TabIndex = 75
        Me.QuickShiftIn.UseVisualStyleBackColor = False
        '
        'BurnOutRevLimitIn
        '
        Me.BurnOutRevLimitIn.BackColor = System.Drawing.Color.Black
        Me.BurnOutRevLimitIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BurnOutRevLimitIn.Location = New System.Drawing.Point(161, 43)
        Me.BurnOutRevLimitIn.Name = "BurnOutRevLimitIn"
        Me.BurnOutRevLimitIn.Size = New System.Drawing.Size(12, 12)
        Me.BurnOutRevLimitIn.TabIndex = 74
        Me.BurnOutRevLimitIn.UseVisualStyleBackColor = False
        '
        'LaunchRevLimitIn
        '
        Me.LaunchRevLimitIn.BackColor = System.Drawing.Color.Black
        Me.LaunchRevLimitIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaunchRevLimitIn.Location = New System.Drawing.Point(161, 27)
        Me.LaunchRevLimitIn.Name = "LaunchRevLimitIn"
        Me.LaunchRevLimitIn.Size = New System.Drawing.Size(12, 12)
        Me.LaunchRevLimitIn.TabIndex = 72
        Me.LaunchRevLimitIn.UseVisualStyleBackColor = False
        '
        'Pickup3In
        '
        Me.Pickup3In.BackColor = System.Drawing.Color.Black
        Me.Pickup3In.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pickup3In.Location = New System.Drawing.Point(17, 59)
        Me.Pickup3In.Name = "Pickup3In"
        Me.Pickup3In.Size = New System.Drawing.Size(12, 12)
        Me.Pickup3In.TabIndex = 73
        Me.Pickup3In.UseVisualStyleBackColor = False
        Me.Pickup3In.Visible = False
        '
        'Pickup2In
        '
        Me.Pickup2In.BackColor = System.Drawing.Color.Black
        Me.Pickup2In.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pickup2In.Location = New System.Drawing.Point(17, 43)
        Me.Pickup2In.Name = "Pickup2In"
        Me.Pickup2In.Size = New System.Drawing.Size(12, 12)
        Me.Pickup2In.TabIndex = 72
        Me.Pickup2In.UseVisualStyleBackColor = False
        '
        'Pickup1In
        '
        Me.Pickup1In.BackColor = System.Drawing.Color.Black
        Me.Pickup1In.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pickup1In.Location = New System.Drawing.Point(17, 27)
        Me.Pickup1In.Name = "Pickup1In"
        Me.Pickup1In.Size = New System.Drawing.Size(12, 12)
        Me.Pickup1In.TabIndex = 71
        Me.Pickup1In.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(179, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 16)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "Burn Out Rev Limit"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(179, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 16)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Launch Rev Limit"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(179, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 16)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "Quick Shift"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 16)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Pickup 3"
        Me.Label7.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(35, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 16)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Pickup 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 16)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Pickup 1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 157)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(142, 16)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Gear Select Output:"
        '
        'LabelGSO
        '
        Me.LabelGSO.BackColor = System.Drawing.Color.Khaki
        Me.LabelGSO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGSO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelGSO.ForeColor = System.Drawing.Color.Black
        Me.LabelGSO.Location = New System.Drawing.Point(162, 153)
        Me.LabelGSO.Name = "LabelGSO"
        Me.LabelGSO.Size = New System.Drawing.Size(60, 22)
        Me.LabelGSO.TabIndex = 71
        Me.LabelGSO.Text = "--"
        Me.LabelGSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelGear
        '
        Me.LabelGear.BackColor = System.Drawing.Color.Khaki
        Me.LabelGear.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelGear.ForeColor = System.Drawing.Color.Black
        Me.LabelGear.Location = New System.Drawing.Point(162, 197)
        Me.LabelGear.Name = "LabelGear"
        Me.LabelGear.Size = New System.Drawing.Size(60, 22)
        Me.LabelGear.TabIndex = 74
        Me.LabelGear.Text = "--"
        Me.LabelGear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(110, 201)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 16)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Gear:"
        '
        'FormMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 341)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelGear)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LabelGSO)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LabelPowerJet1)
        Me.Controls.Add(Me.LabelShiftLight)
        Me.Controls.Add(Me.Labe10)
        Me.Controls.Add(Me.LabelRevLimit)
        Me.Controls.Add(Me.LabelIgnMap)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelIgnAngle)
        Me.Controls.Add(Me.LabelRpm)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_Exit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormMonitor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Monitor - JALVEZO Performance Ignition Systems"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelRpm As System.Windows.Forms.Label
    Friend WithEvents LabelIgnAngle As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelRevLimit As System.Windows.Forms.Label
    Friend WithEvents LabelShiftLight As System.Windows.Forms.Label
    Friend WithEvents Labe10 As System.Windows.Forms.Label
    Friend WithEvents LabelPowerJet1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelIgnMap As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Pickup1In As System.Windows.Forms.Button
    Friend WithEvents QuickShiftIn As System.Windows.Forms.Button
    Friend WithEvents BurnOutRevLimitIn As System.Windows.Forms.Button
    Friend WithEvents LaunchRevLimitIn As System.Windows.Forms.Button
    Friend WithEvents Pickup3In As System.Windows.Forms.Button
    Friend WithEvents Pickup2In As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelGSO As System.Windows.Forms.Label
    Friend WithEvents LabelGear As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
