' Estimates the CO2 reduction for a chosen baseline vehicle after the user selects engine,
' transmission, road-load, accessory and hybrid technologies. Each checkbox and drop-down handler
' first clears the options that exclude its own, then calls Calculate_Result, which rebuilds the
' on/off flags from the controls and combines them with stored magnitudes and vehicle constants.
' Drop-down and vehicle handlers write shared fields that Calculate_Result only reads: k32–k34,
' k36, k44, k54, k67, k73, l70, g13–k13, m18, m22temp and i4. Those handlers must therefore set
' these fields before the recompute. Vehicle handlers also reload the hybrid motor sizes and
' gearbox gains, then call MildHybridCalc, P2HybridCalc and HEGCalc so that active selections
' follow the new vehicle.
Imports System.Math
''' <summary>
''' The form keeps all model state in public fields named by letter and number. Most l-fields are
''' 0/1 technology switches and k-fields hold the matching sizes. The other lettered fields hold the
''' intermediate and final values of one pass of Calculate_Result.
''' </summary>
Public Class ValdeLix

   ' Vehicle Technology Public Variables

   Public l32 As Integer = 0
   ''' <summary>
   ''' Each sized technology pairs an l-field switch with a k-field fraction, and the formulas
   ''' multiply them, so k has an effect only while l is 1. Choosing '10%' mass reduction gives l32
   ''' = 1 and k32 = 0.1.
   ''' </summary>
   Public k32 As Single = 0 'MR

   Public l33 As Integer = 0
   Public k33 As Single = 0 'ADR

   Public l34 As Integer = 0
   Public k34 As Single = 0 'RRR

   Public l35 As Integer = 0
   Public l36 As Integer = 0
   ''' <summary>
   ''' k36 selects the engine-friction level (0, 1 or 2), which scales the friction term in c84 by 0
   ''' for level 0, 0.95 for level 1 or 1.7 for level 2. l36 switches that term on.
   ''' </summary>
   Public k36 As Integer = 0
   Public l37 As Integer = 0
   Public l38 As Integer = 0
   Public l39 As Integer = 0
   Public l40 As Integer = 0
   Public l41 As Integer = 0
   Public l42 As Integer = 0
   Public l43 As Integer = 0
   Public l44 As Integer = 0
   ''' <summary>
   ''' k44 is the downsizing level (0.33, 0.42 or 0.5) set from AdvancedGas. It is used in c85 and
   ''' in the c86 factor 1.013 + 0.072*k44, and it counts only while l44 is 1.
   ''' </summary>
   Public k44 As Single = 0 'ADGas
   Public l45 As Integer = 0
   Public l46 As Integer = 0
   Public l47 As Integer = 0
   Public l48 As Integer = 0
   Public l49 As Integer = 0
   Public l50 As Integer = 0
   Public l51 As Integer = 0
   Public l52 As Integer = 0
   Public l53 As Integer = 0
   Public l54 As Integer = 0
   ''' <summary>
   ''' k54 is the gearbox gain that HEGCalc copies from HEG1 or HEG2 for the current vehicle.
   ''' </summary>
   Public k54 As Single = 0 'HEG
   Public l55 As Integer = 0
   Public l56 As Integer = 0
   Public l57 As Integer = 0
   Public l58 As Integer = 0
   Public k58 As Single = 0 'EPS
   Public l59 As Integer = 0
   Public l60 As Integer = 0
   Public l61 As Integer = 0
   Public l62 As Integer = 0
   Public l63 As Integer = 0
   Public l64 As Integer = 0
   Public l65 As Integer = 0
   Public l66 As Integer = 0
   Public l67 As Integer = 0
   ''' <summary>
   ''' k67 holds the motor size of whichever hybrid is checked and drives the exponential term of
   ''' c79. Mild and P2 both write it, which is one reason they exclude each other.
   ''' </summary>
   Public k67 As Single = 0 'hyb
   Public l68 As Integer = 0
   Public l69 As Integer = 0
   ''' <summary>
   ''' Unlike the flags, l70 is a weight of 0, 0.6, 1 or 1.6 from AdvancedGas. It scales c85's
   ''' factor (1 + 0.3*l70) and c86's 0.035 step.
   ''' </summary>
   Public l70 As Single = 0 'auto
   Public l71 As Integer = 0
   Public l73 As Integer = 0
   ''' <summary>
   ''' l73 and k73 carry the plug-in share. a24 is multiplied by (1 - k73*l73), so a 25% share cuts
   ''' a24 by a quarter.
   ''' </summary>
   Public k73 As Single = 0


   ' Vehicle Parameters Public Variables

   Public c79 As Single = 0
   Public c80 As Single = 0
   Public c81 As Single = 0
   Public c82 As Single = 0
   Public c83 As Single = 0
   Public c84 As Single = 0
   Public c85 As Single = 0
   Public c86 As Single = 0

   ''' <summary>
   ''' c79–c86 are the raw combined reductions per category, and e79–e86 are the same values after
   ''' the upper caps in Calculate_Result. e79–e85 feed d14–j14, and e86 feeds b20.
   ''' </summary>
   Public e79 As Single = 0
   Public e80 As Single = 0
   Public e81 As Single = 0
   Public e82 As Single = 0
   Public e83 As Single = 0
   Public e84 As Single = 0
   Public e85 As Single = 0
   Public e86 As Single = 0

   ''' <summary>
   ''' Vehicle handlers set these four fields; of them, only i4 is read by Calculate_Result, inside
   ''' the hybrid exponential of c79.
   ''' </summary>
   Public c4 As Single = 0
   Public e4 As Single = 0
   Public g4 As Single = 0
   Public i4 As Single = 0

   ''' <summary>
   ''' d12, e12 and f12 sum to 1.0, so d13 + e13 + f13 equals the remainder 1 - (g13 + … + l13).
   ''' </summary>
   Public d12 As Single = 0.23
   Public e12 As Single = 0.37
   Public f12 As Single = 0.4

   Public d13 As Single = 0
   Public e13 As Single = 0
   Public f13 As Single = 0
   Public g13 As Single = 0
   Public h13 As Single = 0
   Public i13 As Single = 0
   Public j13 As Single = 0
   Public k13 As Single = 0
   ''' <summary>
   ''' l13 is a fixed 0.3 share that is subtracted together with the vehicle shares g13–k13 when
   ''' d13–f13 are formed.
   ''' </summary>
   Public l13 As Single = 0.3
   Public m13 As Single = 0

   ''' <summary>
   ''' d14–j14 receive the capped reductions. Each one is applied as a (1 - x) factor to its
   ''' matching 13-row share to give the 15-row share.
   ''' </summary>
   Public d14 As Single = 0
   Public e14 As Single = 0
   Public f14 As Single = 0
   Public g14 As Single = 0
   Public h14 As Single = 0
   Public i14 As Single = 0
   Public j14 As Single = 0
   Public m14 As Single = 0

   Public d15 As Single = 0
   Public e15 As Single = 0
   Public f15 As Single = 0
   Public g15 As Single = 0
   Public h15 As Single = 0
   Public i15 As Single = 0
   Public j15 As Single = 0
   Public k15 As Single = 0
   Public l15 As Single = 0

   Public d16 As Single = 0
   Public e16 As Single = 0
   Public f16 As Single = 0

   ''' <summary>
   ''' Row 19 describes the baseline vehicle and row 20 the same quantities after technologies are
   ''' applied. b19 is reset to 0.36 before each use, and b20 takes e86.
   ''' </summary>
   Public b19 As Single = 0
   Public c19 As Single = 0
   Public d19 As Single = 0
   Public e19 As Single = 0
   Public f19 As Single = 0
   Public g19 As Single = 0
   Public h19 As Single = 0

   Public b20 As Single = 0
   Public c20 As Single = 0
   Public d20 As Single = 0
   Public e20 As Single = 0
   Public f20 As Single = 0
   Public g20 As Single = 0
   Public h20 As Single = 0

   ''' <summary>
   ''' a24 is the ratio of new to baseline energy use. a25–a29 are derived from it, and a29 is the
   ''' reduction that is displayed.
   ''' </summary>
   Public a24 As Single = 0
   Public a25 As Single = 0
   Public a26 As Single = 0
   Public a27 As Single = 0
   Public a28 As Single = 0
   Public a29 As Single = 0

   Public e23 As Single = 0

   Public i25 As Single = 0

   ''' <summary>
   ''' m18 and m22temp are per-vehicle inputs; every other m-field is derived from them in
   ''' Calculate_Result.
   ''' </summary>
   Public m18 As Single = 0
   Public m19 As Single = 0
   Public m20 As Single = 0

   Public m22 As Single = 0
   Public m22temp As Single = 0

   Public m23 As Single = 0
   Public m24 As Single = 0
   Public m25 As Single = 0

   Public m27 As Single = 0
   Public m28 As Single = 0
   Public m29 As Single = 0

   ' Drop Box Choice Public Variables

   Public float1 As Single = 0
   ''' <summary>
   ''' These are scratch values for the percentage drop-down handlers, which overwrite str1, int1,
   ''' str3 and float1 before each use, so they carry nothing between events.
   ''' </summary>
   Public float2 As Single = 0
   Public float3 As Single = 0
   Public float4 As Single = 0
   Public str1 As String = ""
   Public str2 As String = ""
   Public str3 As String = ""
   Public str4 As String = ""
   Public int1 As Integer = 0
   Public int2 As Integer = 0
   Public int3 As Integer = 0
   Public int4 As Integer = 0

   ''' <summary>
   ''' Per-vehicle hybrid motor sizes; MildHybridCalc and P2HybridCalc copy one of them into k67,
   ''' but only while that hybrid is checked.
   ''' </summary>
   Public MHEV_Motor_Size As Single = 0
   Public P2_Motor_Size As Single = 0

   ' High Efficiency Gearbox Screen Boxes

   Public HEG1 As Single = 0
   ''' <summary>
   ''' Per-vehicle gearbox gains for the two HEG levels, read by HEGCalc.
   ''' </summary>
   Public HEG2 As Single = 0

   ''' <summary>
   ''' Tare is subtracted from a29 to form co2red, and in this class it is set back to 0 only by
   ''' ClearAll.
   ''' </summary>
   Public Tare As Single = 0
   Public co2red As Single = 0


   ''' <summary>
   ''' Sets the title, attaches hover help to the controls, clears every selection and starts on the
   ''' small car.
   ''' </summary>
   Private Sub ValdeLix_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


      Me.Text = "IXDEZO Lumped Parameter Model MTE Version 3.10 "
      Me.Text = Me.Text & " %"

      ' Create the ToolTip and associate with the Form container.
      Dim toolTip1 As New ToolTip()

      ' Set up the delays for the ToolTip.

      toolTip1.AutoPopDelay = 5000
      ' The delays are in milliseconds: a tip appears after half a second and stays for five
      ' seconds.
      toolTip1.InitialDelay = 500
      toolTip1.ReshowDelay = 500

      ' ShowAlways lets the tips appear even when the form is not the active window.
      toolTip1.ShowAlways = True

      ' Set up the ToolTip text for the Object.

      toolTip1.SetToolTip(Me.TwoValveToFourValve, "Conversion to DOHC")
      toolTip1.SetToolTip(Me.LowFrictionLubricants, "Low friction lubricants throughout vehicle")
      toolTip1.SetToolTip(Me.EngineFrictionSelect, "Improvments in mechanical engine design")
      toolTip1.SetToolTip(Me.EngineFrictionReduction, "Improvments in mechanical engine design")
      toolTip1.SetToolTip(Me.IntakeCamPhasing, "Single cam phaser adjusts intake valve timing")
      toolTip1.SetToolTip(Me.DualCamPhasing, "Dual cam phaser adjusts intake and exhaust valve timing independently")
      toolTip1.SetToolTip(Me.CoupledCamPhasing, "Single cam phaser adjusts intake and exhaust valve timing together")
      toolTip1.SetToolTip(Me.CylinderDeactivation, "Disables cylinders during light engine loads")
      toolTip1.SetToolTip(Me.DiscreteVariableValveLift, "Two or three valve lift heights")
      toolTip1.SetToolTip(Me.ContinuousVariableValveLift, "Many valve lift heights")
      toolTip1.SetToolTip(Me.AdvancedGas, "Advanced gasoline engine selection")
      toolTip1.SetToolTip(Me.DownsizeAndTurbocharge, "Advanced gasoline engine selection")
      toolTip1.SetToolTip(Me.StoichiometricGasDirectInjection, "Gas Direct Injection")
      toolTip1.SetToolTip(Me.SGDIEGR, "Gas Direct Injection with CEGR")
      toolTip1.SetToolTip(Me.DieselLeanNoxTrap, "Diesel with Lean NOx Trap aftertreatment")
      toolTip1.SetToolTip(Me.DieselSelectiveCatalyticReduction, "Diesel with Selective Catalytic Reduction aftertreatment")
      toolTip1.SetToolTip(Me.AdvancedDiesel, "2020 Diesel (assume Tier2 Bin2 emissions")
      toolTip1.SetToolTip(Me.TransmissionTechnologies, "Default transmission is four speed automatic")
      toolTip1.SetToolTip(Me.OptimizedShiftLogic, "Gear selection based on best efficiency")
      toolTip1.SetToolTip(Me.AggressiveTorqueConverterLockup, "Applies only to automatic transmissions")
      toolTip1.SetToolTip(Me.HEGSelect, "Gearbox efficiency improvements")
      toolTip1.SetToolTip(Me.HighEfficiencyGearbox, "Gearbox efficiency improvements")
      toolTip1.SetToolTip(Me.MassReductionSelect, "Mass reduction % from null")
      toolTip1.SetToolTip(Me.MassReduction, "Mass reduction % from null")
      toolTip1.SetToolTip(Me.AeroDragSelect, "Aerodynamic drag reduction % from null")
      toolTip1.SetToolTip(Me.AeroDragReduction, "Aerodynamic drag reduction % from null")
      toolTip1.SetToolTip(Me.RollingResistanceSelect, "Tire rolling resistance reduction % from null")
      toolTip1.SetToolTip(Me.RollingResistanceReduction, "Tire rolling resistance reduction % from null")
      toolTip1.SetToolTip(Me.ElectricPowerSteering, "Electric Power Steering")
      toolTip1.SetToolTip(Me.LowDragBrakes, "Brake pads retract to reduce drag")
      toolTip1.SetToolTip(Me.SecondaryAxleDisconnect, "Four wheel drive components (if equipped) disconnect during normal conditions")
      toolTip1.SetToolTip(Me.StartStop, "Engine stops at idle")
      toolTip1.SetToolTip(Me.ImprovedAccessories, "Improved efficiency of accessory loads")
      toolTip1.SetToolTip(Me.ImprovedAlternator, "70% efficient alternator")
      toolTip1.SetToolTip(Me.AlternatorRegen, "Battery charges during deceleration")
      toolTip1.SetToolTip(Me.MildHybrid, "Belt driven alternator starter")
      toolTip1.SetToolTip(Me.P2Hybrid, "P2 style hybrid")
      toolTip1.SetToolTip(Me.HVAccessories, "High voltage accessories")
      toolTip1.SetToolTip(Me.PlugInSelect, "Utility factor for Plug In hybrid")
      toolTip1.SetToolTip(Me.PlugIn, "Utility factor for Plug In hybrid")
      toolTip1.SetToolTip(Me.ClearAll, "Clears all selections")
      toolTip1.SetToolTip(Me.CO2Reduction, "Carbon Dioxide reduction % from null")
      toolTip1.SetToolTip(Me.PictureBox1, "Link to IXDEZO website")

      ' Start With Settings for 2008 Ford Fiesta

      Clear_Conv()
      ' Clearing fires handlers that run Calculate_Result before any vehicle constants exist; the
      ' results that count come from the calls made after SmallCar is checked.
      Clear_Hybrid()
      ' Checking SmallCar fires its handler, which loads the vehicle and recomputes. The explicit
      ' Calculate_Result after it covers the case where SmallCar was already checked and no event
      ' fired.
      SmallCar.Checked = True
      Calculate_Result()


   End Sub

   ''' <summary>
   ''' Holding Alt+F11 shows an information text in InfoBox1 until the key is released.
   ''' </summary>
   Private Sub ValdeLix_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

      If e.KeyCode = Keys.F11 Then
         If e.Alt = True Then
            InfoBox1.Text = "Sample Bureau - Written by Alex Sample - LPM V2.11 Machine V4.17"
            InfoBox1.Visible = True
         End If
      End If

   End Sub

   ''' <summary>
   ''' Releasing F11 or F12 clears and hides the box, whether or not Alt is still held.
   ''' </summary>
   Private Sub ValdeLix_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

      If e.KeyCode = Keys.F11 Then
         InfoBox1.Text = ""
         InfoBox1.Visible = False
      ElseIf e.KeyCode = Keys.F12 Then
         InfoBox1.Text = ""
         InfoBox1.Visible = False
      End If

   End Sub

   ''' <summary>
   ''' Returns every conventional technology control to its null state. Each change that actually
   ''' alters a control fires its handler, so exclusion logic and Calculate_Result run many times
   ''' during one clear.
   ''' </summary>
   Private Sub Clear_Conv()

      ' Set Drop Down Boxes To Null
      AeroDragSelect.SelectedItem = "0%"
      RollingResistanceSelect.SelectedItem = "0%"
      EngineFrictionSelect.SelectedItem = "None"
      AdvancedGas.SelectedItem = "None"
      HEGSelect.SelectedItem = "None"
      MassReductionSelect.SelectedItem = "0%"
      PlugInSelect.SelectedItem = "0%"

      LowFrictionLubricants.Checked = False
      EngineFrictionSelect.SelectedItem = ""
      IntakeCamPhasing.Checked = False
      DualCamPhasing.Checked = False
      CoupledCamPhasing.Checked = False
      CylinderDeactivation.Checked = False
      DiscreteVariableValveLift.Checked = False
      ContinuousVariableValveLift.Checked = False
      StoichiometricGasDirectInjection.Checked = False
      FiveSpeedAutomatic.Checked = False
      AggressiveTorqueConverterLockup.Checked = False
      SixSpeedAutomatic.Checked = False
      StartStop.Checked = False
      ImprovedAlternator.Checked = False
      ElectricPowerSteering.Checked = False
      SGDIEGR.Checked = False
      LowDragBrakes.Checked = False
      SecondaryAxleDisconnect.Checked = False
      OptimizedShiftLogic.Checked = False
      EightSpeedAutomatic.Checked = False
      AdvancedDiesel.Checked = False
      DieselLeanNoxTrap.Checked = False
      DieselSelectiveCatalyticReduction.Checked = False
      ImprovedAccessories.Checked = False
      AlternatorRegen.Checked = False
      HVAccessories.Checked = False
      HEGSelect.SelectedItem = "None"
      TwoValveToFourValve.Checked = False

   End Sub

   ''' <summary>
   ''' Unchecking the hybrids fires their handlers, which set l67 to 0; the P2 handler also resets
   ''' the plug-in share.
   ''' </summary>
   Private Sub Clear_Hybrid()

      MildHybrid.Checked = False
      P2Hybrid.Checked = False

   End Sub

   ''' <summary>
   ''' Rebuilds the result in a fixed order: flags, category reductions, caps, baseline performance
   ''' line, reduced shares, CO2 figures, then display. Each block reads values written by the
   ''' blocks before it, so the blocks cannot be reordered.
   ''' </summary>
   Private Sub Calculate_Result()

      ' Checkbox flags are zeroed and then set again from the current Checked states, so an
      ' unchecked box contributes nothing. The flags owned by drop-down and hybrid handlers
      ' (l32–l34, l36, l44, l67, l70, l73) are not reset here and keep their last value.
      l35 = 0
      l37 = 0
      l38 = 0
      l39 = 0
      l40 = 0
      l41 = 0
      l42 = 0
      l43 = 0
      l45 = 0
      l46 = 0
      l47 = 0
      l48 = 0
      l49 = 0
      l50 = 0
      l51 = 0
      l52 = 0
      l53 = 0
      l54 = 0
      l55 = 0
      l57 = 0
      l58 = 0
      l59 = 0
      l60 = 0
      l61 = 0
      l62 = 0
      l63 = 0
      l64 = 0
      l65 = 0
      l66 = 0
      l68 = 0
      l69 = 0
      l71 = 0

      If LowFrictionLubricants.Checked = True Then
         l35 = 1
      End If

      If IntakeCamPhasing.Checked = True Then
         l38 = 1
      End If

      If DualCamPhasing.Checked = True Then
         l39 = 1
      End If

      If CoupledCamPhasing.Checked = True Then
         l40 = 1
      End If

      If CylinderDeactivation.Checked = True Then
         l41 = 1
      End If

      If DiscreteVariableValveLift.Checked = True Then
         l42 = 1
      End If

      If ContinuousVariableValveLift.Checked = True Then
         l43 = 1
      End If

      If FiveSpeedAutomatic.Checked = True Then
         l45 = 1
      End If

      If SixSpeedAutomatic.Checked = True Then
         l46 = 1
      End If

      If EightSpeedAutomatic.Checked = True Then
         l47 = 1
      End If

      If OptimizedShiftLogic.Checked = True Then
         l52 = 1
      End If

      If AggressiveTorqueConverterLockup.Checked = True Then
         l53 = 1
      End If

      If StartStop.Checked = True Then
         l55 = 1
      End If

      If AlternatorRegen.Checked = True Then
         l57 = 1
      End If

      If ElectricPowerSteering.Checked = True Then
         l58 = 1
         ' k58 is set here and not cleared, but the c83 term multiplies it by l58, which is reset
         ' above, so an unchecked box still adds nothing.
         k58 = 1
      End If

      If ImprovedAccessories.Checked = True Then
         l59 = 1
      End If

      If HVAccessories.Checked = True Then
         l60 = 1
      End If

      If ImprovedAlternator.Checked = True Then
         l61 = 1
      End If

      If StoichiometricGasDirectInjection.Checked = True Then
         l62 = 1
      End If

      If SGDIEGR.Checked = True Then
         l63 = 1
      End If

      If DieselLeanNoxTrap.Checked = True Then
         l65 = 1
      End If

      If DieselSelectiveCatalyticReduction.Checked = True Then
         l66 = 1
      End If

      If SecondaryAxleDisconnect.Checked = True Then
         l68 = 1
      End If

      If LowDragBrakes.Checked = True Then
         l69 = 1
      End If

      If AdvancedDiesel.Checked = True Then
         l71 = 1
      End If

      ' Any gearbox choice other than 'None' switches on l54; the size of the effect comes from
      ' k54, which HEGCalc sets.
      If HEGSelect.SelectedItem <> "None" Then
         l54 = 1
      End If

      If TwoValveToFourValve.Checked = True Then
         l37 = 1
      End If


      ' Determine Vehicle Technology Effects

      d13 = d12 * (1 - (g13 + h13 + i13 + j13 + k13 + l13))
      ' Like d13 above, e13 and f13 split the remaining share in the ratio 0.23 / 0.37 / 0.4. For
      ' the small car the remainder is 1 - 0.80532 = 0.19468, giving about 0.0448, 0.0720 and
      ' 0.0779.
      e13 = e12 * (1 - (g13 + h13 + i13 + j13 + k13 + l13))
      f13 = f12 * (1 - (g13 + h13 + i13 + j13 + k13 + l13))

      b19 = 0.36

      ' Each category combines its technologies as 1 - Π(1 - reduction), so the gains overlap
      ' rather than add. For example, 10% mass reduction plus low-drag brakes gives 1 - 0.9*0.965
      ' = 0.1315. With no hybrid and a non-zero i4, k67 is 0, so the exponent is minus infinity
      ' and Exp returns 0.
      c79 = 1 - ((1 - (k32 * l32 * 1)) * (1 - (0.11 * l56)) * (1 - (Exp(-0.6698 / (k67 / (0.746 * i4))) * l67)) * (1 - (0.035 * l69)))

      c80 = 1 - (1 - ((k33 * l33 * 0.85)))

      ' c81 reuses the mass term and adds rolling resistance at weight 0.8, so an 8% tyre
      ' reduction alone gives 0.064.
      c81 = 1 - ((1 - (k34 * l34 * 0.8)) * (1 - (k32 * l32 * 1)))

      ' Factors written as (1 + x) raise the remaining loss and so lower c82. The hybrid and
      ' advanced-diesel terms are subtracted after the product instead of being multiplied in. An
      ' eight-speed automatic alone gives 0.3.
      c82 = 1 - ((1 - (0.3 * l47)) * (1 + (0.05 * l48)) * (1 - (0.21 * l49)) * (1 - (0.25 * l50)) * (1 - (0.02 * l53)) * (1 - (k54 * l54)) * (1 - (0.032 * l55)) * (1 - (0.02 * l56)) * (1 - (0.06 * l68))) - (0.48 * l67) - (0.12 * l71)

      ' This is the accessory-loss reduction. A checked hybrid applies the 0.6 factor and HV
      ' accessories the 0.42 factor, so both together give 1 - 0.58*0.4 = 0.768, just under the
      ' 0.8 cap.
      c83 = 1 - ((1 - 0 * (l57))) * (1 - (0.22 * k58 * l58)) * (1 - (0.12 * l59)) * (1 - (0.42 * l60)) * (1 - (0.15 * l61)) * (1 - (0.6 * l67))

      ' The friction-select term is 0.075*0.95 = 0.07125 for EFR1 and 0.075*1.7 = 0.1275 for EFR2.
      ' Valve-train options and diesels enter as (1 + x), which adds friction. EFR2 with
      ' low-friction lubricants gives 1 - 0.98*0.8725 ≈ 0.145.
      c84 = 1 - ((1 - (0.02 * l35)) * (1 - l36 * 0.075 * If(k36 = 1, 0.95, If(k36 = 2, 1.7, 0.0))) * (1 + (0.025 * l37)) * (1 + (0.035 * l38)) * (1 + (0.025 * l39)) * (1 + (0.025 * l40)) * (1 + (0.025 * l41)) * (1 + (0.03 * l42)) * (1 + (0.03 * l43)) * (1 - (0 * k44 * l44)) * (1 - (0.04 * l52)) * (1 - (0.048 * l55)) * (1 - (0.03 * l56)) * (1 + (0.1 * l65)) * (1 + (0.1 * l71)))

      ' This is the pumping-loss reduction. Downsizing contributes 0.9*k44, so 18 bar alone gives
      ' 0.297. l70 enters as (1 + 0.3*l70), which lowers c85 as its weight grows.
      c85 = 1 - ((1 - (0.205 * l37)) * (1 - (0.135 * l38)) * (1 - (0.235 * l39)) * (1 - (0.235 * l40)) * (1 - (0.25 * l41)) * (1 - (0.27 * l42)) * (1 - (0.33 * l43)) * (1 - (0.9 * k44 * l44)) * (1 - (0.06 * l45)) * (1 - (0.41 * l48)) * (1 - (0.105 * l51)) * (1 - (0.04 * l52)) * (1 - (0.11 * l46)) * (1 - (0.05 * l47)) * (1 - (0.048 * l55)) * (1 - (0.03 * l56)) * (1 - (0.1 * l57)) * (1 - (0.41 * l64)) * (1 - (0.7 * l65)) * (1 - (0.7 * l66)) * (1 - 0 * l67) * (1 + (0.3 * l70)) * (1 - (0.7 * l71)))

      ' Starting from b19 = 0.36, each (b19 + step)/b19 ratio raises the value by that step's
      ' share. Left-to-right evaluation keeps the result equal to b19 times the product of the
      ' ratios, which the downsizing and road-load factors then scale. SGDI with EGR alone gives
      ' 0.36*0.382/0.36 = 0.382.
      c86 = b19 * (b19 + (0.002 * l38)) / b19 * (b19 + (0.002 * l39)) / b19 * (b19 + (0.002 * l40)) / b19 * (b19 + (0.0008 * l52)) / b19 * (b19 + (0.001 * l46)) / b19 * (b19 + (0.008 * l47)) / b19 * (b19 + (0.0055 * l62)) / b19 * (b19 + (0.022 * l63)) / b19 * (b19 + (0.015 * l64)) / b19 * (b19 + (0.1 * l65)) / b19 * (b19 + (0.115 * l66)) / b19 * (b19 + (0.035 * l67)) / _
       b19 * If(l44 = 1, (1.013 + 0.072 * k44), 1.0) * (1 - (0.12 * k32 * l32)) * (1 - (0.08 * k33 * l33)) * (1 - (0.08 * k34 * l34)) * (b19 + (0.035 * l70)) / b19 * (b19 + (0.056 * l71)) / b19

      ' Every raw value is limited only from above, for example c79 at 0.95 and c84 and c86 at
      ' 0.5. A result below the cap, including a negative one, passes through unchanged.
      If c79 < 0.95 Then
         e79 = c79
      Else
         e79 = 0.95
      End If

      If c80 < 1 Then
         e80 = c80
      Else
         e80 = 1
      End If

      If c81 < 1 Then
         e81 = c81
      Else
         e81 = 1
      End If

      If c82 < 0.6 Then
         e82 = c82
      Else
         e82 = 0.6
      End If

      If c83 < 0.8 Then
         e83 = c83
      Else
         e83 = 0.8
      End If

      If c84 < 0.5 Then
         e84 = c84
      Else
         e84 = 0.5
      End If

      If c85 < 0.9 Then
         e85 = c85
      Else
         e85 = 0.9
      End If

      If c86 < 0.5 Then
         e86 = c86
      Else
         e86 = 0.5
      End If

      ' Only the seven loss reductions go to row 14; the efficiency value e86 becomes b20 below.
      d14 = e79
      e14 = e80
      f14 = e81
      g14 = e82
      h14 = e83
      i14 = e84
      j14 = e85

      ' Calculate Performance Line Factors

      b19 = 0.36

      ' d19 equals b19 - (h13 + i13 + j13). For the small car this gives d19 = 0.36 - 0.12635 =
      ' 0.23365 and e19 ≈ 0.8332. With f19 = 1, g19 = d19 - g13 ≈ 0.19468, the same remainder used
      ' for d13–f13.
      c19 = 1 - ((h13 + i13 + j13) / b19)
      d19 = b19 * c19

      e19 = 1 - (g13 / d19)

      f19 = (d13 + e13 + f13) / (d13 + e13 + f13)

      g19 = d19 * e19 * f19
      h19 = 1

      ' Determine Advanced Technology Improvements

      b20 = e86

      ' Each share is cut by its capped reduction. h15–j15 are also scaled by b20/b19, so a higher
      ' efficiency value shrinks those losses too. With no technologies b20 = b19, and every
      ' 15-row equals its 13-row.
      d15 = d13 * (1 - d14)
      e15 = e13 * (1 - e14)
      f15 = f13 * (1 - f14)
      h15 = h13 * (b20 / b19) * (1 - h14)
      i15 = i13 * (b20 / b19) * (1 - i14)
      j15 = j13 * (b20 / b19) * (1 - j14)

      ' This repeats the row-19 construction on the reduced shares. g15 scales g13 by d20/d19, so
      ' it follows the new line.
      c20 = 1 - ((h15 + i15 + j15) / b20)
      d20 = b20 * c20
      g15 = g13 * (d20 / d19) * (1 - g14)
      e20 = 1 - (g15 / d20)
      f20 = (d15 + e15 + f15) / (d15 + e15 + f15)
      g20 = d20 * e20 * f20
      ' h20 is the fraction of the d/e/f shares that remains; if only d14 = 0.1, then h20 = 1 -
      ' 0.1*0.23 = 0.977.
      h20 = (d15 + e15 + f15) / (d13 + e13 + f13)


      ' Determine Baseline Data

      i25 = b19 - 0.11
      ' Two baseline emission figures are formed with the same 9087 factor: m20 from m18 and m25
      ' from m22. For the small car, m22 ≈ 1.778/0.19468 ≈ 9.13, m20 ≈ 220.6 and m25 ≈ 228.
      m22 = m22temp / e19 / d19
      m19 = 1 / m18
      m20 = m19 * 9087

      m23 = 10.64 / (m22 * 3600 / 44 / 2797.115)
      m24 = 1 / m23
      m25 = m24 * 9087


      ' Determine Advanced Technology Effects Data

      a24 = h20 * g19 / (h19 * g20) * (1 - k73 * l73)
      ' a24 equals h20*g19/g20, reduced by the plug-in share. With no technologies h20 = 1 and g20
      ' = g19, so a24 = 1, m29 = m25 and a29 = 0.
      m28 = a24 * m24

      ' Any diesel option (l65, l66 or l71) divides m28 by 1.117 and switches m29 from 9087 to
      ' 10180. Both checks read the same sum, so they always apply together.
      If l65 + l66 + l71 > 0 Then
         m28 = m28 / 1.117
      End If

      m27 = 1 / m28

      m29 = m28 * 9087

      If l65 + l66 + l71 > 0 Then
         m29 = m28 * 10180
      End If

      ' a25–a28 are alternative forms of the same ratio; only a29, measured against the m25
      ' baseline, is displayed.
      a25 = 1 - a24
      a26 = 1 / a24 - 1
      a27 = m27 / m23 - 1
      a28 = 1 - m29 / m20
      a29 = 1 - m29 / m25

      ' Converts the fraction to a percentage with one decimal. For example, 0.12345 + 0.0005 =
      ' 0.12395, Int(123.95) = 123, and 123/10 = 12.3. Int rounds toward minus infinity, and any
      ' negative result is clamped to 0 next.
      a29 = a29 + 0.0005
      a29 = Int(a29 * 1000)
      a29 = a29 / 10

      If a29 < 0 Then
         a29 = 0
      End If

      ' co2red is the reduction relative to Tare, cut to one decimal the same way; this method
      ' stores it but does not display it.
      co2red = a29 - Tare
      co2red = Int(co2red * 10)
      co2red = co2red / 10

      ' Str puts a leading space before non-negative numbers, which separates the value from the
      ' '='. Int makes the emission a whole number.
      CO2Reduction.Text = "Carbon Dioxide Reduction =" & Str(a29) & "%"
      CO2Emissions.Text = "Carbon Dioxide Emission =" & Str(Int(m29)) & " grams/mile"
      CO2EmissionsScale.Value = m29
      P2PowerText.Text = Str(P2_Motor_Size)
      MHEVPowerText.Text = Str(MHEV_Motor_Size)

      ' GreenScale is updated only when a29 lies between 0 and 100; any other value leaves it
      ' where it was.
      If a29 >= 0 And a29 <= 100 Then
         GreenScale.Value = a29
      End If

   End Sub

   ''' <summary>
   ''' The three cam-phasing options exclude each other. Unchecking the others fires their handlers,
   ''' each of which recomputes, and the last Calculate_Result sees the final state.
   ''' </summary>
   Private Sub IntakeCamPhasing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntakeCamPhasing.CheckedChanged

      If IntakeCamPhasing.Checked = True Then
         DualCamPhasing.Checked = False
         CoupledCamPhasing.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub DualCamPhasing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DualCamPhasing.CheckedChanged

      If DualCamPhasing.Checked = True Then
         IntakeCamPhasing.Checked = False
         CoupledCamPhasing.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub CoupledCamPhasing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoupledCamPhasing.CheckedChanged

      If CoupledCamPhasing.Checked = True Then
         IntakeCamPhasing.Checked = False
         DualCamPhasing.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Discrete lift, continuous lift and cylinder deactivation exclude each other in the same way.
   ''' </summary>
   Private Sub DiscreteVariableValveLift_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscreteVariableValveLift.CheckedChanged

      If DiscreteVariableValveLift.Checked = True Then
         ContinuousVariableValveLift.Checked = False
         CylinderDeactivation.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub ContinuousVariableValveLift_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinuousVariableValveLift.CheckedChanged

      If ContinuousVariableValveLift.Checked = True Then
         DiscreteVariableValveLift.Checked = False
         CylinderDeactivation.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Maps the choice to k36 and l36, and other item text leaves both unchanged. Either EFR level
   ''' clears advanced diesel, and checking advanced diesel resets this box to 'None'.
   ''' </summary>
   Private Sub EngineFrictionSelect_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EngineFrictionSelect.SelectedValueChanged

      If EngineFrictionSelect.SelectedItem = "None" Then
         k36 = 0
         l36 = 0
      End If

      If EngineFrictionSelect.SelectedItem = "EFR1" Then
         k36 = 1
         l36 = 1
         AdvancedDiesel.Checked = False
      End If

      If EngineFrictionSelect.SelectedItem = "EFR2" Then
         k36 = 2
         l36 = 1
         AdvancedDiesel.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Copies the current vehicle's gain for the selected level into k54, and any other item leaves
   ''' k54 as it was. It must run after HEG1 and HEG2 are assigned, which is why the vehicle
   ''' handlers call it after setting them.
   ''' </summary>
   Private Sub HEGCalc()

      If HEGSelect.SelectedItem = "None" Then
         k54 = 0
      End If

      If HEGSelect.SelectedItem = "HEG1" Then
         k54 = HEG1
      End If

      If HEGSelect.SelectedItem = "HEG2" Then
         k54 = HEG2
      End If

   End Sub
   ''' <summary>
   ''' Sets k44, l44 and the l70 weight for the chosen engine. The SGDI boxes are re-enabled first,
   ''' so only the options that force an injection state keep them locked. All choices except 'None'
   ''' and 'ATK2 w/o CEGR' also clear the diesel boxes through DownsizeCalc.
   ''' </summary>
   Private Sub AdvancedGas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedGas.SelectedIndexChanged

      StoichiometricGasDirectInjection.Enabled = True
      SGDIEGR.Enabled = True

      If AdvancedGas.SelectedItem = "None" Then
         k44 = 0
         l44 = 0
         l70 = 0
      End If

      If AdvancedGas.SelectedItem = "18 Bar" Then
         k44 = 0.33
         l44 = 1
         l70 = 0
         DownsizeCalc()
      End If

      If AdvancedGas.SelectedItem = "21 Bar" Then
         k44 = 0.42
         l44 = 1
         l70 = 0
         DownsizeCalc()
      End If

      If AdvancedGas.SelectedItem = "24 Bar" Then
         k44 = 0.5
         l44 = 1
         l70 = 0
         DownsizeCalc()
      End If

      If AdvancedGas.SelectedItem = "ATK1" Then
         k44 = 0
         l44 = 0
         l70 = 1
         DownsizeCalc()
      End If

      If AdvancedGas.SelectedItem = "ATK2 w/o CEGR" Then
         k44 = 0
         l44 = 0
         l70 = 0.6
         ' Checking SGDI fires its handler, which clears SGDI with EGR and every diesel option.
         StoichiometricGasDirectInjection.Checked = True
         StoichiometricGasDirectInjection.Enabled = False
         SGDIEGR.Checked = False
         SGDIEGR.Enabled = False
      End If

      If AdvancedGas.SelectedItem = "ATK2 w/ CEGR" Then
         k44 = 0
         l44 = 0
         l70 = 1.6
         StoichiometricGasDirectInjection.Checked = False
         StoichiometricGasDirectInjection.Enabled = False
         SGDIEGR.Checked = True
         SGDIEGR.Enabled = False
         DownsizeCalc()
      End If

      If AdvancedGas.SelectedItem = "Miller" Then
         k44 = 0.42
         l44 = 1
         l70 = 1.6
         StoichiometricGasDirectInjection.Checked = False
         StoichiometricGasDirectInjection.Enabled = False
         SGDIEGR.Checked = True
         SGDIEGR.Enabled = False
         DownsizeCalc()
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Gasoline downsizing excludes every diesel option. Each box that changes recomputes through
   ''' its own handler.
   ''' </summary>
   Private Sub DownsizeCalc()

      DieselSelectiveCatalyticReduction.Checked = False
      DieselLeanNoxTrap.Checked = False
      AdvancedDiesel.Checked = False

   End Sub

   Private Sub CylinderDeactivation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CylinderDeactivation.CheckedChanged

      If CylinderDeactivation.Checked = True Then
         ContinuousVariableValveLift.Checked = False
         DiscreteVariableValveLift.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' SGDI excludes SGDI with EGR and all diesel options.
   ''' </summary>
   Private Sub StoichiometricGasDirectInjection_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StoichiometricGasDirectInjection.CheckedChanged

      If StoichiometricGasDirectInjection.Checked = True Then
         DieselLeanNoxTrap.Checked = False
         DieselSelectiveCatalyticReduction.Checked = False
         SGDIEGR.Checked = False
         AdvancedDiesel.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' A diesel option also resets the gasoline engine choice to 'None', and that handler re-enables
   ''' the SGDI boxes.
   ''' </summary>
   Private Sub DieselLeanNoxTrap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DieselLeanNoxTrap.CheckedChanged

      If DieselLeanNoxTrap.Checked = True Then
         StoichiometricGasDirectInjection.Checked = False
         DieselSelectiveCatalyticReduction.Checked = False
         SGDIEGR.Checked = False
         AdvancedDiesel.Checked = False
         AdvancedGas.SelectedItem = "None"
      End If

      Calculate_Result()

   End Sub

   Private Sub DieselSelectiveCatalyticReduction_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DieselSelectiveCatalyticReduction.CheckedChanged

      If DieselSelectiveCatalyticReduction.Checked = True Then
         StoichiometricGasDirectInjection.Checked = False
         DieselLeanNoxTrap.Checked = False
         SGDIEGR.Checked = False
         AdvancedDiesel.Checked = False
         AdvancedGas.SelectedItem = "None"
      End If

      Calculate_Result()

   End Sub

   Private Sub SGDIEGR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SGDIEGR.CheckedChanged

      If SGDIEGR.Checked = True Then
         StoichiometricGasDirectInjection.Checked = False
         DieselLeanNoxTrap.Checked = False
         DieselSelectiveCatalyticReduction.Checked = False
         AdvancedDiesel.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Start-stop, improved alternator, improved accessories and alternator regen each exclude both
   ''' hybrids and HV accessories. Checking a hybrid or HV accessories clears them in turn.
   ''' </summary>
   Private Sub StartStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartStop.CheckedChanged

      If StartStop.Checked = True Then
         MildHybrid.Checked = False
         P2Hybrid.Checked = False
         HVAccessories.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' The EPS flag is read from the checkbox inside Calculate_Result, so recomputing is all this
   ''' handler needs to do.
   ''' </summary>
   Private Sub ElectricPowerSteering_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElectricPowerSteering.CheckedChanged

      If ElectricPowerSteering.Checked = True Then

      End If

      Calculate_Result()

   End Sub

   Private Sub ImprovedAlternator_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprovedAlternator.CheckedChanged

      If ImprovedAlternator.Checked = True Then
         MildHybrid.Checked = False
         P2Hybrid.Checked = False
         HVAccessories.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Advanced diesel excludes the other injection and aftertreatment choices, low-friction
   ''' lubricants, engine friction reduction and gasoline downsizing.
   ''' </summary>
   Private Sub AdvancedDiesel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedDiesel.CheckedChanged

      If AdvancedDiesel.Checked = True Then
         StoichiometricGasDirectInjection.Checked = False
         DieselLeanNoxTrap.Checked = False
         DieselSelectiveCatalyticReduction.Checked = False
         SGDIEGR.Checked = False
         LowFrictionLubricants.Checked = False
         EngineFrictionSelect.SelectedItem = "None"
         AdvancedGas.SelectedItem = "None"
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Sets the shared flag l67 and loads this vehicle's motor size before recomputing. When P2 is
   ''' checked, it unchecks Mild, and this handler sets l67 to 0. The P2 handler then sets l67 back
   ''' to 1 afterwards, so the final state is correct.
   ''' </summary>
   Private Sub MildHybrid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MildHybrid.CheckedChanged

      If MildHybrid.Checked = True Then
         P2Hybrid.Checked = False
         StartStop.Checked = False
         ImprovedAlternator.Checked = False
         ImprovedAccessories.Checked = False
         AlternatorRegen.Checked = False
         l67 = 1
      Else
         l67 = 0
      End If

      MildHybridCalc()

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Writes k67 only while Mild is checked, so a vehicle change leaves a P2 size in place.
   ''' </summary>
   Private Sub MildHybridCalc()

      If MildHybrid.Checked = True Then
         k67 = MHEV_Motor_Size
      End If

   End Sub

   ''' <summary>
   ''' Works like the mild-hybrid handler but uses the P2 motor size.
   ''' </summary>
   Private Sub P2Hybrid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2Hybrid.CheckedChanged

      If P2Hybrid.Checked = True Then
         MildHybrid.Checked = False
         StartStop.Checked = False
         ImprovedAlternator.Checked = False
         ImprovedAccessories.Checked = False
         AlternatorRegen.Checked = False
         l67 = 1
      Else
         l67 = 0
         ' A plug-in share needs the P2 hybrid that choosing it checks, so it goes with it.
         PlugInSelect.SelectedItem = "0%"
      End If

      P2HybridCalc()

      Calculate_Result()

   End Sub

   Private Sub P2HybridCalc()

      If P2Hybrid.Checked = True Then
         k67 = P2_Motor_Size
      End If

   End Sub

   ''' <summary>
   ''' Options without exclusions only recompute; their flags are read from the checkboxes.
   ''' </summary>
   Private Sub LowFrictionLubricants_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowFrictionLubricants.CheckedChanged

      Calculate_Result()

   End Sub

   Private Sub LowDragBrakes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowDragBrakes.CheckedChanged

      Calculate_Result()

   End Sub

   Private Sub HVAccessories_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HVAccessories.CheckedChanged

      If HVAccessories.Checked = True Then
         StartStop.Checked = False
         ImprovedAlternator.Checked = False
         ImprovedAccessories.Checked = False
         AlternatorRegen.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub ImprovedAccessories_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprovedAccessories.CheckedChanged

      If ImprovedAccessories.Checked = True Then
         MildHybrid.Checked = False
         P2Hybrid.Checked = False
         HVAccessories.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub SecondaryAxleDisconnect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryAxleDisconnect.CheckedChanged

      Calculate_Result()

   End Sub

   Private Sub AlternatorRegen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlternatorRegen.CheckedChanged

      If AlternatorRegen.Checked = True Then
         MildHybrid.Checked = False
         P2Hybrid.Checked = False
         HVAccessories.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub OptimizedShiftLogic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptimizedShiftLogic.CheckedChanged

      Calculate_Result()

   End Sub

   Private Sub AggressiveTorqueConverterLockup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AggressiveTorqueConverterLockup.CheckedChanged

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' The five-, six- and eight-speed automatics exclude each other. With none checked, no
   ''' transmission flag is set.
   ''' </summary>
   Private Sub FiveSpeedAutomatic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveSpeedAutomatic.CheckedChanged

      If FiveSpeedAutomatic.Checked = True Then
         SixSpeedAutomatic.Checked = False
         EightSpeedAutomatic.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub SixSpeedAutomatic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixSpeedAutomatic.CheckedChanged

      If SixSpeedAutomatic.Checked = True Then
         FiveSpeedAutomatic.Checked = False
         EightSpeedAutomatic.Checked = False
      End If

      Calculate_Result()

   End Sub

   Private Sub EightSpeedAutomatic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EightSpeedAutomatic.CheckedChanged

      If EightSpeedAutomatic.Checked = True Then
         FiveSpeedAutomatic.Checked = False
         SixSpeedAutomatic.Checked = False
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Passes the web address to Process.Start, which opens it through the shell's default handler.
   ''' </summary>
   Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

      Process.Start("http://www.agency.example/")

   End Sub

   ''' <summary>
   ''' Loads the small-car baseline: constants, loss shares, m18 and m22temp, motor sizes and
   ''' gearbox gains. Each value is assigned before the Calc call that reads it, and all are
   ''' assigned before Calculate_Result. The handler does nothing when its control is unchecked, so
   ''' a vehicle switch recomputes only in the newly checked handler.
   ''' </summary>
   Private Sub SmallCar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmallCar.CheckedChanged

      If SmallCar.Checked = True Then

         ' 2008 Ford Fiesta
         c4 = 106
         e4 = 103
         g4 = 2625
         i4 = 10.82

         g13 = 0.03897
         h13 = 0.01563
         i13 = 0.06643
         j13 = 0.04429
         k13 = 0.34

         m18 = 41.2
         m22temp = 1.778

         MHEV_Motor_Size = 4.4
         MildHybridCalc()

         P2_Motor_Size = 16.5
         P2HybridCalc()

         HEG1 = 0.07
         HEG2 = 0.3
         HEGCalc()

         Calculate_Result()
         PictureBox2.Image = My.Resources.Fiesta

      End If

   End Sub

   ''' <summary>
   ''' Same sequence as the small car, with the standard car's numbers.
   ''' </summary>
   Private Sub StandardCar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandardCar.CheckedChanged

      If StandardCar.Checked = True Then

         ' 2008 Toyota Camry
         c4 = 158
         e4 = 161
         g4 = 3625
         i4 = 11.33

         g13 = 0.04159
         h13 = 0.01312
         i13 = 0.07931
         j13 = 0.05287
         k13 = 0.34

         m18 = 32.0
         m22temp = 2.069

         MHEV_Motor_Size = 5.9
         MildHybridCalc()

         P2_Motor_Size = 37
         P2HybridCalc()

         HEG1 = 0.07
         HEG2 = 0.3
         HEGCalc()

         Calculate_Result()
         PictureBox2.Image = My.Resources.Camry

      End If

   End Sub

   ''' <summary>
   ''' Same sequence, with the large car's numbers.
   ''' </summary>
   Private Sub LargeCar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargeCar.CheckedChanged

      If LargeCar.Checked = True Then

         ' 2008 Mercedes C300
         c4 = 250
         e4 = 250
         g4 = 4000
         i4 = 14.78

         g13 = 0.03875
         h13 = 0.0108
         i13 = 0.08337
         j13 = 0.05558
         k13 = 0.34

         m18 = 25.5
         m22temp = 2.503

         MHEV_Motor_Size = 7.4
         MildHybridCalc()

         P2_Motor_Size = 43
         P2HybridCalc()

         HEG1 = 0.07
         HEG2 = 0.3
         HEGCalc()

         Calculate_Result()
         PictureBox2.Image = My.Resources.C300

      End If

   End Sub


   ''' <summary>
   ''' Same sequence, with the small MPV's numbers.
   ''' </summary>
   Private Sub SmallMPV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmallMPV.CheckedChanged

      If SmallMPV.Checked = True Then

         ' 2008 Mazda CX5
         c4 = 169
         e4 = 161
         g4 = 4000
         i4 = 15.08

         g13 = 0.0442
         h13 = 0.01262
         i13 = 0.06631
         j13 = 0.04421
         k13 = 0.34

         m18 = 28.8
         m22temp = 2.533

         MHEV_Motor_Size = 7.2
         MildHybridCalc()

         P2_Motor_Size = 33
         P2HybridCalc()

         HEG1 = 0.07
         HEG2 = 0.3
         HEGCalc()


         Calculate_Result()
         PictureBox2.Image = My.Resources.CX5

      End If

   End Sub

   ''' <summary>
   ''' Same sequence, with the large MPV's numbers.
   ''' </summary>
   Private Sub LargeMPV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargeMPV.CheckedChanged

      If LargeMPV.Checked = True Then

         ' 2008 Mercedes Minivan
         c4 = 205
         e4 = 240
         g4 = 4500
         i4 = 15.84

         g13 = 0.03869
         h13 = 0.01035
         i13 = 0.07969
         j13 = 0.05313
         k13 = 0.34

         m18 = 23.1
         m22temp = 2.729

         MHEV_Motor_Size = 7.4
         MildHybridCalc()

         P2_Motor_Size = 35
         P2HybridCalc()

         HEG1 = 0.07
         HEG2 = 0.3
         HEGCalc()

         Calculate_Result()
         PictureBox2.Image = My.Resources.Minivan

      End If

   End Sub

   ''' <summary>
   ''' Same sequence, but the truck's HEG1 gain is 0, so choosing the first gearbox level adds no
   ''' gain.
   ''' </summary>
   Private Sub Truck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Truck.CheckedChanged

      If Truck.Checked = True Then

         ' 2010 Ford F-150
         c4 = 300
         e4 = 365
         g4 = 6000
         i4 = 22.86

         g13 = 0.04559
         h13 = 0.01576
         i13 = 0.0753
         j13 = 0.0502
         k13 = 0.34

         m18 = 17.6
         m22temp = 3.789

         MHEV_Motor_Size = 9.7
         MildHybridCalc()

         P2_Motor_Size = 45
         P2HybridCalc()

         HEG1 = 0
         HEG2 = 0.17
         HEGCalc()

         Calculate_Result()
         PictureBox2.Image = My.Resources.F150

      End If

   End Sub

   ''' <summary>
   ''' Resets all selections and Tare, then returns to the small car. The final Calculate_Result
   ''' covers the case where SmallCar was already checked.
   ''' </summary>
   Private Sub ClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAll.Click

      Clear_Conv()
      Clear_Hybrid()
      Tare = 0
      SmallCar.Checked = True
      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Parses an item of the form number-plus-'%': the last character is dropped and Val reads the
   ''' number, so '10%' gives 0.1. A value above 0 switches the flag on with that fraction, and '0%'
   ''' clears both. Each item must have at least one character, because Mid rejects the length of -1
   ''' that an empty item would give.
   ''' </summary>
   Private Sub AeroDragSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AeroDragSelect.SelectedIndexChanged

      str1 = AeroDragSelect.SelectedItem

      int1 = Len(str1) - 1
      str3 = Mid(str1, 1, int1)
      float1 = Val(str3) / 100

      If float1 > 0 Then
         l33 = 1
         k33 = float1
      Else
         l33 = 0
         k33 = 0
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Same parsing, for mass reduction into l32 and k32, which are used in c79, c81 and c86.
   ''' </summary>
   Private Sub MassReductionSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MassReductionSelect.SelectedIndexChanged

      str1 = MassReductionSelect.SelectedItem

      int1 = Len(str1) - 1
      str3 = Mid(str1, 1, int1)
      float1 = Val(str3) / 100

      If float1 > 0 Then
         l32 = 1
         k32 = float1
      Else
         l32 = 0
         k32 = 0
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Same parsing, for rolling resistance into l34 and k34, weighted 0.8 in c81 and 0.08 in c86.
   ''' </summary>
   Private Sub RollingResistanceSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RollingResistanceSelect.SelectedIndexChanged

      str1 = RollingResistanceSelect.SelectedItem

      int1 = Len(str1) - 1
      str3 = Mid(str1, 1, int1)
      float1 = Val(str3) / 100

      If float1 > 0 Then
         l34 = 1
         k34 = float1
      Else
         l34 = 0
         k34 = 0
      End If

      Calculate_Result()

   End Sub


   ''' <summary>
   ''' A non-zero plug-in share requires the P2 hybrid, so this handler checks P2 before parsing.
   ''' That fires a recompute with the old share, and the final call here uses the new one.
   ''' </summary>
   Private Sub PlugInSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlugInSelect.SelectedIndexChanged

      str1 = PlugInSelect.SelectedItem

      If str1 <> "0%" Then
         P2Hybrid.Checked = True
      End If

      int1 = Len(str1) - 1
      str3 = Mid(str1, 1, int1)
      float1 = Val(str3) / 100

      If float1 > 0 Then
         l73 = 1
         k73 = float1
      Else
         l73 = 0
         k73 = 0
      End If

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' Refreshes k54 for the current vehicle before recomputing; l54 itself is derived from the
   ''' selection text inside Calculate_Result.
   ''' </summary>
   Private Sub HEGSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HEGSelect.SelectedIndexChanged

      HEGCalc()

      Calculate_Result()

   End Sub

   ''' <summary>
   ''' The valve conversion flag l37 adds friction in c84 and gives a 0.205 pumping reduction in
   ''' c85.
   ''' </summary>
   Private Sub TwoValveToFourValve_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoValveToFourValve.CheckedChanged

      Calculate_Result()

   End Sub

End Class
