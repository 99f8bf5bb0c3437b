<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValdeLix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ValdeLix))
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.StoichiometricGasDirectInjection = New System.Windows.Forms.CheckBox()
        Me.ContinuousVariableValveLift = New System.Windows.Forms.CheckBox()
        Me.DiscreteVariableValveLift = New System.Windows.Forms.CheckBox()
        Me.CylinderDeactivation = New System.Windows.Forms.CheckBox()
        Me.CoupledCamPhasing = New System.Windows.Forms.CheckBox()
        Me.DualCamPhasing = New System.Windows.Forms.CheckBox()
        Me.IntakeCamPhasing = New System.Windows.Forms.CheckBox()
        Me.EngineTechnologies = New System.Windows.Forms.GroupBox()
        Me.TwoValveToFourValve = New System.Windows.Forms.CheckBox()
        Me.AdvancedDiesel = New System.Windows.Forms.CheckBox()
        Me.SGDIEGR = New System.Windows.Forms.CheckBox()
        Me.DownsizeAndTurbocharge = New System.Windows.Forms.TextBox()
        Me.AdvancedGas = New System.Windows.Forms.ComboBox()
        Me.EngineFrictionSelect = New System.Windows.Forms.ComboBox()
        Me.EngineFrictionReduction = New System.Windows.Forms.TextBox()
        Me.LowFrictionLubricants = New System.Windows.Forms.CheckBox()
        Me.DieselSelectiveCatalyticReduction = New System.Windows.Forms.CheckBox()
        Me.DieselLeanNoxTrap = New System.Windows.Forms.CheckBox()
        Me.AggressiveTorqueConverterLockup = New System.Windows.Forms.CheckBox()
        Me.FiveSpeedAutomatic = New System.Windows.Forms.CheckBox()
        Me.SixSpeedAutomatic = New System.Windows.Forms.CheckBox()
        Me.TransmissionTechnologies = New System.Windows.Forms.GroupBox()
        Me.HighEfficiencyGearbox = New System.Windows.Forms.TextBox()
        Me.HEGSelect = New System.Windows.Forms.ComboBox()
        Me.EightSpeedAutomatic = New System.Windows.Forms.CheckBox()
        Me.OptimizedShiftLogic = New System.Windows.Forms.CheckBox()
        Me.ImprovedAlternator = New System.Windows.Forms.CheckBox()
        Me.ElectricPowerSteering = New System.Windows.Forms.CheckBox()
        Me.StartStop = New System.Windows.Forms.CheckBox()
        Me.ElectricalTechnologies = New System.Windows.Forms.GroupBox()
        Me.ImprovedAccessories = New System.Windows.Forms.CheckBox()
        Me.AlternatorRegen = New System.Windows.Forms.CheckBox()
        Me.MildHybrid = New System.Windows.Forms.CheckBox()
        Me.P2Hybrid = New System.Windows.Forms.CheckBox()
        Me.HybridTechnologies = New System.Windows.Forms.GroupBox()
        Me.MHEVPowerText = New System.Windows.Forms.TextBox()
        Me.P2PowerText = New System.Windows.Forms.TextBox()
        Me.PlugIn = New System.Windows.Forms.TextBox()
        Me.PlugInSelect = New System.Windows.Forms.ComboBox()
        Me.HVAccessories = New System.Windows.Forms.CheckBox()
        Me.CO2Reduction = New System.Windows.Forms.TextBox()
        Me.Results = New System.Windows.Forms.GroupBox()
        Me.GreenScale = New System.Windows.Forms.ProgressBar()
        Me.CO2EmissionsScale = New System.Windows.Forms.ProgressBar()
        Me.CO2Emissions = New System.Windows.Forms.TextBox()
        Me.VehicleTechnologies = New System.Windows.Forms.GroupBox()
        Me.SecondaryAxleDisconnect = New System.Windows.Forms.CheckBox()
        Me.LowDragBrakes = New System.Windows.Forms.CheckBox()
        Me.RollingResistanceReduction = New System.Windows.Forms.TextBox()
        Me.RollingResistanceSelect = New System.Windows.Forms.ComboBox()
        Me.AeroDragReduction = New System.Windows.Forms.TextBox()
        Me.AeroDragSelect = New System.Windows.Forms.ComboBox()
        Me.MassReduction = New System.Windows.Forms.TextBox()
        Me.MassReductionSelect = New System.Windows.Forms.ComboBox()
        Me.VehicleType = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ClearAll = New System.Windows.Forms.Button()
        Me.Truck = New System.Windows.Forms.RadioButton()
        Me.SmallCar = New System.Windows.Forms.RadioButton()
        Me.StandardCar = New System.Windows.Forms.RadioButton()
        Me.LargeCar = New System.Windows.Forms.RadioButton()
        Me.SmallMPV = New System.Windows.Forms.RadioButton()
        Me.LargeMPV = New System.Windows.Forms.RadioButton()
        Me.InfoBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.EngineTechnologies.SuspendLayout()
        Me.TransmissionTechnologies.SuspendLayout()
        Me.ElectricalTechnologies.SuspendLayout()
        Me.HybridTechnologies.SuspendLayout()
        Me.Results.SuspendLayout()
        Me.VehicleTechnologies.SuspendLayout()
        Me.VehicleType.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.ProgressBar2)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(775, 632)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Page 1"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(18, 19)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(18, 68)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(171, 18)
        Me.ProgressBar2.TabIndex = 5
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(18, 42)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(164, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CheckBox4)
        Me.TabPage4.Controls.Add(Me.CheckBox5)
        Me.TabPage4.Controls.Add(Me.CheckBox6)
        Me.TabPage4.Controls.Add(Me.CheckBox7)
        Me.TabPage4.Controls.Add(Me.CheckBox8)
        Me.TabPage4.Controls.Add(Me.CheckBox9)
        Me.TabPage4.Controls.Add(Me.CheckBox10)
        Me.TabPage4.Controls.Add(Me.CheckBox11)
        Me.TabPage4.Controls.Add(Me.CheckBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(775, 632)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Engine Technologies"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(6, 190)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(179, 17)
        Me.CheckBox4.TabIndex = 8
        Me.CheckBox4.Text = "Gas Turbocharge and Downsize"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(6, 167)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(188, 17)
        Me.CheckBox5.TabIndex = 7
        Me.CheckBox5.Text = "Stoichiometric Gas Direct Injection"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(6, 144)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox6.TabIndex = 6
        Me.CheckBox6.Text = "Camless Valve Train"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(6, 121)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(167, 17)
        Me.CheckBox7.TabIndex = 5
        Me.CheckBox7.Text = "Continuous Variable Valve Lift"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(6, 98)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(153, 17)
        Me.CheckBox8.TabIndex = 4
        Me.CheckBox8.Text = "Discrete Variable Valve Lift"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(6, 75)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox9.TabIndex = 3
        Me.CheckBox9.Text = "Cylinder Deactivation"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(6, 52)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox10.TabIndex = 2
        Me.CheckBox10.Text = "Copled Cam Phasing"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(6, 29)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox11.TabIndex = 1
        Me.CheckBox11.Text = "Dual Cam Phasing"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(6, 6)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(121, 17)
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.Text = "Intake Cam Phasing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBox13)
        Me.TabPage5.Controls.Add(Me.CheckBox14)
        Me.TabPage5.Controls.Add(Me.CheckBox15)
        Me.TabPage5.Controls.Add(Me.CheckBox16)
        Me.TabPage5.Controls.Add(Me.CheckBox17)
        Me.TabPage5.Controls.Add(Me.CheckBox18)
        Me.TabPage5.Controls.Add(Me.CheckBox19)
        Me.TabPage5.Controls.Add(Me.CheckBox20)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(775, 632)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Transmission Technologies"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(6, 144)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(170, 17)
        Me.CheckBox13.TabIndex = 19
        Me.CheckBox13.Text = "Wet Clutch Automated manual"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(6, 167)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(167, 17)
        Me.CheckBox14.TabIndex = 18
        Me.CheckBox14.Text = "Dry Clutch Automated Manual"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(6, 121)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox15.TabIndex = 14
        Me.CheckBox15.Text = "Six Speed Automatic"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(6, 6)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(130, 17)
        Me.CheckBox16.TabIndex = 13
        Me.CheckBox16.Text = "Five Speed Automatic"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(6, 29)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox17.TabIndex = 12
        Me.CheckBox17.Text = "Continuously Variable"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(6, 52)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(131, 17)
        Me.CheckBox18.TabIndex = 11
        Me.CheckBox18.Text = "Aggressive Shift Logic"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(6, 75)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(203, 17)
        Me.CheckBox19.TabIndex = 10
        Me.CheckBox19.Text = "Aggressive Torque Converter Lockup"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(6, 98)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(179, 17)
        Me.CheckBox20.TabIndex = 9
        Me.CheckBox20.Text = "Gas Trubocharge and Downsize"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(775, 632)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "TabPage3"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'StoichiometricGasDirectInjection
        '
        Me.StoichiometricGasDirectInjection.AutoSize = True
        Me.StoichiometricGasDirectInjection.Location = New System.Drawing.Point(6, 255)
        Me.StoichiometricGasDirectInjection.Name = "StoichiometricGasDirectInjection"
        Me.StoichiometricGasDirectInjection.Size = New System.Drawing.Size(223, 17)
        Me.StoichiometricGasDirectInjection.TabIndex = 46
        Me.StoichiometricGasDirectInjection.Text = "Stoichiometric Gas Direct Injection"
        Me.StoichiometricGasDirectInjection.UseVisualStyleBackColor = True
        '
        'ContinuousVariableValveLift
        '
        Me.ContinuousVariableValveLift.AutoSize = True
        Me.ContinuousVariableValveLift.Location = New System.Drawing.Point(6, 182)
        Me.ContinuousVariableValveLift.Name = "ContinuousVariableValveLift"
        Me.ContinuousVariableValveLift.Size = New System.Drawing.Size(197, 17)
        Me.ContinuousVariableValveLift.TabIndex = 44
        Me.ContinuousVariableValveLift.Text = "Continuous Variable Valve Lift"
        Me.ContinuousVariableValveLift.UseVisualStyleBackColor = True
        '
        'DiscreteVariableValveLift
        '
        Me.DiscreteVariableValveLift.AutoSize = True
        Me.DiscreteVariableValveLift.Location = New System.Drawing.Point(6, 159)
        Me.DiscreteVariableValveLift.Name = "DiscreteVariableValveLift"
        Me.DiscreteVariableValveLift.Size = New System.Drawing.Size(181, 17)
        Me.DiscreteVariableValveLift.TabIndex = 43
        Me.DiscreteVariableValveLift.Text = "Discrete Variable Valve Lift"
        Me.DiscreteVariableValveLift.UseVisualStyleBackColor = True
        '
        'CylinderDeactivation
        '
        Me.CylinderDeactivation.AutoSize = True
        Me.CylinderDeactivation.Location = New System.Drawing.Point(6, 136)
        Me.CylinderDeactivation.Name = "CylinderDeactivation"
        Me.CylinderDeactivation.Size = New System.Drawing.Size(147, 17)
        Me.CylinderDeactivation.TabIndex = 42
        Me.CylinderDeactivation.Text = "Cylinder Deactivation"
        Me.CylinderDeactivation.UseVisualStyleBackColor = True
        '
        'CoupledCamPhasing
        '
        Me.CoupledCamPhasing.AutoSize = True
        Me.CoupledCamPhasing.Location = New System.Drawing.Point(6, 113)
        Me.CoupledCamPhasing.Name = "CoupledCamPhasing"
        Me.CoupledCamPhasing.Size = New System.Drawing.Size(149, 17)
        Me.CoupledCamPhasing.TabIndex = 41
        Me.CoupledCamPhasing.Text = "Coupled Cam Phasing"
        Me.CoupledCamPhasing.UseVisualStyleBackColor = True
        '
        'DualCamPhasing
        '
        Me.DualCamPhasing.AutoSize = True
        Me.DualCamPhasing.Location = New System.Drawing.Point(6, 90)
        Me.DualCamPhasing.Name = "DualCamPhasing"
        Me.DualCamPhasing.Size = New System.Drawing.Size(129, 17)
        Me.DualCamPhasing.TabIndex = 40
        Me.DualCamPhasing.Text = "Dual Cam Phasing"
        Me.DualCamPhasing.UseVisualStyleBackColor = True
        '
        'IntakeCamPhasing
        '
        Me.IntakeCamPhasing.AutoSize = True
        Me.IntakeCamPhasing.Location = New System.Drawing.Point(6, 67)
        Me.IntakeCamPhasing.Name = "IntakeCamPhasing"
        Me.IntakeCamPhasing.Size = New System.Drawing.Size(139, 17)
        Me.IntakeCamPhasing.TabIndex = 39
        Me.IntakeCamPhasing.Text = "Intake Cam Phasing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.IntakeCamPhasing.UseVisualStyleBackColor = True
        '
        'EngineTechnologies
        '
        Me.EngineTechnologies.Controls.Add(Me.TwoValveToFourValve)
        Me.EngineTechnologies.Controls.Add(Me.AdvancedDiesel)
        Me.EngineTechnologies.Controls.Add(Me.SGDIEGR)
        Me.EngineTechnologies.Controls.Add(Me.DownsizeAndTurbocharge)
        Me.EngineTechnologies.Controls.Add(Me.AdvancedGas)
        Me.EngineTechnologies.Controls.Add(Me.EngineFrictionSelect)
        Me.EngineTechnologies.Controls.Add(Me.EngineFrictionReduction)
        Me.EngineTechnologies.Controls.Add(Me.LowFrictionLubricants)
        Me.EngineTechnologies.Controls.Add(Me.DieselSelectiveCatalyticReduction)
        Me.EngineTechnologies.Controls.Add(Me.DieselLeanNoxTrap)
        Me.EngineTechnologies.Controls.Add(Me.StoichiometricGasDirectInjection)
        Me.EngineTechnologies.Controls.Add(Me.ContinuousVariableValveLift)
        Me.EngineTechnologies.Controls.Add(Me.DiscreteVariableValveLift)
        Me.EngineTechnologies.Controls.Add(Me.CylinderDeactivation)
        Me.EngineTechnologies.Controls.Add(Me.CoupledCamPhasing)
        Me.EngineTechnologies.Controls.Add(Me.DualCamPhasing)
        Me.EngineTechnologies.Controls.Add(Me.IntakeCamPhasing)
        Me.EngineTechnologies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EngineTechnologies.Location = New System.Drawing.Point(4, 173)
        Me.EngineTechnologies.Name = "EngineTechnologies"
        Me.EngineTechnologies.Size = New System.Drawing.Size(288, 386)
        Me.EngineTechnologies.TabIndex = 50
        Me.EngineTechnologies.TabStop = False
        Me.EngineTechnologies.Text = "Engine Technologies"
        '
        'TwoValveToFourValve
        '
        Me.TwoValveToFourValve.AutoSize = True
        Me.TwoValveToFourValve.Location = New System.Drawing.Point(6, 205)
        Me.TwoValveToFourValve.Name = "TwoValveToFourValve"
        Me.TwoValveToFourValve.Size = New System.Drawing.Size(131, 17)
        Me.TwoValveToFourValve.TabIndex = 98
        Me.TwoValveToFourValve.Text = "2 Valve to 4 Valve"
        Me.TwoValveToFourValve.UseVisualStyleBackColor = True
        '
        'AdvancedDiesel
        '
        Me.AdvancedDiesel.AutoSize = True
        Me.AdvancedDiesel.Location = New System.Drawing.Point(6, 363)
        Me.AdvancedDiesel.Name = "AdvancedDiesel"
        Me.AdvancedDiesel.Size = New System.Drawing.Size(122, 17)
        Me.AdvancedDiesel.TabIndex = 97
        Me.AdvancedDiesel.Text = "Diesel Advanced"
        Me.AdvancedDiesel.UseVisualStyleBackColor = True
        '
        'SGDIEGR
        '
        Me.SGDIEGR.AutoSize = True
        Me.SGDIEGR.Location = New System.Drawing.Point(6, 278)
        Me.SGDIEGR.Name = "SGDIEGR"
        Me.SGDIEGR.Size = New System.Drawing.Size(276, 17)
        Me.SGDIEGR.TabIndex = 96
        Me.SGDIEGR.Text = "Stoichiometric Gas Direct Injection w/CEGR"
        Me.SGDIEGR.UseVisualStyleBackColor = True
        '
        'DownsizeAndTurbocharge
        '
        Me.DownsizeAndTurbocharge.BackColor = System.Drawing.SystemColors.Control
        Me.DownsizeAndTurbocharge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DownsizeAndTurbocharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownsizeAndTurbocharge.Location = New System.Drawing.Point(141, 231)
        Me.DownsizeAndTurbocharge.Name = "DownsizeAndTurbocharge"
        Me.DownsizeAndTurbocharge.Size = New System.Drawing.Size(102, 13)
        Me.DownsizeAndTurbocharge.TabIndex = 95
        Me.DownsizeAndTurbocharge.Text = "Advanced Gas"
        '
        'AdvancedGas
        '
        Me.AdvancedGas.BackColor = System.Drawing.SystemColors.Control
        Me.AdvancedGas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AdvancedGas.FormattingEnabled = True
        Me.AdvancedGas.Items.AddRange(New Object() {"None", "18 Bar", "21 Bar", "24 Bar", "ATK1", "ATK2 w/o CEGR", "ATK2 w/ CEGR", "Miller"})
        Me.AdvancedGas.Location = New System.Drawing.Point(6, 228)
        Me.AdvancedGas.Name = "AdvancedGas"
        Me.AdvancedGas.Size = New System.Drawing.Size(129, 21)
        Me.AdvancedGas.TabIndex = 94
        Me.AdvancedGas.Tag = ""
        '
        'EngineFrictionSelect
        '
        Me.EngineFrictionSelect.BackColor = System.Drawing.SystemColors.Control
        Me.EngineFrictionSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EngineFrictionSelect.FormattingEnabled = True
        Me.EngineFrictionSelect.Items.AddRange(New Object() {"None", "EFR1", "EFR2"})
        Me.EngineFrictionSelect.Location = New System.Drawing.Point(6, 17)
        Me.EngineFrictionSelect.Name = "EngineFrictionSelect"
        Me.EngineFrictionSelect.Size = New System.Drawing.Size(73, 21)
        Me.EngineFrictionSelect.TabIndex = 93
        Me.EngineFrictionSelect.Tag = ""
        '
        'EngineFrictionReduction
        '
        Me.EngineFrictionReduction.BackColor = System.Drawing.SystemColors.Control
        Me.EngineFrictionReduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EngineFrictionReduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EngineFrictionReduction.Location = New System.Drawing.Point(85, 20)
        Me.EngineFrictionReduction.Name = "EngineFrictionReduction"
        Me.EngineFrictionReduction.Size = New System.Drawing.Size(172, 13)
        Me.EngineFrictionReduction.TabIndex = 92
        Me.EngineFrictionReduction.Text = "Engine Friction Reduction"
        '
        'LowFrictionLubricants
        '
        Me.LowFrictionLubricants.AutoSize = True
        Me.LowFrictionLubricants.Location = New System.Drawing.Point(6, 44)
        Me.LowFrictionLubricants.Name = "LowFrictionLubricants"
        Me.LowFrictionLubricants.Size = New System.Drawing.Size(158, 17)
        Me.LowFrictionLubricants.TabIndex = 72
        Me.LowFrictionLubricants.Text = "Low Friction Lubricants"
        Me.LowFrictionLubricants.UseVisualStyleBackColor = True
        '
        'DieselSelectiveCatalyticReduction
        '
        Me.DieselSelectiveCatalyticReduction.AutoSize = True
        Me.DieselSelectiveCatalyticReduction.Location = New System.Drawing.Point(6, 340)
        Me.DieselSelectiveCatalyticReduction.Name = "DieselSelectiveCatalyticReduction"
        Me.DieselSelectiveCatalyticReduction.Size = New System.Drawing.Size(233, 17)
        Me.DieselSelectiveCatalyticReduction.TabIndex = 57
        Me.DieselSelectiveCatalyticReduction.Text = "Diesel Selective Catalytic Reduction"
        Me.DieselSelectiveCatalyticReduction.UseVisualStyleBackColor = True
        '
        'DieselLeanNoxTrap
        '
        Me.DieselLeanNoxTrap.AutoSize = True
        Me.DieselLeanNoxTrap.Location = New System.Drawing.Point(6, 317)
        Me.DieselLeanNoxTrap.Name = "DieselLeanNoxTrap"
        Me.DieselLeanNoxTrap.Size = New System.Drawing.Size(151, 17)
        Me.DieselLeanNoxTrap.TabIndex = 58
        Me.DieselLeanNoxTrap.Text = "Diesel Lean NOx Trap"
        Me.DieselLeanNoxTrap.UseVisualStyleBackColor = True
        '
        'AggressiveTorqueConverterLockup
        '
        Me.AggressiveTorqueConverterLockup.AutoSize = True
        Me.AggressiveTorqueConverterLockup.Location = New System.Drawing.Point(6, 40)
        Me.AggressiveTorqueConverterLockup.Name = "AggressiveTorqueConverterLockup"
        Me.AggressiveTorqueConverterLockup.Size = New System.Drawing.Size(237, 17)
        Me.AggressiveTorqueConverterLockup.TabIndex = 32
        Me.AggressiveTorqueConverterLockup.Text = "Aggressive Torque Converter Lockup"
        Me.AggressiveTorqueConverterLockup.UseVisualStyleBackColor = True
        '
        'FiveSpeedAutomatic
        '
        Me.FiveSpeedAutomatic.AutoSize = True
        Me.FiveSpeedAutomatic.Location = New System.Drawing.Point(6, 62)
        Me.FiveSpeedAutomatic.Name = "FiveSpeedAutomatic"
        Me.FiveSpeedAutomatic.Size = New System.Drawing.Size(141, 17)
        Me.FiveSpeedAutomatic.TabIndex = 35
        Me.FiveSpeedAutomatic.Text = "Five Speed Gearbox"
        Me.FiveSpeedAutomatic.UseVisualStyleBackColor = True
        '
        'SixSpeedAutomatic
        '
        Me.SixSpeedAutomatic.AutoSize = True
        Me.SixSpeedAutomatic.Location = New System.Drawing.Point(6, 85)
        Me.SixSpeedAutomatic.Name = "SixSpeedAutomatic"
        Me.SixSpeedAutomatic.Size = New System.Drawing.Size(134, 17)
        Me.SixSpeedAutomatic.TabIndex = 36
        Me.SixSpeedAutomatic.Text = "Six Speed Gearbox"
        Me.SixSpeedAutomatic.UseVisualStyleBackColor = True
        '
        'TransmissionTechnologies
        '
        Me.TransmissionTechnologies.Controls.Add(Me.HighEfficiencyGearbox)
        Me.TransmissionTechnologies.Controls.Add(Me.HEGSelect)
        Me.TransmissionTechnologies.Controls.Add(Me.EightSpeedAutomatic)
        Me.TransmissionTechnologies.Controls.Add(Me.OptimizedShiftLogic)
        Me.TransmissionTechnologies.Controls.Add(Me.SixSpeedAutomatic)
        Me.TransmissionTechnologies.Controls.Add(Me.FiveSpeedAutomatic)
        Me.TransmissionTechnologies.Controls.Add(Me.AggressiveTorqueConverterLockup)
        Me.TransmissionTechnologies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransmissionTechnologies.Location = New System.Drawing.Point(298, 12)
        Me.TransmissionTechnologies.Name = "TransmissionTechnologies"
        Me.TransmissionTechnologies.Size = New System.Drawing.Size(248, 155)
        Me.TransmissionTechnologies.TabIndex = 51
        Me.TransmissionTechnologies.TabStop = False
        Me.TransmissionTechnologies.Text = "Transmission Technologies"
        '
        'HighEfficiencyGearbox
        '
        Me.HighEfficiencyGearbox.BackColor = System.Drawing.SystemColors.Control
        Me.HighEfficiencyGearbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HighEfficiencyGearbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HighEfficiencyGearbox.Location = New System.Drawing.Point(70, 130)
        Me.HighEfficiencyGearbox.Name = "HighEfficiencyGearbox"
        Me.HighEfficiencyGearbox.Size = New System.Drawing.Size(172, 13)
        Me.HighEfficiencyGearbox.TabIndex = 93
        Me.HighEfficiencyGearbox.Text = "High Efficiency Gearbox"
        '
        'HEGSelect
        '
        Me.HEGSelect.BackColor = System.Drawing.SystemColors.Control
        Me.HEGSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HEGSelect.FormattingEnabled = True
        Me.HEGSelect.Items.AddRange(New Object() {"None", "HEG1", "HEG2"})
        Me.HEGSelect.Location = New System.Drawing.Point(6, 127)
        Me.HEGSelect.Name = "HEGSelect"
        Me.HEGSelect.Size = New System.Drawing.Size(58, 21)
        Me.HEGSelect.TabIndex = 92
        Me.HEGSelect.Tag = ""
        '
        'EightSpeedAutomatic
        '
        Me.EightSpeedAutomatic.AutoSize = True
        Me.EightSpeedAutomatic.Location = New System.Drawing.Point(6, 107)
        Me.EightSpeedAutomatic.Name = "EightSpeedAutomatic"
        Me.EightSpeedAutomatic.Size = New System.Drawing.Size(146, 17)
        Me.EightSpeedAutomatic.TabIndex = 40
        Me.EightSpeedAutomatic.Text = "Eight Speed Gearbox"
        Me.EightSpeedAutomatic.UseVisualStyleBackColor = True
        '
        'OptimizedShiftLogic
        '
        Me.OptimizedShiftLogic.AutoSize = True
        Me.OptimizedShiftLogic.Location = New System.Drawing.Point(6, 20)
        Me.OptimizedShiftLogic.Name = "OptimizedShiftLogic"
        Me.OptimizedShiftLogic.Size = New System.Drawing.Size(146, 17)
        Me.OptimizedShiftLogic.TabIndex = 39
        Me.OptimizedShiftLogic.Text = "Optimized Shift Logic"
        Me.OptimizedShiftLogic.UseVisualStyleBackColor = True
        '
        'ImprovedAlternator
        '
        Me.ImprovedAlternator.AutoSize = True
        Me.ImprovedAlternator.Location = New System.Drawing.Point(6, 65)
        Me.ImprovedAlternator.Name = "ImprovedAlternator"
        Me.ImprovedAlternator.Size = New System.Drawing.Size(137, 17)
        Me.ImprovedAlternator.TabIndex = 54
        Me.ImprovedAlternator.Text = "Improved Alternator"
        Me.ImprovedAlternator.UseVisualStyleBackColor = True
        '
        'ElectricPowerSteering
        '
        Me.ElectricPowerSteering.AutoSize = True
        Me.ElectricPowerSteering.Location = New System.Drawing.Point(6, 90)
        Me.ElectricPowerSteering.Name = "ElectricPowerSteering"
        Me.ElectricPowerSteering.Size = New System.Drawing.Size(159, 17)
        Me.ElectricPowerSteering.TabIndex = 55
        Me.ElectricPowerSteering.Text = "Electric Power Steering"
        Me.ElectricPowerSteering.UseVisualStyleBackColor = True
        '
        'StartStop
        '
        Me.StartStop.AutoSize = True
        Me.StartStop.Location = New System.Drawing.Point(6, 19)
        Me.StartStop.Name = "StartStop"
        Me.StartStop.Size = New System.Drawing.Size(83, 17)
        Me.StartStop.TabIndex = 56
        Me.StartStop.Text = "Start-Stop"
        Me.StartStop.UseVisualStyleBackColor = True
        '
        'ElectricalTechnologies
        '
        Me.ElectricalTechnologies.Controls.Add(Me.ImprovedAccessories)
        Me.ElectricalTechnologies.Controls.Add(Me.AlternatorRegen)
        Me.ElectricalTechnologies.Controls.Add(Me.StartStop)
        Me.ElectricalTechnologies.Controls.Add(Me.ImprovedAlternator)
        Me.ElectricalTechnologies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElectricalTechnologies.Location = New System.Drawing.Point(552, 173)
        Me.ElectricalTechnologies.Name = "ElectricalTechnologies"
        Me.ElectricalTechnologies.Size = New System.Drawing.Size(181, 107)
        Me.ElectricalTechnologies.TabIndex = 57
        Me.ElectricalTechnologies.TabStop = False
        Me.ElectricalTechnologies.Text = "12V Electrical Technologies"
        '
        'ImprovedAccessories
        '
        Me.ImprovedAccessories.AutoSize = True
        Me.ImprovedAccessories.Location = New System.Drawing.Point(6, 42)
        Me.ImprovedAccessories.Name = "ImprovedAccessories"
        Me.ImprovedAccessories.Size = New System.Drawing.Size(150, 17)
        Me.ImprovedAccessories.TabIndex = 58
        Me.ImprovedAccessories.Text = "Improved Accessories"
        Me.ImprovedAccessories.UseVisualStyleBackColor = True
        '
        'AlternatorRegen
        '
        Me.AlternatorRegen.AutoSize = True
        Me.AlternatorRegen.Location = New System.Drawing.Point(6, 88)
        Me.AlternatorRegen.Name = "AlternatorRegen"
        Me.AlternatorRegen.Size = New System.Drawing.Size(161, 17)
        Me.AlternatorRegen.TabIndex = 57
        Me.AlternatorRegen.Text = "Alternator Regeneration"
        Me.AlternatorRegen.UseVisualStyleBackColor = True
        '
        'MildHybrid
        '
        Me.MildHybrid.AutoSize = True
        Me.MildHybrid.Location = New System.Drawing.Point(6, 19)
        Me.MildHybrid.Name = "MildHybrid"
        Me.MildHybrid.Size = New System.Drawing.Size(89, 17)
        Me.MildHybrid.TabIndex = 64
        Me.MildHybrid.Text = "Mild Hybrid"
        Me.MildHybrid.UseVisualStyleBackColor = True
        '
        'P2Hybrid
        '
        Me.P2Hybrid.AutoSize = True
        Me.P2Hybrid.Location = New System.Drawing.Point(6, 42)
        Me.P2Hybrid.Name = "P2Hybrid"
        Me.P2Hybrid.Size = New System.Drawing.Size(81, 17)
        Me.P2Hybrid.TabIndex = 65
        Me.P2Hybrid.Text = "P2 Hybrid"
        Me.P2Hybrid.UseVisualStyleBackColor = True
        '
        'HybridTechnologies
        '
        Me.HybridTechnologies.Controls.Add(Me.MHEVPowerText)
        Me.HybridTechnologies.Controls.Add(Me.P2PowerText)
        Me.HybridTechnologies.Controls.Add(Me.PlugIn)
        Me.HybridTechnologies.Controls.Add(Me.PlugInSelect)
        Me.HybridTechnologies.Controls.Add(Me.HVAccessories)
        Me.HybridTechnologies.Controls.Add(Me.P2Hybrid)
        Me.HybridTechnologies.Controls.Add(Me.MildHybrid)
        Me.HybridTechnologies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HybridTechnologies.Location = New System.Drawing.Point(552, 303)
        Me.HybridTechnologies.Name = "HybridTechnologies"
        Me.HybridTechnologies.Size = New System.Drawing.Size(183, 117)
        Me.HybridTechnologies.TabIndex = 66
        Me.HybridTechnologies.TabStop = False
        Me.HybridTechnologies.Text = "Hybrid Technologies"
        '
        'MHEVPowerText
        '
        Me.MHEVPowerText.BackColor = System.Drawing.SystemColors.Control
        Me.MHEVPowerText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MHEVPowerText.Location = New System.Drawing.Point(101, 20)
        Me.MHEVPowerText.Name = "MHEVPowerText"
        Me.MHEVPowerText.Size = New System.Drawing.Size(67, 13)
        Me.MHEVPowerText.TabIndex = 98
        Me.MHEVPowerText.Visible = False
        '
        'P2PowerText
        '
        Me.P2PowerText.BackColor = System.Drawing.SystemColors.Control
        Me.P2PowerText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P2PowerText.Location = New System.Drawing.Point(93, 43)
        Me.P2PowerText.Name = "P2PowerText"
        Me.P2PowerText.Size = New System.Drawing.Size(76, 13)
        Me.P2PowerText.TabIndex = 97
        Me.P2PowerText.Visible = False
        '
        'PlugIn
        '
        Me.PlugIn.BackColor = System.Drawing.SystemColors.Control
        Me.PlugIn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PlugIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlugIn.Location = New System.Drawing.Point(70, 92)
        Me.PlugIn.Name = "PlugIn"
        Me.PlugIn.Size = New System.Drawing.Size(107, 13)
        Me.PlugIn.TabIndex = 96
        Me.PlugIn.Text = "Plug In"
        '
        'PlugInSelect
        '
        Me.PlugInSelect.BackColor = System.Drawing.SystemColors.Control
        Me.PlugInSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlugInSelect.FormattingEnabled = True
        Me.PlugInSelect.Items.AddRange(New Object() {"0%", "10%", "20%", "30%", "40%", "50%", "60%", "70%", "80%", "90%", "100%"})
        Me.PlugInSelect.Location = New System.Drawing.Point(6, 88)
        Me.PlugInSelect.Name = "PlugInSelect"
        Me.PlugInSelect.Size = New System.Drawing.Size(58, 21)
        Me.PlugInSelect.TabIndex = 91
        Me.PlugInSelect.Tag = ""
        '
        'HVAccessories
        '
        Me.HVAccessories.AutoSize = True
        Me.HVAccessories.Location = New System.Drawing.Point(6, 65)
        Me.HVAccessories.Name = "HVAccessories"
        Me.HVAccessories.Size = New System.Drawing.Size(150, 17)
        Me.HVAccessories.TabIndex = 66
        Me.HVAccessories.Text = "Improved Accessories"
        Me.HVAccessories.UseVisualStyleBackColor = True
        '
        'CO2Reduction
        '
        Me.CO2Reduction.BackColor = System.Drawing.SystemColors.Control
        Me.CO2Reduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CO2Reduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CO2Reduction.Location = New System.Drawing.Point(6, 80)
        Me.CO2Reduction.Name = "CO2Reduction"
        Me.CO2Reduction.Size = New System.Drawing.Size(415, 22)
        Me.CO2Reduction.TabIndex = 67
        Me.CO2Reduction.Text = "Carbon Dioxide Reduction"
        '
        'Results
        '
        Me.Results.BackColor = System.Drawing.SystemColors.Control
        Me.Results.Controls.Add(Me.GreenScale)
        Me.Results.Controls.Add(Me.CO2EmissionsScale)
        Me.Results.Controls.Add(Me.CO2Emissions)
        Me.Results.Controls.Add(Me.CO2Reduction)
        Me.Results.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Results.Location = New System.Drawing.Point(298, 426)
        Me.Results.Name = "Results"
        Me.Results.Size = New System.Drawing.Size(435, 133)
        Me.Results.TabIndex = 68
        Me.Results.TabStop = False
        Me.Results.Text = "Results"
        '
        'GreenScale
        '
        Me.GreenScale.Location = New System.Drawing.Point(6, 104)
        Me.GreenScale.Name = "GreenScale"
        Me.GreenScale.Size = New System.Drawing.Size(423, 23)
        Me.GreenScale.TabIndex = 86
        '
        'CO2EmissionsScale
        '
        Me.CO2EmissionsScale.Location = New System.Drawing.Point(6, 44)
        Me.CO2EmissionsScale.Maximum = 550
        Me.CO2EmissionsScale.Name = "CO2EmissionsScale"
        Me.CO2EmissionsScale.Size = New System.Drawing.Size(423, 23)
        Me.CO2EmissionsScale.TabIndex = 87
        Me.CO2EmissionsScale.Visible = False
        '
        'CO2Emissions
        '
        Me.CO2Emissions.BackColor = System.Drawing.SystemColors.Control
        Me.CO2Emissions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CO2Emissions.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CO2Emissions.Location = New System.Drawing.Point(6, 16)
        Me.CO2Emissions.Multiline = True
        Me.CO2Emissions.Name = "CO2Emissions"
        Me.CO2Emissions.Size = New System.Drawing.Size(415, 25)
        Me.CO2Emissions.TabIndex = 68
        Me.CO2Emissions.Text = "Carbon Dioxide Emission"
        Me.CO2Emissions.Visible = False
        '
        'VehicleTechnologies
        '
        Me.VehicleTechnologies.Controls.Add(Me.SecondaryAxleDisconnect)
        Me.VehicleTechnologies.Controls.Add(Me.LowDragBrakes)
        Me.VehicleTechnologies.Controls.Add(Me.RollingResistanceReduction)
        Me.VehicleTechnologies.Controls.Add(Me.ElectricPowerSteering)
        Me.VehicleTechnologies.Controls.Add(Me.RollingResistanceSelect)
        Me.VehicleTechnologies.Controls.Add(Me.AeroDragReduction)
        Me.VehicleTechnologies.Controls.Add(Me.AeroDragSelect)
        Me.VehicleTechnologies.Controls.Add(Me.MassReduction)
        Me.VehicleTechnologies.Controls.Add(Me.MassReductionSelect)
        Me.VehicleTechnologies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleTechnologies.Location = New System.Drawing.Point(298, 255)
        Me.VehicleTechnologies.Name = "VehicleTechnologies"
        Me.VehicleTechnologies.Size = New System.Drawing.Size(248, 165)
        Me.VehicleTechnologies.TabIndex = 77
        Me.VehicleTechnologies.TabStop = False
        Me.VehicleTechnologies.Text = "Vehicle Technologies"
        '
        'SecondaryAxleDisconnect
        '
        Me.SecondaryAxleDisconnect.AutoSize = True
        Me.SecondaryAxleDisconnect.Location = New System.Drawing.Point(6, 136)
        Me.SecondaryAxleDisconnect.Name = "SecondaryAxleDisconnect"
        Me.SecondaryAxleDisconnect.Size = New System.Drawing.Size(182, 17)
        Me.SecondaryAxleDisconnect.TabIndex = 93
        Me.SecondaryAxleDisconnect.Text = "Secondary Axle Disconnect"
        Me.SecondaryAxleDisconnect.UseVisualStyleBackColor = True
        '
        'LowDragBrakes
        '
        Me.LowDragBrakes.AutoSize = True
        Me.LowDragBrakes.Location = New System.Drawing.Point(6, 113)
        Me.LowDragBrakes.Name = "LowDragBrakes"
        Me.LowDragBrakes.Size = New System.Drawing.Size(123, 17)
        Me.LowDragBrakes.TabIndex = 92
        Me.LowDragBrakes.Text = "Low Drag Brakes"
        Me.LowDragBrakes.UseVisualStyleBackColor = True
        '
        'RollingResistanceReduction
        '
        Me.RollingResistanceReduction.BackColor = System.Drawing.SystemColors.Control
        Me.RollingResistanceReduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RollingResistanceReduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingResistanceReduction.Location = New System.Drawing.Point(70, 66)
        Me.RollingResistanceReduction.Name = "RollingResistanceReduction"
        Me.RollingResistanceReduction.Size = New System.Drawing.Size(172, 13)
        Me.RollingResistanceReduction.TabIndex = 91
        Me.RollingResistanceReduction.Text = "Rolling Resistance Reduction"
        '
        'RollingResistanceSelect
        '
        Me.RollingResistanceSelect.BackColor = System.Drawing.SystemColors.Control
        Me.RollingResistanceSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RollingResistanceSelect.FormattingEnabled = True
        Me.RollingResistanceSelect.Items.AddRange(New Object() {"0%", "1%", "3%", "5%", "10%", "15%", "20%"})
        Me.RollingResistanceSelect.Location = New System.Drawing.Point(6, 63)
        Me.RollingResistanceSelect.Name = "RollingResistanceSelect"
        Me.RollingResistanceSelect.Size = New System.Drawing.Size(58, 21)
        Me.RollingResistanceSelect.TabIndex = 90
        Me.RollingResistanceSelect.Tag = ""
        '
        'AeroDragReduction
        '
        Me.AeroDragReduction.BackColor = System.Drawing.SystemColors.Control
        Me.AeroDragReduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AeroDragReduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AeroDragReduction.Location = New System.Drawing.Point(70, 43)
        Me.AeroDragReduction.Name = "AeroDragReduction"
        Me.AeroDragReduction.Size = New System.Drawing.Size(134, 13)
        Me.AeroDragReduction.TabIndex = 89
        Me.AeroDragReduction.Text = "Aero Drag Reduction"
        '
        'AeroDragSelect
        '
        Me.AeroDragSelect.BackColor = System.Drawing.SystemColors.Control
        Me.AeroDragSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AeroDragSelect.FormattingEnabled = True
        Me.AeroDragSelect.Items.AddRange(New Object() {"0%", "1%", "3%", "5%", "10%", "15%", "20%"})
        Me.AeroDragSelect.Location = New System.Drawing.Point(6, 40)
        Me.AeroDragSelect.Name = "AeroDragSelect"
        Me.AeroDragSelect.Size = New System.Drawing.Size(58, 21)
        Me.AeroDragSelect.TabIndex = 87
        '
        'MassReduction
        '
        Me.MassReduction.BackColor = System.Drawing.SystemColors.Control
        Me.MassReduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MassReduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MassReduction.Location = New System.Drawing.Point(70, 20)
        Me.MassReduction.Name = "MassReduction"
        Me.MassReduction.Size = New System.Drawing.Size(100, 13)
        Me.MassReduction.TabIndex = 88
        Me.MassReduction.Text = "Mass Reduction"
        '
        'MassReductionSelect
        '
        Me.MassReductionSelect.BackColor = System.Drawing.SystemColors.Control
        Me.MassReductionSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MassReductionSelect.FormattingEnabled = True
        Me.MassReductionSelect.Items.AddRange(New Object() {"0%", "1%", "2%", "3%", "4%", "5%", "6%", "7%", "8%", "9%", "10%", "11%", "12%", "13%", "14%", "15%", "16%", "17%", "18%", "19%", "20%"})
        Me.MassReductionSelect.Location = New System.Drawing.Point(6, 17)
        Me.MassReductionSelect.Name = "MassReductionSelect"
        Me.MassReductionSelect.Size = New System.Drawing.Size(58, 21)
        Me.MassReductionSelect.TabIndex = 86
        Me.MassReductionSelect.Tag = ""
        '
        'VehicleType
        '
        Me.VehicleType.Controls.Add(Me.PictureBox2)
        Me.VehicleType.Controls.Add(Me.ClearAll)
        Me.VehicleType.Controls.Add(Me.Truck)
        Me.VehicleType.Controls.Add(Me.SmallCar)
        Me.VehicleType.Controls.Add(Me.StandardCar)
        Me.VehicleType.Controls.Add(Me.LargeCar)
        Me.VehicleType.Controls.Add(Me.SmallMPV)
        Me.VehicleType.Controls.Add(Me.LargeMPV)
        Me.VehicleType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleType.Location = New System.Drawing.Point(4, 12)
        Me.VehicleType.Name = "VehicleType"
        Me.VehicleType.Size = New System.Drawing.Size(288, 155)
        Me.VehicleType.TabIndex = 83
        Me.VehicleType.TabStop = False
        Me.VehicleType.Text = "Vehicle Type"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(124, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 93)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 91
        Me.PictureBox2.TabStop = False
        '
        'ClearAll
        '
        Me.ClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAll.Location = New System.Drawing.Point(124, 12)
        Me.ClearAll.Name = "ClearAll"
        Me.ClearAll.Size = New System.Drawing.Size(150, 37)
        Me.ClearAll.TabIndex = 85
        Me.ClearAll.Text = "Clear All"
        Me.ClearAll.UseVisualStyleBackColor = True
        '
        'Truck
        '
        Me.Truck.AutoSize = True
        Me.Truck.Location = New System.Drawing.Point(6, 132)
        Me.Truck.Name = "Truck"
        Me.Truck.Size = New System.Drawing.Size(58, 17)
        Me.Truck.TabIndex = 90
        Me.Truck.TabStop = True
        Me.Truck.Text = "Truck"
        Me.Truck.UseVisualStyleBackColor = True
        '
        'SmallCar
        '
        Me.SmallCar.AutoSize = True
        Me.SmallCar.Location = New System.Drawing.Point(6, 19)
        Me.SmallCar.Name = "SmallCar"
        Me.SmallCar.Size = New System.Drawing.Size(78, 17)
        Me.SmallCar.TabIndex = 85
        Me.SmallCar.TabStop = True
        Me.SmallCar.Text = "Small Car"
        Me.SmallCar.UseVisualStyleBackColor = True
        '
        'StandardCar
        '
        Me.StandardCar.AutoSize = True
        Me.StandardCar.Location = New System.Drawing.Point(6, 41)
        Me.StandardCar.Name = "StandardCar"
        Me.StandardCar.Size = New System.Drawing.Size(99, 17)
        Me.StandardCar.TabIndex = 86
        Me.StandardCar.TabStop = True
        Me.StandardCar.Text = "Standard Car"
        Me.StandardCar.UseVisualStyleBackColor = True
        '
        'LargeCar
        '
        Me.LargeCar.AutoSize = True
        Me.LargeCar.Location = New System.Drawing.Point(6, 64)
        Me.LargeCar.Name = "LargeCar"
        Me.LargeCar.Size = New System.Drawing.Size(80, 17)
        Me.LargeCar.TabIndex = 87
        Me.LargeCar.TabStop = True
        Me.LargeCar.Text = "Large Car"
        Me.LargeCar.UseVisualStyleBackColor = True
        '
        'SmallMPV
        '
        Me.SmallMPV.AutoSize = True
        Me.SmallMPV.Location = New System.Drawing.Point(6, 87)
        Me.SmallMPV.Name = "SmallMPV"
        Me.SmallMPV.Size = New System.Drawing.Size(85, 17)
        Me.SmallMPV.TabIndex = 88
        Me.SmallMPV.TabStop = True
        Me.SmallMPV.Text = "Small MPV"
        Me.SmallMPV.UseVisualStyleBackColor = True
        '
        'LargeMPV
        '
        Me.LargeMPV.AutoSize = True
        Me.LargeMPV.Location = New System.Drawing.Point(6, 110)
        Me.LargeMPV.Name = "LargeMPV"
        Me.LargeMPV.Size = New System.Drawing.Size(87, 17)
        Me.LargeMPV.TabIndex = 89
        Me.LargeMPV.TabStop = True
        Me.LargeMPV.Text = "Large MPV"
        Me.LargeMPV.UseVisualStyleBackColor = True
        '
        'InfoBox1
        '
        Me.InfoBox1.BackColor = System.Drawing.SystemColors.Control
        Me.InfoBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InfoBox1.Location = New System.Drawing.Point(298, 173)
        Me.InfoBox1.Multiline = True
        Me.InfoBox1.Name = "InfoBox1"
        Me.InfoBox1.Size = New System.Drawing.Size(248, 61)
        Me.InfoBox1.TabIndex = 85
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.ValdeLix.My.Resources.Resources.ixdezo_seal_small_trim
        Me.PictureBox1.Location = New System.Drawing.Point(569, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 84
        Me.PictureBox1.TabStop = False
        '
        'ValdeLix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(743, 571)
        Me.Controls.Add(Me.InfoBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.VehicleType)
        Me.Controls.Add(Me.VehicleTechnologies)
        Me.Controls.Add(Me.HybridTechnologies)
        Me.Controls.Add(Me.ElectricalTechnologies)
        Me.Controls.Add(Me.TransmissionTechnologies)
        Me.Controls.Add(Me.EngineTechnologies)
        Me.Controls.Add(Me.Results)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "ValdeLix"
        Me.Text = "IXDEZO Lumped Parameter Model MTE"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.EngineTechnologies.ResumeLayout(False)
        Me.EngineTechnologies.PerformLayout()
        Me.TransmissionTechnologies.ResumeLayout(False)
        Me.TransmissionTechnologies.PerformLayout()
        Me.ElectricalTechnologies.ResumeLayout(False)
        Me.ElectricalTechnologies.PerformLayout()
        Me.HybridTechnologies.ResumeLayout(False)
        Me.HybridTechnologies.PerformLayout()
        Me.Results.ResumeLayout(False)
        Me.Results.PerformLayout()
        Me.VehicleTechnologies.ResumeLayout(False)
        Me.VehicleTechnologies.PerformLayout()
        Me.VehicleType.ResumeLayout(False)
        Me.VehicleType.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents StoichiometricGasDirectInjection As System.Windows.Forms.CheckBox
    Friend WithEvents ContinuousVariableValveLift As System.Windows.Forms.CheckBox
    Friend WithEvents DiscreteVariableValveLift As System.Windows.Forms.CheckBox
    Friend WithEvents CylinderDeactivation As System.Windows.Forms.CheckBox
    Friend WithEvents CoupledCamPhasing As System.Windows.Forms.CheckBox
    Friend WithEvents DualCamPhasing As System.Windows.Forms.CheckBox
    Friend WithEvents IntakeCamPhasing As System.Windows.Forms.CheckBox
    Friend WithEvents EngineTechnologies As System.Windows.Forms.GroupBox
    Friend WithEvents AggressiveTorqueConverterLockup As System.Windows.Forms.CheckBox
    Friend WithEvents FiveSpeedAutomatic As System.Windows.Forms.CheckBox
    Friend WithEvents SixSpeedAutomatic As System.Windows.Forms.CheckBox
    Friend WithEvents TransmissionTechnologies As System.Windows.Forms.GroupBox
    Friend WithEvents ImprovedAlternator As System.Windows.Forms.CheckBox
    Friend WithEvents ElectricPowerSteering As System.Windows.Forms.CheckBox
    Friend WithEvents StartStop As System.Windows.Forms.CheckBox
    Friend WithEvents DieselLeanNoxTrap As System.Windows.Forms.CheckBox
    Friend WithEvents DieselSelectiveCatalyticReduction As System.Windows.Forms.CheckBox
    Friend WithEvents ElectricalTechnologies As System.Windows.Forms.GroupBox
    Friend WithEvents MildHybrid As System.Windows.Forms.CheckBox
    Friend WithEvents P2Hybrid As System.Windows.Forms.CheckBox
    Friend WithEvents HybridTechnologies As System.Windows.Forms.GroupBox
    Friend WithEvents CO2Reduction As System.Windows.Forms.TextBox
    Friend WithEvents Results As System.Windows.Forms.GroupBox
    Friend WithEvents LowFrictionLubricants As System.Windows.Forms.CheckBox
    Friend WithEvents VehicleTechnologies As System.Windows.Forms.GroupBox
    Friend WithEvents VehicleType As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCar As System.Windows.Forms.RadioButton
    Friend WithEvents StandardCar As System.Windows.Forms.RadioButton
    Friend WithEvents LargeCar As System.Windows.Forms.RadioButton
    Friend WithEvents SmallMPV As System.Windows.Forms.RadioButton
    Friend WithEvents LargeMPV As System.Windows.Forms.RadioButton
    Friend WithEvents ClearAll As System.Windows.Forms.Button
    Friend WithEvents Truck As System.Windows.Forms.RadioButton
    Friend WithEvents MassReductionSelect As System.Windows.Forms.ComboBox
    Friend WithEvents AeroDragSelect As System.Windows.Forms.ComboBox
    Friend WithEvents MassReduction As System.Windows.Forms.TextBox
    Friend WithEvents AeroDragReduction As System.Windows.Forms.TextBox
    Friend WithEvents RollingResistanceReduction As System.Windows.Forms.TextBox
    Friend WithEvents RollingResistanceSelect As System.Windows.Forms.ComboBox
    Friend WithEvents EngineFrictionSelect As System.Windows.Forms.ComboBox
    Friend WithEvents EngineFrictionReduction As System.Windows.Forms.TextBox
    Friend WithEvents DownsizeAndTurbocharge As System.Windows.Forms.TextBox
    Friend WithEvents AdvancedGas As System.Windows.Forms.ComboBox
    Friend WithEvents SGDIEGR As System.Windows.Forms.CheckBox
    Friend WithEvents EightSpeedAutomatic As System.Windows.Forms.CheckBox
    Friend WithEvents OptimizedShiftLogic As System.Windows.Forms.CheckBox
    Friend WithEvents LowDragBrakes As System.Windows.Forms.CheckBox
    Friend WithEvents SecondaryAxleDisconnect As System.Windows.Forms.CheckBox
    Friend WithEvents AlternatorRegen As System.Windows.Forms.CheckBox
    Friend WithEvents HVAccessories As System.Windows.Forms.CheckBox
    Friend WithEvents ImprovedAccessories As System.Windows.Forms.CheckBox
    Friend WithEvents AdvancedDiesel As System.Windows.Forms.CheckBox
    Friend WithEvents PlugIn As System.Windows.Forms.TextBox
    Friend WithEvents PlugInSelect As System.Windows.Forms.ComboBox
    Friend WithEvents InfoBox1 As System.Windows.Forms.TextBox
    Friend WithEvents P2PowerText As System.Windows.Forms.TextBox
    Friend WithEvents MHEVPowerText As System.Windows.Forms.TextBox
    Friend WithEvents GreenScale As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents HighEfficiencyGearbox As System.Windows.Forms.TextBox
    Friend WithEvents HEGSelect As System.Windows.Forms.ComboBox
    Friend WithEvents CO2Emissions As System.Windows.Forms.TextBox
    Friend WithEvents CO2EmissionsScale As System.Windows.Forms.ProgressBar
    Friend WithEvents TwoValveToFourValve As System.Windows.Forms.CheckBox

End Class
