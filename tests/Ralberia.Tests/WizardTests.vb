''' <summary>
''' Drives Form1 through its wizard screens by pressing buttons through a Bench, in the order given
''' to Click. It then checks the prompts in lblProcedure, the form's flags and fields, the model
''' .ini files, and the EEPROM, VALVES and MODE lines the bench saw. Most tests reach service mode
''' or the ride height step through Bench helpers and then walk one procedure. The quit and shutdown
''' tests pass False as Bench's second argument and never use Bench.Form. They run the program
''' themselves, either as a mono process or in a separate AppDomain through ProgramRun.
''' </summary>
Public Class WizardTests
    <Fact>
    Public Sub QuitEndsTheProgram()
        ' The program runs as its own mono process here, so Quit is pressed with a real mouse
        ' click from outside it.
        Using Bench As New Bench(Nothing, False)
            Dim Program As Process = Process.Start("mono", "Ralberia.exe")
            ' timeout ends xdotool after 20 seconds; xdotool waits for a visible window named
            ' exactly Quit, moves the pointer 5 pixels into it and clicks, and WaitForExit blocks
            ' until that finishes.
            Process.Start("timeout", "20 xdotool search --sync --onlyvisible --name ^Quit$ mousemove --window %1 5 5 click 1").WaitForExit()
            ' The program then has 10 seconds to exit; otherwise WaitForExit returns False.
            Assert.True(Program.WaitForExit(10000))
        End Using
    End Sub

    <Fact>
    Public Sub NextLoadsTheModelFileAndAsksForTheIgnition()
        Using Bench As New Bench(Nothing)
            Dim f As Form1 = Bench.Form
            Bench.Click(f.btnRadioModel2, f.btnStartApp_Next)
            Assert.Equal("Turn vehicle ignition on", f.lblProcedure.Text)
            ' Index 28 is the 29th of the 32 lines, and each entry keeps its surrounding double
            ' quotes.
            Dim Defaults() As String = IO.File.ReadAllLines("model2.ini")
            Assert.Equal(32, Defaults.Length)
            Assert.Equal("""INI_MAX_RIDE_LF = 35000""", Defaults(28))

            Bench.Click(f.btnStartAppIgnitionOn_Back)
            Assert.True(f.btnRadioModel2.Visible And f.btnStartApp_Quit.Visible)
            ' Every 35000 in the file becomes 34000. The field reading 34000 after the next Next
            ' shows the file is read again on each Next.
            IO.File.WriteAllLines("model2.ini", Defaults.Select(Function(l) l.Replace("35000", "34000")))
            Bench.Click(f.btnStartApp_Next)
            Assert.Equal(34000, f.INI_MAX_RIDE_LF)
        End Using
    End Sub

    <Fact>
    Public Sub CalibrationRunsFromTheLevelCheckToCalibratedAndBackToTheMenu()
        Using Bench As New Bench("2 1 1 0")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Bench.Click(f.btnCalibration)
            Assert.True(f.pnlReadings.Visible)
            ' Records which thread changes the RR reading; Assert.Same below proves the reading is
            ' written on the test's own thread, where the form was built.
            Dim ShownBy As Threading.Thread = Nothing
            AddHandler f.lblHeightSensorRRReadings.TextChanged, Sub() ShownBy = Threading.Thread.CurrentThread
            ' Answering No first sends the walk through step 1 before the level question is
            ' answered Yes.
            Bench.Click(f.btnCalibration0_No, f.btnCalibration1_Next, f.btnCalibration0_Yes, f.btnCalibration2_Next)
            Bench.WaitFor(Function() f.lblHeightSensorRRReadings.Text = "2.289 V")
            Assert.Same(Threading.Thread.CurrentThread, ShownBy)

            Bench.Click(f.btnCalibration3_Next, f.btnCalibrate_HS_Only)
            Assert.Equal("System calibrated", f.lblProcedure.Text)
            ' The trailing space means a longer address that starts with 3076 would not count.
            Assert.True(Bench.Saw("EEPROM 3076 "))
            Bench.Click(f.btnCalibration10_Next, f.btnCalibration8_Next)
            Assert.Contains("Calibrate or Diagnose?", f.lblProcedure.Text)
            Assert.False(f.pnlReadings.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub HorizonLevelingOnlyOffersTheAccelerometerCalibration()
        Using Bench As New Bench("2 1 1 0")
            Dim f As Form1 = Bench.Form
            ' With model 4 the screen after step 3 offers only the accelerometer calibration.
            Bench.ToRideHeightStep(f.btnRadioModel4)
            Bench.WaitFor(Function() f.lblHeightSensorLFReadings.Text <> "")
            Bench.Click(f.btnCalibration3_Next)
            Assert.False(f.btnCalibrate.Visible Or f.btnCalibrate_HS_Only.Visible)
            Bench.Click(f.btnCalibrate_Accel_Only)
            ' The accelerometer-only path writes at 3211, where the HS-only path wrote at 3076.
            Assert.True(Bench.Saw("EEPROM 3211 "))
            Assert.Equal("System calibrated", f.lblProcedure.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RideHeightCheckTakesTheModelFileLimitsInclusively()
        ' The stand-in's corners stand at 30000. A limit equal to that passes and one past it sends
        ' the technician to step 4, whose Back returns to the corner buttons.
        For Each Limit As String In {"INI_MAX_RIDE_LF = 30000", "INI_MIN_RIDE_RR = 30001"}
            Using Bench As New Bench("2 1 1 0")
                Dim f As Form1 = Bench.Form
                Dim Limits As New List(Of String)
                For Each Corner As String In {"LF", "RF", "LR", "RR"}
                    Limits.Add("""INI_MIN_RIDE_" & Corner & " = 25000""")
                    Limits.Add("""INI_MAX_RIDE_" & Corner & " = 35000""")
                Next
                ' The extra entry follows the default for the same key, so the test passes only if
                ' the later entry wins. INI_MAX_RIDE_LF ends at 30000 and INI_MIN_RIDE_RR at
                ' 30001.
                Limits.Add("""" & Limit & """")
                ' Written before the model is chosen, so these limits are in place when the file
                ' is read.
                IO.File.WriteAllLines("model1.ini", Limits)
                Bench.ToRideHeightStep()
                Bench.WaitFor(Function() f.lblHeightSensorRRReadings.Text <> "")
                Bench.Click(f.btnCalibration3_Next)
                ' 30000 <= 30000 holds, so the MAX case reaches step 7. In the other case 30001 >
                ' 30000 breaks the RR minimum.
                If Limit.Contains("MAX") Then
                    Assert.True(f.btnCalibration7_Next.Visible)
                Else
                    Assert.StartsWith("Sensors not in ride height range", f.lblProcedure.Text)
                    Bench.Click(f.btnCalibration4_Back)
                    Assert.True(f.btnRR_Up.Visible And f.btnCalibration3_Next.Visible)
                End If
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ValveRequestsAreOneShot()
        Using Bench As New Bench("2 1 1 0")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            ' UpdateValves acts only while UpdateLabels_Active is True; the last pass below sets
            ' it False and leaves a pending request untouched.
            f.UpdateLabels_Active = True
            ' Activate and Deactivate for the same corner are set together to see which one one
            ' pass honours.
            f.ActivateLF = True
            f.DeactivateLF = True
            f.ActivateInlet = True
            f.ActivateCompressor = True
            Assert.Equal(0, f.UpdateValves())
            ' Activate wins and is used up; the inlet and compressor requests are used up though this
            ' unit has neither, and Deactivate waits for the next pass.
            Assert.True(Bench.Saw("VALVES 1"))
            Assert.False(f.ActivateLF Or f.ActivateInlet Or f.ActivateCompressor)
            f.UpdateValves()
            Assert.True(Bench.Saw("VALVES 0"))
            f.UpdateValves()
            f.DeactivateRR = True
            f.UpdateLabels_Active = False
            f.UpdateValves()
            Assert.True(f.DeactivateRR)
            ' Exactly two lines: the idle third pass and the inactive fourth pass sent nothing.
            Assert.Equal({"VALVES 1", "VALVES 0"}, Bench.Lines("VALVES"))
        End Using
    End Sub

    <Fact>
    Public Sub HeightSensorDiagnosisUpAndDown()
        Using Bench As New Bench("2 1 1 0")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Bench.Click(f.btnDiagnostic, f.btnHeightSensors, f.btnLF, f.btnUp)
            Assert.Equal("Is LF height sensor value within 0.5V to 4.5V?", f.lblProcedure.Text)
            Bench.Click(f.btnD_HSNMU0_Yes)
            Bench.WaitFor(Function() f.lblHeightSensorLFReadings.Text = "2.289 V")
            ' True presses and holds Lower, and False releases it; holding brings the LF reading
            ' below 2.2 V.
            Bench.Mouse(f.btnLower, True)
            Bench.WaitFor(Function() Bench.Volts(f.lblHeightSensorLFReadings) < 2.2)
            Bench.Mouse(f.btnLower, False)
            ' RF still reads 2.289 V, so lowering moved only the corner under diagnosis.
            Assert.Equal("2.289 V", f.lblHeightSensorRFReadings.Text)
            Bench.Click(f.btnD_HSNMU1_Next, f.btnD_HSNMU2_Yes, f.btnD_HSNMU3_Next, f.btnD_HSNMU4_Yes, f.btnD_HSNMU5_Next, f.btnD_HSNMU6_Next, f.btnD_HSNMU7_Yes)
            Assert.Equal("Select a component to diagnose", f.lblProcedure.Text)

            Bench.Click(f.btnHeightSensors, f.btnRF, f.btnDown)
            Assert.Equal("Is RF height sensor value within 0.5V to 4.5V?", f.lblProcedure.Text)
            Bench.Click(f.btnD_HSNMD0_Yes, f.btnD_HSNMD1_Next, f.btnD_HSNMD2_Yes, f.btnD_HSNMD3_Next, f.btnD_HSNMD4_Yes, f.btnD_HSNMD5_Next, f.btnD_HSNMD6_Next, f.btnD_HSNMD7_No)
            ' Step 9 opens the exhaust and RF valves, the faulty-wire step closes them, and going back
            ' to measure the ECU's output opens them again.
            Bench.Click(f.btnD_HSNMD8_Next, f.btnD_HSNMD9_Next, f.btnD_HSNMD10_No, f.btnD_HSNMD13_Yes)
            ' Both deactivate flags must be used up and the last VALVES line must be 0 before Back
            ' is pressed.
            Bench.WaitFor(Function() Not (f.DeactivateExhaust Or f.DeactivateRF) AndAlso Bench.Lines("VALVES").Last() = "VALVES 0")
            Bench.Click(f.btnD_HSNMD16_Back)
            Bench.WaitFor(Function() Bench.Lines("VALVES").Last() = "VALVES 18")
            Bench.Click(f.btnD_HSNMD13_Yes, f.btnD_HSNMD16_Next, f.btnD_HSNMD17_Next, f.btnD_HSNMD18_Yes)
            Assert.True(f.btnHeightSensors.Visible And f.btnDiagnostics_Back.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub OutOfRangeDiagnosisTakesTheFaultOffTheListAndBackClearsTheEcu()
        Using Bench As New Bench("2 1 1 0 14 15 18")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Bench.Click(f.btnDiagnostic, f.btnHeightSensors, f.btnLF)
            Assert.Equal("Is LF height sensor value less than 0.5V or greater than 4.5V?", f.lblProcedure.Text)
            ' Yes, No and then two Backs lead back out to step 0, where No must show again.
            Bench.Click(f.btnD_HSOOR0_Yes, f.btnD_HSOOR5_No, f.btnD_HSOOR10_Back, f.btnD_HSOOR5_Back)
            Assert.True(f.btnD_HSOOR0_No.Visible)
            ' This path settles the LF fault, which no longer appears in the list checked below.
            Bench.Click(f.btnD_HSOOR0_No, f.btnD_HSOOR1_Next, f.btnD_HSOOR2_Yes, f.btnD_HSOOR3_Next)
            ' The right front sensor's wiring fault, found through the +5 V question.
            Bench.Click(f.btnHeightSensors, f.btnRF, f.btnD_HSOOR0_Yes, f.btnD_HSOOR5_Yes, f.btnD_HSOOR6_Yes, f.btnD_HSOOR7_Next, f.btnD_HSOOR8_No, f.btnD_HSOOR12_No, f.btnD_HSOOR17_Yes, f.btnD_HSOOR14_Next, f.btnD_HSOOR16_Next, f.btnD_HSOOR18_Yes, f.btnDiagnostics_Back)
            Assert.True(Bench.Saw("EEPROM 3180 00-00-00"))
            Assert.DoesNotContain("Left front sensor.", f.lblProcedure.Text)
            Assert.DoesNotContain("Right front sensor.", f.lblProcedure.Text)
            ' The accelerometer fault was not diagnosed, so it stays listed and calibration stays
            ' hidden.
            Assert.Contains("Accelerometer X axis.", f.lblProcedure.Text)
            Assert.False(f.btnCalibration.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PressureSensorDiagnosisRunsTheCompressor()
        Using Bench As New Bench("4 1 1 0 9")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Bench.Click(f.btnDiagnostic, f.btnPressureSensors)
            ' EndsWith is used because the first screen shows text before the question; after Back
            ' the label holds only the question.
            Assert.EndsWith("Is pressure sensor value within 0.5V to 4.5V?", f.lblProcedure.Text)
            Bench.Click(f.btnD_PSNMU7_Yes, f.btnD_PSNMU0_Back)
            Assert.Equal("Is pressure sensor value within 0.5V to 4.5V?", f.lblProcedure.Text)
            Bench.Click(f.btnD_PSNMU7_Yes)
            ' The compressor is pressed only once the valves read 0, and it must then produce
            ' VALVES 64.
            Bench.WaitFor(Function() Bench.Lines("VALVES").Last() = "VALVES 0")
            Bench.Click(f.btnCompressor)
            Bench.WaitFor(Function() Bench.Lines("VALVES").Last() = "VALVES 64")
            Bench.Click(f.btnD_PSNMU0_Next, f.btnD_PSNMU1_Yes, f.btnD_PSNMU2_Yes, f.btnD_PSNMU3_Next, f.btnDiagnostics_Back)
            ' Once diagnosed, the compressor leaves the list and the calibration button shows.
            Assert.DoesNotContain("Compressor.", f.lblProcedure.Text)
            Assert.True(f.btnCalibration.Visible)

            ' Without the ECU the compressor cannot be turned off, so the menu stays.
            Bench.StopEcu()
            ' Called before the click, so a message box raised while the ECU is gone is answered
            ' instead of blocking the test.
            Bench.AnswerMessageBoxes()
            Bench.Click(f.btnDiagnostic)
            Assert.True(f.btnCalibration.Visible)
            Assert.False(f.btnPressureSensors.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AccelerometerDiagnosis()
        Using Bench As New Bench("2 1 1 0 18")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Bench.Click(f.btnDiagnostic, f.btnAccelerometers)
            Assert.Equal("Is the X-axis value in range (1V to 3.75V)?", f.lblProcedure.Text)
            Bench.Click(f.btnD_AOOR0_Yes, f.btnD_AOOR1_Yes, f.btnD_AOOR2_Next, f.btnDiagnostics_Back)
            Assert.DoesNotContain("Accelerometer X axis.", f.lblProcedure.Text)
            Assert.True(f.btnCalibration.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DoneLeavesServiceModeAndRestarts()
        Using Bench As New Bench("2 1 1 0")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Bench.Click(f.btnCalDiagDone)
            Assert.True(Bench.Saw("MODE 0"))
            Assert.False(f.bolInServiceMode)
            Assert.True(f.btnRadioModel1.Visible And f.btnStartApp_Next.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheProgramLeavesServiceModeAndClosesThePort()
        Using Bench As New Bench("2 1 1 0", False)
            ' A domain of its own, where no other test's form counts as an open message loop.
            Dim Domain As AppDomain = AppDomain.CreateDomain("Program", Nothing, AppDomain.CurrentDomain.SetupInformation)
            ' ProgramRun inherits MarshalByRefObject, so this returns a proxy and the method runs
            ' inside the new domain.
            Dim Run As ProgramRun = Domain.CreateInstanceAndUnwrap(GetType(ProgramRun).Assembly.FullName, GetType(ProgramRun).FullName)
            ' False means the port was closed by the time Application.Run returned.
            Assert.False(Run.PortOpenAfterServiceModeAndClose())
            Assert.True(Bench.Saw("MODE 1"))
            ' MODE 1 comes from entering service mode in the Shown clicks, and MODE 0 from closing
            ' the window.
            Assert.True(Bench.Saw("MODE 0"))
        End Using
    End Sub
End Class

''' <summary>
''' Runs Form1 on its own message loop as the program's Sub Main does, enters service mode and
''' closes the window.
''' </summary>
Public Class ProgramRun
    Inherits MarshalByRefObject

    ''' <summary>
    ''' Returns the open state of the form's private m_CommPort, read by reflection after
    ''' Application.Run ends.
    ''' </summary>
    Public Function PortOpenAfterServiceModeAndClose() As Boolean
        Dim f As New Form1
        ' The clicks run from Shown, so they happen on the running message loop; Close then ends
        ' Application.Run.
        AddHandler f.Shown, Sub()
                                f.btnRadioModel1.PerformClick()
                                f.btnStartApp_Next.PerformClick()
                                f.btnStartAppIgnitionOn_Next.PerformClick()
                                f.Close()
                            End Sub
        Application.Run(f)
        ' GetValue returns Object, so IsOpen is a late-bound call on whatever m_CommPort holds.
        Return GetType(Form1).GetField("m_CommPort", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f).IsOpen
    End Function
End Class
