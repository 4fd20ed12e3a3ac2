<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Ign1Tps3Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle12 = New System.Windows.Forms.NumericUpDown
        Me.StaticAngle = New System.Windows.Forms.NumericUpDown
        Me.RevLimit = New System.Windows.Forms.NumericUpDown
        Me.DelayComp = New System.Windows.Forms.NumericUpDown
        Me.NrPickups = New System.Windows.Forms.NumericUpDown
        Me.IgnMap = New System.Windows.Forms.NumericUpDown
        Me.IgnMap1Points = New System.Windows.Forms.NumericUpDown
        Me.IgnMap2Points = New System.Windows.Forms.NumericUpDown
        Me.IgnMapChangeComboBox = New System.Windows.Forms.ComboBox
        Me.ChangeIgnMapComboBox = New System.Windows.Forms.ComboBox
        Me.HighLevelStop = New System.Windows.Forms.CheckBox
        Me.InitialGearOutComboBox = New System.Windows.Forms.ComboBox
        Me.OutputChangeComboBox = New System.Windows.Forms.ComboBox
        Me.PowerJet1OnRpm = New System.Windows.Forms.NumericUpDown
        Me.PowerJet1OffRpm = New System.Windows.Forms.NumericUpDown
        Me.PJInvertPolarity = New System.Windows.Forms.CheckBox
        Me.ShiftLight = New System.Windows.Forms.NumericUpDown
        Me.ShiftKillTime = New System.Windows.Forms.NumericUpDown
        Me.ShiftLevelComboBox = New System.Windows.Forms.ComboBox
        Me.AutoShiftComboBox = New System.Windows.Forms.ComboBox
        Me.SmartShift = New System.Windows.Forms.CheckBox
        Me.Advance = New System.Windows.Forms.NumericUpDown
        Me.Advance1 = New System.Windows.Forms.NumericUpDown
        Me.Advance2 = New System.Windows.Forms.NumericUpDown
        Me.Advance3 = New System.Windows.Forms.NumericUpDown
        Me.LaunchRevLimit = New System.Windows.Forms.NumericUpDown
        Me.BurnOutRevLimit = New System.Windows.Forms.NumericUpDown
        Me.SoftRevLimit = New System.Windows.Forms.CheckBox
        Me.SoftLaunchRevLimit = New System.Windows.Forms.CheckBox
        Me.SoftBurnOutRevLimit = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Button_Read = New System.Windows.Forms.Button
        Me.Button_Write = New System.Windows.Forms.Button
        Me.Button_Monitor = New System.Windows.Forms.Button
        Me.LabelConnection = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Ign1Tps3Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrPickups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnMap1Points, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnMap2Points, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJet1OnRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJet1OffRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaunchRevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BurnOutRevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ign1Tps3Rpm1
        '
        Me.Ign1Tps3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm1.Location = New System.Drawing.Point(100, 12)
        Me.Ign1Tps3Rpm1.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm1.Name = "Ign1Tps3Rpm1"
        Me.Ign1Tps3Rpm1.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm1.TabIndex = 0
        '
        'Ign1Tps3Rpm2
        '
        Me.Ign1Tps3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm2.Location = New System.Drawing.Point(166, 12)
        Me.Ign1Tps3Rpm2.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm2.Name = "Ign1Tps3Rpm2"
        Me.Ign1Tps3Rpm2.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm2.TabIndex = 1
        '
        'Ign1Tps3Rpm3
        '
        Me.Ign1Tps3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm3.Location = New System.Drawing.Point(232, 12)
        Me.Ign1Tps3Rpm3.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm3.Name = "Ign1Tps3Rpm3"
        Me.Ign1Tps3Rpm3.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm3.TabIndex = 2
        '
        'Ign1Tps3Rpm4
        '
        Me.Ign1Tps3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm4.Location = New System.Drawing.Point(298, 12)
        Me.Ign1Tps3Rpm4.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm4.Name = "Ign1Tps3Rpm4"
        Me.Ign1Tps3Rpm4.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm4.TabIndex = 3
        '
        'Ign1Tps3Rpm5
        '
        Me.Ign1Tps3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm5.Location = New System.Drawing.Point(364, 12)
        Me.Ign1Tps3Rpm5.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm5.Name = "Ign1Tps3Rpm5"
        Me.Ign1Tps3Rpm5.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm5.TabIndex = 4
        '
        'Ign1Tps3Rpm6
        '
        Me.Ign1Tps3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm6.Location = New System.Drawing.Point(430, 12)
        Me.Ign1Tps3Rpm6.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm6.Name = "Ign1Tps3Rpm6"
        Me.Ign1Tps3Rpm6.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm6.TabIndex = 5
        '
        'Ign1Tps3Rpm7
        '
        Me.Ign1Tps3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm7.Location = New System.Drawing.Point(496, 12)
        Me.Ign1Tps3Rpm7.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm7.Name = "Ign1Tps3Rpm7"
        Me.Ign1Tps3Rpm7.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm7.TabIndex = 6
        '
        'Ign1Tps3Rpm8
        '
        Me.Ign1Tps3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm8.Location = New System.Drawing.Point(562, 12)
        Me.Ign1Tps3Rpm8.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm8.Name = "Ign1Tps3Rpm8"
        Me.Ign1Tps3Rpm8.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm8.TabIndex = 7
        '
        'Ign1Tps3Rpm9
        '
        Me.Ign1Tps3Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm9.Location = New System.Drawing.Point(628, 12)
        Me.Ign1Tps3Rpm9.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm9.Name = "Ign1Tps3Rpm9"
        Me.Ign1Tps3Rpm9.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm9.TabIndex = 8
        '
        'Ign1Tps3Rpm10
        '
        Me.Ign1Tps3Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm10.Location = New System.Drawing.Point(694, 12)
        Me.Ign1Tps3Rpm10.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm10.Name = "Ign1Tps3Rpm10"
        Me.Ign1Tps3Rpm10.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm10.TabIndex = 9
        '
        'Ign1Tps3Rpm11
        '
        Me.Ign1Tps3Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm11.Location = New System.Drawing.Point(760, 12)
        Me.Ign1Tps3Rpm11.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm11.Name = "Ign1Tps3Rpm11"
        Me.Ign1Tps3Rpm11.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm11.TabIndex = 10
        '
        'Ign1Tps3Rpm12
        '
        Me.Ign1Tps3Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm12.Location = New System.Drawing.Point(826, 12)
        Me.Ign1Tps3Rpm12.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign1Tps3Rpm12.Name = "Ign1Tps3Rpm12"
        Me.Ign1Tps3Rpm12.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Rpm12.TabIndex = 11
        '
        'Ign1Tps3Angle1
        '
        Me.Ign1Tps3Angle1.DecimalPlaces = 1
        Me.Ign1Tps3Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle1.Location = New System.Drawing.Point(100, 38)
        Me.Ign1Tps3Angle1.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle1.Name = "Ign1Tps3Angle1"
        Me.Ign1Tps3Angle1.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle1.TabIndex = 12
        '
        'Ign1Tps3Angle2
        '
        Me.Ign1Tps3Angle2.DecimalPlaces = 1
        Me.Ign1Tps3Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle2.Location = New System.Drawing.Point(166, 38)
        Me.Ign1Tps3Angle2.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle2.Name = "Ign1Tps3Angle2"
        Me.Ign1Tps3Angle2.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle2.TabIndex = 13
        '
        'Ign1Tps3Angle3
        '
        Me.Ign1Tps3Angle3.DecimalPlaces = 1
        Me.Ign1Tps3Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle3.Location = New System.Drawing.Point(232, 38)
        Me.Ign1Tps3Angle3.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle3.Name = "Ign1Tps3Angle3"
        Me.Ign1Tps3Angle3.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle3.TabIndex = 14
        '
        'Ign1Tps3Angle4
        '
        Me.Ign1Tps3Angle4.DecimalPlaces = 1
        Me.Ign1Tps3Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle4.Location = New System.Drawing.Point(298, 38)
        Me.Ign1Tps3Angle4.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle4.Name = "Ign1Tps3Angle4"
        Me.Ign1Tps3Angle4.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle4.TabIndex = 15
        '
        'Ign1Tps3Angle5
        '
        Me.Ign1Tps3Angle5.DecimalPlaces = 1
        Me.Ign1Tps3Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle5.Location = New System.Drawing.Point(364, 38)
        Me.Ign1Tps3Angle5.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle5.Name = "Ign1Tps3Angle5"
        Me.Ign1Tps3Angle5.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle5.TabIndex = 16
        '
        'Ign1Tps3Angle6
        '
        Me.Ign1Tps3Angle6.DecimalPlaces = 1
        Me.Ign1Tps3Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle6.Location = New System.Drawing.Point(430, 38)
        Me.Ign1Tps3Angle6.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle6.Name = "Ign1Tps3Angle6"
        Me.Ign1Tps3Angle6.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle6.TabIndex = 17
        '
        'Ign1Tps3Angle7
        '
        Me.Ign1Tps3Angle7.DecimalPlaces = 1
        Me.Ign1Tps3Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle7.Location = New System.Drawing.Point(496, 38)
        Me.Ign1Tps3Angle7.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle7.Name = "Ign1Tps3Angle7"
        Me.Ign1Tps3Angle7.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle7.TabIndex = 18
        '
        'Ign1Tps3Angle8
        '
        Me.Ign1Tps3Angle8.DecimalPlaces = 1
        Me.Ign1Tps3Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle8.Location = New System.Drawing.Point(562, 38)
        Me.Ign1Tps3Angle8.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle8.Name = "Ign1Tps3Angle8"
        Me.Ign1Tps3Angle8.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle8.TabIndex = 19
        '
        'Ign1Tps3Angle9
        '
        Me.Ign1Tps3Angle9.DecimalPlaces = 1
        Me.Ign1Tps3Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle9.Location = New System.Drawing.Point(628, 38)
        Me.Ign1Tps3Angle9.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle9.Name = "Ign1Tps3Angle9"
        Me.Ign1Tps3Angle9.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle9.TabIndex = 20
        '
        'Ign1Tps3Angle10
        '
        Me.Ign1Tps3Angle10.DecimalPlaces = 1
        Me.Ign1Tps3Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle10.Location = New System.Drawing.Point(694, 38)
        Me.Ign1Tps3Angle10.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle10.Name = "Ign1Tps3Angle10"
        Me.Ign1Tps3Angle10.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle10.TabIndex = 21
        '
        'Ign1Tps3Angle11
        '
        Me.Ign1Tps3Angle11.DecimalPlaces = 1
        Me.Ign1Tps3Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle11.Location = New System.Drawing.Point(760, 38)
        Me.Ign1Tps3Angle11.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle11.Name = "Ign1Tps3Angle11"
        Me.Ign1Tps3Angle11.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle11.TabIndex = 22
        '
        'Ign1Tps3Angle12
        '
        Me.Ign1Tps3Angle12.DecimalPlaces = 1
        Me.Ign1Tps3Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle12.Location = New System.Drawing.Point(826, 38)
        Me.Ign1Tps3Angle12.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign1Tps3Angle12.Name = "Ign1Tps3Angle12"
        Me.Ign1Tps3Angle12.Size = New System.Drawing.Size(62, 20)
        Me.Ign1Tps3Angle12.TabIndex = 23
        '
        'Ign2Tps3Rpm1
        '
        Me.Ign2Tps3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm1.Location = New System.Drawing.Point(100, 64)
        Me.Ign2Tps3Rpm1.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm1.Name = "Ign2Tps3Rpm1"
        Me.Ign2Tps3Rpm1.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm1.TabIndex = 24
        '
        'Ign2Tps3Rpm2
        '
        Me.Ign2Tps3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm2.Location = New System.Drawing.Point(166, 64)
        Me.Ign2Tps3Rpm2.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm2.Name = "Ign2Tps3Rpm2"
        Me.Ign2Tps3Rpm2.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm2.TabIndex = 25
        '
        'Ign2Tps3Rpm3
        '
        Me.Ign2Tps3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm3.Location = New System.Drawing.Point(232, 64)
        Me.Ign2Tps3Rpm3.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm3.Name = "Ign2Tps3Rpm3"
        Me.Ign2Tps3Rpm3.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm3.TabIndex = 26
        '
        'Ign2Tps3Rpm4
        '
        Me.Ign2Tps3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm4.Location = New System.Drawing.Point(298, 64)
        Me.Ign2Tps3Rpm4.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm4.Name = "Ign2Tps3Rpm4"
        Me.Ign2Tps3Rpm4.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm4.TabIndex = 27
        '
        'Ign2Tps3Rpm5
        '
        Me.Ign2Tps3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm5.Location = New System.Drawing.Point(364, 64)
        Me.Ign2Tps3Rpm5.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm5.Name = "Ign2Tps3Rpm5"
        Me.Ign2Tps3Rpm5.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm5.TabIndex = 28
        '
        'Ign2Tps3Rpm6
        '
        Me.Ign2Tps3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm6.Location = New System.Drawing.Point(430, 64)
        Me.Ign2Tps3Rpm6.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm6.Name = "Ign2Tps3Rpm6"
        Me.Ign2Tps3Rpm6.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm6.TabIndex = 29
        '
        'Ign2Tps3Rpm7
        '
        Me.Ign2Tps3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm7.Location = New System.Drawing.Point(496, 64)
        Me.Ign2Tps3Rpm7.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm7.Name = "Ign2Tps3Rpm7"
        Me.Ign2Tps3Rpm7.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm7.TabIndex = 30
        '
        'Ign2Tps3Rpm8
        '
        Me.Ign2Tps3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm8.Location = New System.Drawing.Point(562, 64)
        Me.Ign2Tps3Rpm8.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm8.Name = "Ign2Tps3Rpm8"
        Me.Ign2Tps3Rpm8.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm8.TabIndex = 31
        '
        'Ign2Tps3Rpm9
        '
        Me.Ign2Tps3Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm9.Location = New System.Drawing.Point(628, 64)
        Me.Ign2Tps3Rpm9.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm9.Name = "Ign2Tps3Rpm9"
        Me.Ign2Tps3Rpm9.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm9.TabIndex = 32
        '
        'Ign2Tps3Rpm10
        '
        Me.Ign2Tps3Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm10.Location = New System.Drawing.Point(694, 64)
        Me.Ign2Tps3Rpm10.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm10.Name = "Ign2Tps3Rpm10"
        Me.Ign2Tps3Rpm10.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm10.TabIndex = 33
        '
        'Ign2Tps3Rpm11
        '
        Me.Ign2Tps3Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm11.Location = New System.Drawing.Point(760, 64)
        Me.Ign2Tps3Rpm11.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm11.Name = "Ign2Tps3Rpm11"
        Me.Ign2Tps3Rpm11.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm11.TabIndex = 34
        '
        'Ign2Tps3Rpm12
        '
        Me.Ign2Tps3Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm12.Location = New System.Drawing.Point(826, 64)
        Me.Ign2Tps3Rpm12.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.Ign2Tps3Rpm12.Name = "Ign2Tps3Rpm12"
        Me.Ign2Tps3Rpm12.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Rpm12.TabIndex = 35
        '
        'Ign2Tps3Angle1
        '
        Me.Ign2Tps3Angle1.DecimalPlaces = 1
        Me.Ign2Tps3Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle1.Location = New System.Drawing.Point(100, 90)
        Me.Ign2Tps3Angle1.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle1.Name = "Ign2Tps3Angle1"
        Me.Ign2Tps3Angle1.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle1.TabIndex = 36
        '
        'Ign2Tps3Angle2
        '
        Me.Ign2Tps3Angle2.DecimalPlaces = 1
        Me.Ign2Tps3Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle2.Location = New System.Drawing.Point(166, 90)
        Me.Ign2Tps3Angle2.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle2.Name = "Ign2Tps3Angle2"
        Me.Ign2Tps3Angle2.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle2.TabIndex = 37
        '
        'Ign2Tps3Angle3
        '
        Me.Ign2Tps3Angle3.DecimalPlaces = 1
        Me.Ign2Tps3Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle3.Location = New System.Drawing.Point(232, 90)
        Me.Ign2Tps3Angle3.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle3.Name = "Ign2Tps3Angle3"
        Me.Ign2Tps3Angle3.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle3.TabIndex = 38
        '
        'Ign2Tps3Angle4
        '
        Me.Ign2Tps3Angle4.DecimalPlaces = 1
        Me.Ign2Tps3Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle4.Location = New System.Drawing.Point(298, 90)
        Me.Ign2Tps3Angle4.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle4.Name = "Ign2Tps3Angle4"
        Me.Ign2Tps3Angle4.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle4.TabIndex = 39
        '
        'Ign2Tps3Angle5
        '
        Me.Ign2Tps3Angle5.DecimalPlaces = 1
        Me.Ign2Tps3Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle5.Location = New System.Drawing.Point(364, 90)
        Me.Ign2Tps3Angle5.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle5.Name = "Ign2Tps3Angle5"
        Me.Ign2Tps3Angle5.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle5.TabIndex = 40
        '
        'Ign2Tps3Angle6
        '
        Me.Ign2Tps3Angle6.DecimalPlaces = 1
        Me.Ign2Tps3Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle6.Location = New System.Drawing.Point(430, 90)
        Me.Ign2Tps3Angle6.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle6.Name = "Ign2Tps3Angle6"
        Me.Ign2Tps3Angle6.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle6.TabIndex = 41
        '
        'Ign2Tps3Angle7
        '
        Me.Ign2Tps3Angle7.DecimalPlaces = 1
        Me.Ign2Tps3Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle7.Location = New System.Drawing.Point(496, 90)
        Me.Ign2Tps3Angle7.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle7.Name = "Ign2Tps3Angle7"
        Me.Ign2Tps3Angle7.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle7.TabIndex = 42
        '
        'Ign2Tps3Angle8
        '
        Me.Ign2Tps3Angle8.DecimalPlaces = 1
        Me.Ign2Tps3Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle8.Location = New System.Drawing.Point(562, 90)
        Me.Ign2Tps3Angle8.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle8.Name = "Ign2Tps3Angle8"
        Me.Ign2Tps3Angle8.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle8.TabIndex = 43
        '
        'Ign2Tps3Angle9
        '
        Me.Ign2Tps3Angle9.DecimalPlaces = 1
        Me.Ign2Tps3Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle9.Location = New System.Drawing.Point(628, 90)
        Me.Ign2Tps3Angle9.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle9.Name = "Ign2Tps3Angle9"
        Me.Ign2Tps3Angle9.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle9.TabIndex = 44
        '
        'Ign2Tps3Angle10
        '
        Me.Ign2Tps3Angle10.DecimalPlaces = 1
        Me.Ign2Tps3Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle10.Location = New System.Drawing.Point(694, 90)
        Me.Ign2Tps3Angle10.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle10.Name = "Ign2Tps3Angle10"
        Me.Ign2Tps3Angle10.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle10.TabIndex = 45
        '
        'Ign2Tps3Angle11
        '
        Me.Ign2Tps3Angle11.DecimalPlaces = 1
        Me.Ign2Tps3Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle11.Location = New System.Drawing.Point(760, 90)
        Me.Ign2Tps3Angle11.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle11.Name = "Ign2Tps3Angle11"
        Me.Ign2Tps3Angle11.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle11.TabIndex = 46
        '
        'Ign2Tps3Angle12
        '
        Me.Ign2Tps3Angle12.DecimalPlaces = 1
        Me.Ign2Tps3Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle12.Location = New System.Drawing.Point(826, 90)
        Me.Ign2Tps3Angle12.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.Ign2Tps3Angle12.Name = "Ign2Tps3Angle12"
        Me.Ign2Tps3Angle12.Size = New System.Drawing.Size(62, 20)
        Me.Ign2Tps3Angle12.TabIndex = 47
        '
        'StaticAngle
        '
        Me.StaticAngle.DecimalPlaces = 1
        Me.StaticAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.StaticAngle.Location = New System.Drawing.Point(132, 130)
        Me.StaticAngle.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.StaticAngle.Name = "StaticAngle"
        Me.StaticAngle.Size = New System.Drawing.Size(70, 20)
        Me.StaticAngle.TabIndex = 48
        '
        'RevLimit
        '
        Me.RevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Location = New System.Drawing.Point(132, 156)
        Me.RevLimit.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.RevLimit.Name = "RevLimit"
        Me.RevLimit.Size = New System.Drawing.Size(70, 20)
        Me.RevLimit.TabIndex = 49
        '
        'DelayComp
        '
        Me.DelayComp.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.DelayComp.Location = New System.Drawing.Point(132, 182)
        Me.DelayComp.Maximum = New Decimal(New Integer() {2550, 0, 0, 0})
        Me.DelayComp.Name = "DelayComp"
        Me.DelayComp.Size = New System.Drawing.Size(70, 20)
        Me.DelayComp.TabIndex = 50
        '
        'NrPickups
        '
        Me.NrPickups.Location = New System.Drawing.Point(132, 208)
        Me.NrPickups.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NrPickups.Name = "NrPickups"
        Me.NrPickups.Size = New System.Drawing.Size(70, 20)
        Me.NrPickups.TabIndex = 51
        '
        'IgnMap
        '
        Me.IgnMap.Location = New System.Drawing.Point(132, 234)
        Me.IgnMap.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.IgnMap.Name = "IgnMap"
        Me.IgnMap.Size = New System.Drawing.Size(70, 20)
        Me.IgnMap.TabIndex = 52
        '
        'IgnMap1Points
        '
        Me.IgnMap1Points.Location = New System.Drawing.Point(132, 260)
        Me.IgnMap1Points.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.IgnMap1Points.Name = "IgnMap1Points"
        Me.IgnMap1Points.Size = New System.Drawing.Size(70, 20)
        Me.IgnMap1Points.TabIndex = 53
        '
        'IgnMap2Points
        '
        Me.IgnMap2Points.Location = New System.Drawing.Point(132, 286)
        Me.IgnMap2Points.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.IgnMap2Points.Name = "IgnMap2Points"
        Me.IgnMap2Points.Size = New System.Drawing.Size(70, 20)
        Me.IgnMap2Points.TabIndex = 54
        '
        'IgnMapChangeComboBox
        '
        Me.IgnMapChangeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IgnMapChangeComboBox.FormattingEnabled = True
        Me.IgnMapChangeComboBox.Items.AddRange(New Object() {"Off", "On"})
        Me.IgnMapChangeComboBox.Location = New System.Drawing.Point(352, 130)
        Me.IgnMapChangeComboBox.Name = "IgnMapChangeComboBox"
        Me.IgnMapChangeComboBox.Size = New System.Drawing.Size(90, 21)
        Me.IgnMapChangeComboBox.TabIndex = 55
        '
        'ChangeIgnMapComboBox
        '
        Me.ChangeIgnMapComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChangeIgnMapComboBox.FormattingEnabled = True
        Me.ChangeIgnMapComboBox.Items.AddRange(New Object() {"Off", "On"})
        Me.ChangeIgnMapComboBox.Location = New System.Drawing.Point(352, 156)
        Me.ChangeIgnMapComboBox.Name = "ChangeIgnMapComboBox"
        Me.ChangeIgnMapComboBox.Size = New System.Drawing.Size(90, 21)
        Me.ChangeIgnMapComboBox.TabIndex = 56
        '
        'HighLevelStop
        '
        Me.HighLevelStop.AutoSize = True
        Me.HighLevelStop.Location = New System.Drawing.Point(232, 184)
        Me.HighLevelStop.Name = "HighLevelStop"
        Me.HighLevelStop.Size = New System.Drawing.Size(200, 17)
        Me.HighLevelStop.TabIndex = 57
        Me.HighLevelStop.Text = "High level stop switch"
        Me.HighLevelStop.UseVisualStyleBackColor = True
        '
        'InitialGearOutComboBox
        '
        Me.InitialGearOutComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InitialGearOutComboBox.FormattingEnabled = True
        Me.InitialGearOutComboBox.Items.AddRange(New Object() {"Low", "High"})
        Me.InitialGearOutComboBox.Location = New System.Drawing.Point(352, 208)
        Me.InitialGearOutComboBox.Name = "InitialGearOutComboBox"
        Me.InitialGearOutComboBox.Size = New System.Drawing.Size(90, 21)
        Me.InitialGearOutComboBox.TabIndex = 58
        '
        'OutputChangeComboBox
        '
        Me.OutputChangeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OutputChangeComboBox.FormattingEnabled = True
        Me.OutputChangeComboBox.Items.AddRange(New Object() {"Gear 2", "Gear 3", "Gear 4", "Gear 5", "Gear 6"})
        Me.OutputChangeComboBox.Location = New System.Drawing.Point(352, 234)
        Me.OutputChangeComboBox.Name = "OutputChangeComboBox"
        Me.OutputChangeComboBox.Size = New System.Drawing.Size(90, 21)
        Me.OutputChangeComboBox.TabIndex = 59
        '
        'PowerJet1OnRpm
        '
        Me.PowerJet1OnRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJet1OnRpm.Location = New System.Drawing.Point(352, 260)
        Me.PowerJet1OnRpm.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.PowerJet1OnRpm.Name = "PowerJet1OnRpm"
        Me.PowerJet1OnRpm.Size = New System.Drawing.Size(70, 20)
        Me.PowerJet1OnRpm.TabIndex = 60
        '
        'PowerJet1OffRpm
        '
        Me.PowerJet1OffRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJet1OffRpm.Location = New System.Drawing.Point(352, 286)
        Me.PowerJet1OffRpm.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.PowerJet1OffRpm.Name = "PowerJet1OffRpm"
        Me.PowerJet1OffRpm.Size = New System.Drawing.Size(70, 20)
        Me.PowerJet1OffRpm.TabIndex = 61
        '
        'PJInvertPolarity
        '
        Me.PJInvertPolarity.AutoSize = True
        Me.PJInvertPolarity.Location = New System.Drawing.Point(232, 314)
        Me.PJInvertPolarity.Name = "PJInvertPolarity"
        Me.PJInvertPolarity.Size = New System.Drawing.Size(200, 17)
        Me.PJInvertPolarity.TabIndex = 62
        Me.PJInvertPolarity.Text = "Power jet invert polarity"
        Me.PJInvertPolarity.UseVisualStyleBackColor = True
        '
        'ShiftLight
        '
        Me.ShiftLight.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Location = New System.Drawing.Point(572, 130)
        Me.ShiftLight.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.ShiftLight.Name = "ShiftLight"
        Me.ShiftLight.Size = New System.Drawing.Size(70, 20)
        Me.ShiftLight.TabIndex = 63
        '
        'ShiftKillTime
        '
        Me.ShiftKillTime.Location = New System.Drawing.Point(572, 156)
        Me.ShiftKillTime.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ShiftKillTime.Name = "ShiftKillTime"
        Me.ShiftKillTime.Size = New System.Drawing.Size(70, 20)
        Me.ShiftKillTime.TabIndex = 64
        '
        'ShiftLevelComboBox
        '
        Me.ShiftLevelComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShiftLevelComboBox.FormattingEnabled = True
        Me.ShiftLevelComboBox.Items.AddRange(New Object() {"Low", "High"})
        Me.ShiftLevelComboBox.Location = New System.Drawing.Point(572, 182)
        Me.ShiftLevelComboBox.Name = "ShiftLevelComboBox"
        Me.ShiftLevelComboBox.Size = New System.Drawing.Size(90, 21)
        Me.ShiftLevelComboBox.TabIndex = 65
        '
        'AutoShiftComboBox
        '
        Me.AutoShiftComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AutoShiftComboBox.FormattingEnabled = True
        Me.AutoShiftComboBox.Items.AddRange(New Object() {"Off", "On"})
        Me.AutoShiftComboBox.Location = New System.Drawing.Point(572, 208)
        Me.AutoShiftComboBox.Name = "AutoShiftComboBox"
        Me.AutoShiftComboBox.Size = New System.Drawing.Size(90, 21)
        Me.AutoShiftComboBox.TabIndex = 66
        '
        'SmartShift
        '
        Me.SmartShift.AutoSize = True
        Me.SmartShift.Location = New System.Drawing.Point(452, 236)
        Me.SmartShift.Name = "SmartShift"
        Me.SmartShift.Size = New System.Drawing.Size(200, 17)
        Me.SmartShift.TabIndex = 67
        Me.SmartShift.Text = "Smart shift"
        Me.SmartShift.UseVisualStyleBackColor = True
        '
        'Advance
        '
        Me.Advance.DecimalPlaces = 1
        Me.Advance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance.Location = New System.Drawing.Point(572, 260)
        Me.Advance.Maximum = New Decimal(New Integer() {127, 0, 0, 65536})
        Me.Advance.Minimum = New Decimal(New Integer() {128, 0, 0, -2147418112})
        Me.Advance.Name = "Advance"
        Me.Advance.Size = New System.Drawing.Size(70, 20)
        Me.Advance.TabIndex = 68
        '
        'Advance1
        '
        Me.Advance1.DecimalPlaces = 1
        Me.Advance1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance1.Location = New System.Drawing.Point(572, 286)
        Me.Advance1.Maximum = New Decimal(New Integer() {127, 0, 0, 65536})
        Me.Advance1.Minimum = New Decimal(New Integer() {128, 0, 0, -2147418112})
        Me.Advance1.Name = "Advance1"
        Me.Advance1.Size = New System.Drawing.Size(70, 20)
        Me.Advance1.TabIndex = 69
        '
        'Advance2
        '
        Me.Advance2.DecimalPlaces = 1
        Me.Advance2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance2.Location = New System.Drawing.Point(572, 312)
        Me.Advance2.Maximum = New Decimal(New Integer() {127, 0, 0, 65536})
        Me.Advance2.Minimum = New Decimal(New Integer() {128, 0, 0, -2147418112})
        Me.Advance2.Name = "Advance2"
        Me.Advance2.Size = New System.Drawing.Size(70, 20)
        Me.Advance2.TabIndex = 70
        '
        'Advance3
        '
        Me.Advance3.DecimalPlaces = 1
        Me.Advance3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance3.Location = New System.Drawing.Point(572, 338)
        Me.Advance3.Maximum = New Decimal(New Integer() {127, 0, 0, 65536})
        Me.Advance3.Minimum = New Decimal(New Integer() {128, 0, 0, -2147418112})
        Me.Advance3.Name = "Advance3"
        Me.Advance3.Size = New System.Drawing.Size(70, 20)
        Me.Advance3.TabIndex = 71
        '
        'LaunchRevLimit
        '
        Me.LaunchRevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LaunchRevLimit.Location = New System.Drawing.Point(792, 130)
        Me.LaunchRevLimit.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.LaunchRevLimit.Name = "LaunchRevLimit"
        Me.LaunchRevLimit.Size = New System.Drawing.Size(70, 20)
        Me.LaunchRevLimit.TabIndex = 72
        '
        'BurnOutRevLimit
        '
        Me.BurnOutRevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BurnOutRevLimit.Location = New System.Drawing.Point(792, 156)
        Me.BurnOutRevLimit.Maximum = New Decimal(New Integer() {25500, 0, 0, 0})
        Me.BurnOutRevLimit.Name = "BurnOutRevLimit"
        Me.BurnOutRevLimit.Size = New System.Drawing.Size(70, 20)
        Me.BurnOutRevLimit.TabIndex = 73
        '
        'SoftRevLimit
        '
        Me.SoftRevLimit.AutoSize = True
        Me.SoftRevLimit.Location = New System.Drawing.Point(672, 184)
        Me.SoftRevLimit.Name = "SoftRevLimit"
        Me.SoftRevLimit.Size = New System.Drawing.Size(200, 17)
        Me.SoftRevLimit.TabIndex = 74
        Me.SoftRevLimit.Text = "Soft rev limit"
        Me.SoftRevLimit.UseVisualStyleBackColor = True
        '
        'SoftLaunchRevLimit
        '
        Me.SoftLaunchRevLimit.AutoSize = True
        Me.SoftLaunchRevLimit.Location = New System.Drawing.Point(672, 210)
        Me.SoftLaunchRevLimit.Name = "SoftLaunchRevLimit"
        Me.SoftLaunchRevLimit.Size = New System.Drawing.Size(200, 17)
        Me.SoftLaunchRevLimit.TabIndex = 75
        Me.SoftLaunchRevLimit.Text = "Soft launch rev limit"
        Me.SoftLaunchRevLimit.UseVisualStyleBackColor = True
        '
        'SoftBurnOutRevLimit
        '
        Me.SoftBurnOutRevLimit.AutoSize = True
        Me.SoftBurnOutRevLimit.Location = New System.Drawing.Point(672, 236)
        Me.SoftBurnOutRevLimit.Name = "SoftBurnOutRevLimit"
        Me.SoftBurnOutRevLimit.Size = New System.Drawing.Size(200, 17)
        Me.SoftBurnOutRevLimit.TabIndex = 76
        Me.SoftBurnOutRevLimit.Text = "Soft burn out rev limit"
        Me.SoftBurnOutRevLimit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Map 1 rpm:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Map 1 angle:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "Map 2 rpm:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Map 2 angle:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "Static angle:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 82
        Me.Label6.Text = "Rev limit:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "Delay comp:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Nr. of pickups:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Ign setting nr:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Map 1 points:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "Map 2 points:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(232, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Ign map switch:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(232, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "Auto ign map:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(232, 210)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 13)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "Gear out polarity:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(232, 236)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "Gear out:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(232, 262)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 13)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Power jet on:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(232, 288)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 13)
        Me.Label17.TabIndex = 93
        Me.Label17.Text = "Power jet off:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(452, 132)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 94
        Me.Label18.Text = "Shift light:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(452, 158)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 13)
        Me.Label19.TabIndex = 95
        Me.Label19.Text = "Shift kill time:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(452, 184)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 13)
        Me.Label20.TabIndex = 96
        Me.Label20.Text = "Shift kill level:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(452, 210)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 13)
        Me.Label21.TabIndex = 97
        Me.Label21.Text = "Auto shift mode:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(452, 262)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 98
        Me.Label22.Text = "Advance:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(452, 288)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 13)
        Me.Label23.TabIndex = 99
        Me.Label23.Text = "Advance 1:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(452, 314)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 13)
        Me.Label24.TabIndex = 100
        Me.Label24.Text = "Advance 2:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(452, 340)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 13)
        Me.Label25.TabIndex = 101
        Me.Label25.Text = "Advance 3:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(672, 132)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 13)
        Me.Label26.TabIndex = 102
        Me.Label26.Text = "Launch rev limit:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(672, 158)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(114, 13)
        Me.Label27.TabIndex = 103
        Me.Label27.Text = "Burn out rev limit:"
        '
        'Button_Read
        '
        Me.Button_Read.Location = New System.Drawing.Point(12, 374)
        Me.Button_Read.Name = "Button_Read"
        Me.Button_Read.Size = New System.Drawing.Size(80, 23)
        Me.Button_Read.TabIndex = 104
        Me.Button_Read.Text = "Read"
        Me.Button_Read.UseVisualStyleBackColor = True
        '
        'Button_Write
        '
        Me.Button_Write.Location = New System.Drawing.Point(100, 374)
        Me.Button_Write.Name = "Button_Write"
        Me.Button_Write.Size = New System.Drawing.Size(80, 23)
        Me.Button_Write.TabIndex = 105
        Me.Button_Write.Text = "Write"
        Me.Button_Write.UseVisualStyleBackColor = True
        '
        'Button_Monitor
        '
        Me.Button_Monitor.Location = New System.Drawing.Point(188, 374)
        Me.Button_Monitor.Name = "Button_Monitor"
        Me.Button_Monitor.Size = New System.Drawing.Size(80, 23)
        Me.Button_Monitor.TabIndex = 106
        Me.Button_Monitor.Text = "Monitor"
        Me.Button_Monitor.UseVisualStyleBackColor = True
        '
        'LabelConnection
        '
        Me.LabelConnection.AutoSize = True
        Me.LabelConnection.Location = New System.Drawing.Point(290, 379)
        Me.LabelConnection.Name = "LabelConnection"
        Me.LabelConnection.Size = New System.Drawing.Size(78, 13)
        Me.LabelConnection.TabIndex = 107
        Me.LabelConnection.Text = "Not connected"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 409)
        Me.Controls.Add(Me.LabelConnection)
        Me.Controls.Add(Me.Button_Monitor)
        Me.Controls.Add(Me.Button_Write)
        Me.Controls.Add(Me.Button_Read)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SoftBurnOutRevLimit)
        Me.Controls.Add(Me.SoftLaunchRevLimit)
        Me.Controls.Add(Me.SoftRevLimit)
        Me.Controls.Add(Me.BurnOutRevLimit)
        Me.Controls.Add(Me.LaunchRevLimit)
        Me.Controls.Add(Me.Advance3)
        Me.Controls.Add(Me.Advance2)
        Me.Controls.Add(Me.Advance1)
        Me.Controls.Add(Me.Advance)
        Me.Controls.Add(Me.SmartShift)
        Me.Controls.Add(Me.AutoShiftComboBox)
        Me.Controls.Add(Me.ShiftLevelComboBox)
        Me.Controls.Add(Me.ShiftKillTime)
        Me.Controls.Add(Me.ShiftLight)
        Me.Controls.Add(Me.PJInvertPolarity)
        Me.Controls.Add(Me.PowerJet1OffRpm)
        Me.Controls.Add(Me.PowerJet1OnRpm)
        Me.Controls.Add(Me.OutputChangeComboBox)
        Me.Controls.Add(Me.InitialGearOutComboBox)
        Me.Controls.Add(Me.HighLevelStop)
        Me.Controls.Add(Me.ChangeIgnMapComboBox)
        Me.Controls.Add(Me.IgnMapChangeComboBox)
        Me.Controls.Add(Me.IgnMap2Points)
        Me.Controls.Add(Me.IgnMap1Points)
        Me.Controls.Add(Me.IgnMap)
        Me.Controls.Add(Me.NrPickups)
        Me.Controls.Add(Me.DelayComp)
        Me.Controls.Add(Me.RevLimit)
        Me.Controls.Add(Me.StaticAngle)
        Me.Controls.Add(Me.Ign2Tps3Angle12)
        Me.Controls.Add(Me.Ign2Tps3Angle11)
        Me.Controls.Add(Me.Ign2Tps3Angle10)
        Me.Controls.Add(Me.Ign2Tps3Angle9)
        Me.Controls.Add(Me.Ign2Tps3Angle8)
        Me.Controls.Add(Me.Ign2Tps3Angle7)
        Me.Controls.Add(Me.Ign2Tps3Angle6)
        Me.Controls.Add(Me.Ign2Tps3Angle5)
        Me.Controls.Add(Me.Ign2Tps3Angle4)
        Me.Controls.Add(Me.Ign2Tps3Angle3)
        Me.Controls.Add(Me.Ign2Tps3Angle2)
        Me.Controls.Add(Me.Ign2Tps3Angle1)
        Me.Controls.Add(Me.Ign2Tps3Rpm12)
        Me.Controls.Add(Me.Ign2Tps3Rpm11)
        Me.Controls.Add(Me.Ign2Tps3Rpm10)
        Me.Controls.Add(Me.Ign2Tps3Rpm9)
        Me.Controls.Add(Me.Ign2Tps3Rpm8)
        Me.Controls.Add(Me.Ign2Tps3Rpm7)
        Me.Controls.Add(Me.Ign2Tps3Rpm6)
        Me.Controls.Add(Me.Ign2Tps3Rpm5)
        Me.Controls.Add(Me.Ign2Tps3Rpm4)
        Me.Controls.Add(Me.Ign2Tps3Rpm3)
        Me.Controls.Add(Me.Ign2Tps3Rpm2)
        Me.Controls.Add(Me.Ign2Tps3Rpm1)
        Me.Controls.Add(Me.Ign1Tps3Angle12)
        Me.Controls.Add(Me.Ign1Tps3Angle11)
        Me.Controls.Add(Me.Ign1Tps3Angle10)
        Me.Controls.Add(Me.Ign1Tps3Angle9)
        Me.Controls.Add(Me.Ign1Tps3Angle8)
        Me.Controls.Add(Me.Ign1Tps3Angle7)
        Me.Controls.Add(Me.Ign1Tps3Angle6)
        Me.Controls.Add(Me.Ign1Tps3Angle5)
        Me.Controls.Add(Me.Ign1Tps3Angle4)
        Me.Controls.Add(Me.Ign1Tps3Angle3)
        Me.Controls.Add(Me.Ign1Tps3Angle2)
        Me.Controls.Add(Me.Ign1Tps3Angle1)
        Me.Controls.Add(Me.Ign1Tps3Rpm12)
        Me.Controls.Add(Me.Ign1Tps3Rpm11)
        Me.Controls.Add(Me.Ign1Tps3Rpm10)
        Me.Controls.Add(Me.Ign1Tps3Rpm9)
        Me.Controls.Add(Me.Ign1Tps3Rpm8)
        Me.Controls.Add(Me.Ign1Tps3Rpm7)
        Me.Controls.Add(Me.Ign1Tps3Rpm6)
        Me.Controls.Add(Me.Ign1Tps3Rpm5)
        Me.Controls.Add(Me.Ign1Tps3Rpm4)
        Me.Controls.Add(Me.Ign1Tps3Rpm3)
        Me.Controls.Add(Me.Ign1Tps3Rpm2)
        Me.Controls.Add(Me.Ign1Tps3Rpm1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ignition settings"
        CType(Me.Ign1Tps3Rpm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Rpm12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign1Tps3Angle12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Rpm12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ign2Tps3Angle12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrPickups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnMap1Points, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnMap2Points, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerJet1OnRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerJet1OffRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Advance1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Advance2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Advance3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaunchRevLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BurnOutRevLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ign1Tps3Rpm1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Rpm12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps3Angle12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StaticAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents RevLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents DelayComp As System.Windows.Forms.NumericUpDown
    Friend WithEvents NrPickups As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnMap As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnMap1Points As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnMap2Points As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnMapChangeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ChangeIgnMapComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HighLevelStop As System.Windows.Forms.CheckBox
    Friend WithEvents InitialGearOutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OutputChangeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PowerJet1OnRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents PowerJet1OffRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents PJInvertPolarity As System.Windows.Forms.CheckBox
    Friend WithEvents ShiftLight As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShiftKillTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShiftLevelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AutoShiftComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SmartShift As System.Windows.Forms.CheckBox
    Friend WithEvents Advance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Advance1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Advance2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Advance3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LaunchRevLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents BurnOutRevLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents SoftRevLimit As System.Windows.Forms.CheckBox
    Friend WithEvents SoftLaunchRevLimit As System.Windows.Forms.CheckBox
    Friend WithEvents SoftBurnOutRevLimit As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button_Read As System.Windows.Forms.Button
    Friend WithEvents Button_Write As System.Windows.Forms.Button
    Friend WithEvents Button_Monitor As System.Windows.Forms.Button
    Friend WithEvents LabelConnection As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
