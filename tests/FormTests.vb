''' <summary>
''' Each test creates the real form, shows it so that its Load handler runs, and works its
''' controls by name as a user would.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Exact text of the CO2Reduction box when nothing is chosen; tests compare against it to tell
    ''' whether a choice moved the result, so any change to its wording or number format breaks many
    ''' assertions at once.
    ''' </summary>
    Private Const NoReduction As String = "Carbon Dioxide Reduction = 0%"

    ''' <summary>
    ''' Showing the form is what makes its Load handler run, so defaults such as the selected
    ''' vehicle class are set before a test touches any control; each caller disposes the form
    ''' through Using.
    ''' </summary>
    Private Shared Function Start() As Global.ValdeLix.ValdeLix
        Dim form As New Global.ValdeLix.ValdeLix()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Searches nested containers too, because the second argument is True, and takes the first
    ''' match; an unknown name throws IndexOutOfRangeException on the empty result, and a control of
    ''' another type throws InvalidCastException.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Box(form As Form, name As String) As CheckBox
        Return Find(Of CheckBox)(form, name)
    End Function

    Private Shared Function Reduction(form As Form) As String
        Return Find(Of TextBox)(form, "CO2Reduction").Text
    End Function

    ''' <summary>Ticks one box and returns the reduction it gives, leaving the box unticked.</summary>
    Private Shared Function ReductionOf(form As Form, name As String) As String
        ' The reading shows this box on its own only when nothing else is ticked; unticking it
        ' afterwards puts the form back in that state for the next call.
        Box(form, name).Checked = True
        Dim result = Reduction(form)
        Box(form, name).Checked = False
        Return result
    End Function

    ''' <summary>Ticking any of the boxes unticks each of the others.</summary>
    Private Shared Sub AssertExcludeEachOther(form As Form, ParamArray names() As String)
        ' Checks every ordered pair, ticking the other box first and then this one; three names
        ' give six pairs: (A,B), (A,C), (B,A), (B,C), (C,A), (C,B).
        For Each name In names
            For Each other In names
                If other <> name Then
                    Box(form, other).Checked = True
                    Box(form, name).Checked = True
                    Assert.False(Box(form, other).Checked)
                End If
            Next
        Next
        ' The last pair ticks the final name, so it is still ticked after the loop; clearing it
        ' returns the form to no choice in this group before the next check.
        Box(form, names(names.Length - 1)).Checked = False
    End Sub

    <Fact>
    Public Sub StartsAsSmallCarWithNoReduction()
        Using form = Start()
            Assert.Equal("IXDEZO Lumped Parameter Model MTE Version 3.10  %", form.Text)
            ' SmallCar must already be selected after Load, with no reduction shown before any
            ' input.
            Assert.True(Find(Of RadioButton)(form, "SmallCar").Checked)
            Assert.Equal(NoReduction, Reduction(form))
        End Using
    End Sub

    <Fact>
    Public Sub VehicleClassLoadsItsDataAndPicture()
        Using form = Start()
            ' With precision 1, xUnit rounds both values to one decimal place before comparing, so
            ' any m29 that rounds to 228.2 passes.
            Assert.Equal(228.2, form.m29, 1)
            Dim picture = Find(Of PictureBox)(form, "PictureBox2")
            Dim smallCarPicture = picture.Image
            Find(Of RadioButton)(form, "Truck").Checked = True
            Assert.Equal(546.7, form.m29, 1)
            Assert.Equal(NoReduction, Reduction(form))
            Assert.NotNull(picture.Image)
            ' NotSame requires a different Image object, not just a non-null one, so reassigning
            ' the same picture for both classes would fail.
            Assert.NotSame(smallCarPicture, picture.Image)

            Find(Of RadioButton)(form, "SmallCar").Checked = True
            ' P2Hybrid is ticked under SmallCar and its text kept, so the Truck reading below can
            ' be compared against it.
            Box(form, "P2Hybrid").Checked = True
            Dim smallCarHybrid = Reduction(form)
            Find(Of RadioButton)(form, "Truck").Checked = True
            Assert.Equal(45, form.k67)
            ' The same hybrid choice must give a different reduction text once the class is Truck,
            ' so the result depends on vehicle class as well as on the technology.
            Assert.NotEqual(smallCarHybrid, Reduction(form))
        End Using
    End Sub

    <Fact>
    Public Sub EngineTechnologiesReduceAndExcludeEachOther()
        Using form = Start()
            Assert.NotEqual(NoReduction, ReductionOf(form, "IntakeCamPhasing"))

            AssertExcludeEachOther(form, "IntakeCamPhasing", "DualCamPhasing", "CoupledCamPhasing")
            AssertExcludeEachOther(form, "DiscreteVariableValveLift", "ContinuousVariableValveLift", "CylinderDeactivation")
            AssertExcludeEachOther(form, "StoichiometricGasDirectInjection", "SGDIEGR", "DieselLeanNoxTrap",
                                   "DieselSelectiveCatalyticReduction", "AdvancedDiesel")

            ' Sets a ticked box and two list choices, then ticks AdvancedDiesel; it must clear the
            ' box and put both lists back to "None".
            Box(form, "LowFrictionLubricants").Checked = True
            Find(Of ComboBox)(form, "EngineFrictionSelect").SelectedItem = "EFR1"
            Find(Of ComboBox)(form, "AdvancedGas").SelectedItem = "18 Bar"
            Box(form, "AdvancedDiesel").Checked = True
            Assert.False(Box(form, "LowFrictionLubricants").Checked)
            Assert.Equal("None", Find(Of ComboBox)(form, "EngineFrictionSelect").SelectedItem)
            Assert.Equal("None", Find(Of ComboBox)(form, "AdvancedGas").SelectedItem)
        End Using
    End Sub

    <Fact>
    Public Sub EngineFrictionAndAdvancedGasSelections()
        Using form = Start()
            Dim friction = Find(Of ComboBox)(form, "EngineFrictionSelect")
            friction.SelectedItem = "EFR1"
            Dim efr1 = form.a29
            friction.SelectedItem = "EFR2"
            ' EFR1 must give a positive a29, and EFR2 a larger one; `And` evaluates both sides
            ' here.
            Assert.True(efr1 > 0 And form.a29 > efr1)
            ' Reset to "None" so the advanced gas checks below start with no friction choice.
            friction.SelectedItem = "None"

            Dim gas = Find(Of ComboBox)(form, "AdvancedGas")
            ' This choice must tick SGDIEGR and disable both direct injection boxes, and choosing
            ' "None" must enable them again.
            gas.SelectedItem = "ATK2 w/ CEGR"
            Assert.True(Box(form, "SGDIEGR").Checked)
            Assert.False(Box(form, "SGDIEGR").Enabled)
            Assert.False(Box(form, "StoichiometricGasDirectInjection").Enabled)
            gas.SelectedItem = "None"
            Assert.True(Box(form, "SGDIEGR").Enabled)
            Assert.True(Box(form, "StoichiometricGasDirectInjection").Enabled)

            Box(form, "DieselLeanNoxTrap").Checked = True
            gas.SelectedItem = "21 Bar"
            ' Choosing "21 Bar" must untick a diesel box that was ticked before.
            Assert.False(Box(form, "DieselLeanNoxTrap").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ThermalEfficiencyIsCappedAtHalf()
        Using form = Start()
            Box(form, "IntakeCamPhasing").Checked = True
            ' Precision 4 rounds both values to four decimal places, so b20 must round to 0.362
            ' with IntakeCamPhasing alone.
            Assert.Equal(0.362, form.b20, 4)
            Box(form, "IntakeCamPhasing").Checked = False

            Box(form, "DieselSelectiveCatalyticReduction").Checked = True
            Box(form, "P2Hybrid").Checked = True
            Box(form, "EightSpeedAutomatic").Checked = True
            ' With these three boxes ticked, c86 must exceed 0.5 while b20 must equal exactly 0.5.
            Assert.True(form.c86 > 0.5)
            Assert.Equal(0.5, form.b20)
        End Using
    End Sub

    <Fact>
    Public Sub TransmissionTechnologies()
        Using form = Start()
            AssertExcludeEachOther(form, "FiveSpeedAutomatic", "SixSpeedAutomatic", "EightSpeedAutomatic")

            Assert.NotEqual(NoReduction, ReductionOf(form, "OptimizedShiftLogic"))
            Assert.NotEqual(NoReduction, ReductionOf(form, "AggressiveTorqueConverterLockup"))

            Find(Of RadioButton)(form, "Truck").Checked = True
            Dim gearbox = Find(Of ComboBox)(form, "HEGSelect")
            gearbox.SelectedItem = "HEG1"
            ' On Truck, HEG1 must still leave the text at no reduction, while HEG2 must change it.
            Assert.Equal(NoReduction, Reduction(form))
            gearbox.SelectedItem = "HEG2"
            Assert.NotEqual(NoReduction, Reduction(form))
        End Using
    End Sub

    <Fact>
    Public Sub VehicleTechnologies()
        Using form = Start()
            ' Each list is put back to "0%" and must read as no reduction again, so the next list
            ' is checked on its own.
            For Each list In {"MassReductionSelect", "AeroDragSelect", "RollingResistanceSelect"}
                Find(Of ComboBox)(form, list).SelectedItem = "10%"
                Assert.NotEqual(NoReduction, Reduction(form))
                Find(Of ComboBox)(form, list).SelectedItem = "0%"
                Assert.Equal(NoReduction, Reduction(form))
            Next
            For Each name In {"ElectricPowerSteering", "LowDragBrakes", "SecondaryAxleDisconnect"}
                Assert.NotEqual(NoReduction, ReductionOf(form, name))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TwelveVoltTechnologiesAndHybridsExcludeEachOther()
        Using form = Start()
            Dim twelveVolt = {"StartStop", "ImprovedAccessories", "ImprovedAlternator", "AlternatorRegen"}
            For Each name In twelveVolt
                Assert.NotEqual(NoReduction, ReductionOf(form, name))
            Next
            For Each hybrid In {"MildHybrid", "P2Hybrid"}
                For Each name In twelveVolt
                    ' Ticking a twelve-volt box must clear the hybrid and HVAccessories; ticking
                    ' the hybrid again must then clear the twelve-volt box, so the exclusion works
                    ' in both directions.
                    Box(form, hybrid).Checked = True
                    Box(form, "HVAccessories").Checked = True
                    Box(form, name).Checked = True
                    Assert.False(Box(form, hybrid).Checked)
                    Assert.False(Box(form, "HVAccessories").Checked)
                    Box(form, hybrid).Checked = True
                    Assert.False(Box(form, name).Checked)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HybridTechnologies()
        Using form = Start()
            Box(form, "MildHybrid").Checked = True
            ' The exact texts pin the SmallCar figures: 9.6% for MildHybrid and 19.1% for
            ' P2Hybrid.
            Assert.Equal("Carbon Dioxide Reduction = 9.6%", Reduction(form))
            Box(form, "P2Hybrid").Checked = True
            Assert.False(Box(form, "MildHybrid").Checked)
            Assert.Equal("Carbon Dioxide Reduction = 19.1%", Reduction(form))
            Dim hybridEmission = form.m29
            Box(form, "MildHybrid").Checked = True
            Assert.False(Box(form, "P2Hybrid").Checked)

            ' Choosing a plug-in share must tick P2Hybrid again in place of MildHybrid and bring
            ' m29 below the plain P2Hybrid value kept in hybridEmission.
            Find(Of ComboBox)(form, "PlugInSelect").SelectedItem = "50%"
            Assert.True(Box(form, "P2Hybrid").Checked)
            Assert.True(form.m29 < hybridEmission)
            ' As the previous test shows, ticking StartStop unticks the hybrid boxes, so the
            ' expected 2.8% is read after that exclusion has taken place.
            Box(form, "StartStop").Checked = True
            Assert.Equal("Carbon Dioxide Reduction = 2.8%", Reduction(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearAllReturnsToSmallCarWithNothingChosen()
        Using form = Start()
            Find(Of RadioButton)(form, "LargeMPV").Checked = True
            Box(form, "DualCamPhasing").Checked = True
            Box(form, "StartStop").Checked = True
            Find(Of ComboBox)(form, "MassReductionSelect").SelectedItem = "5%"
            ' PerformClick raises Click as a user's click would; the vehicle class, ticks and list
            ' choice must all return to their Load state.
            Find(Of Button)(form, "ClearAll").PerformClick()
            Assert.True(Find(Of RadioButton)(form, "SmallCar").Checked)
            Assert.False(Box(form, "DualCamPhasing").Checked)
            Assert.False(Box(form, "StartStop").Checked)
            Assert.Equal(NoReduction, Reduction(form))
        End Using
    End Sub

    ''' <summary>
    ''' Subclassing is needed to reach the protected OnKeyDown and OnKeyUp, which raise the form's
    ''' key events without real keyboard input.
    ''' </summary>
    Private Class KeyedForm
        Inherits Global.ValdeLix.ValdeLix

        Public Sub Press(keys As Keys)
            OnKeyDown(New KeyEventArgs(keys))
        End Sub

        Public Sub Release(keys As Keys)
            OnKeyUp(New KeyEventArgs(keys))
        End Sub
    End Class

    <Fact>
    Public Sub AltF11ShowsInfoBoxUntilF11OrF12IsReleased()
        Using form As New KeyedForm()
            form.Show()
            Dim info = Find(Of TextBox)(form, "InfoBox1")
            ' F11 alone must leave InfoBox1 empty, and only Alt+F11 shows it with text; releasing
            ' either key must hide and clear it, so the second pass starts from the same cleared
            ' state.
            For Each release In {Keys.F11, Keys.F12}
                form.Press(Keys.F11)
                Assert.Equal("", info.Text)
                form.Press(Keys.F11 Or Keys.Alt)
                Assert.True(info.Visible)
                Assert.NotEqual("", info.Text)
                form.Release(release)
                Assert.False(info.Visible)
                Assert.Equal("", info.Text)
            Next
        End Using
    End Sub

End Class
