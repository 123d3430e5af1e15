Public Class EcuLinkTests
    <Fact>
    Public Sub EntersServiceMode()
        Using Bench As New Bench("2 1 1 0")
            Bench.ToServiceMode()
            Assert.True(Bench.Saw("MODE 1"))
            Assert.True(Bench.Form.bolInServiceMode)
        End Using
    End Sub

    <Fact>
    Public Sub NoEcuGivesTheCommErrorPageAndRetryOpensThePortAgain()
        ' With Nothing, no socat runs and no COM file exists for this port, so opening the port
        ' fails.
        Using Bench As New Bench(Nothing)
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Assert.StartsWith("ECU Communications Error", f.lblProcedure.Text)
            Assert.True(f.btnStartAppServiceMode_NewUnit.Visible)

            Bench.StartEcu("2 1 1 0")
            Bench.Click(f.btnStartAppServiceMode_Retry)
            Assert.True(Bench.Saw("MODE 1"))
        End Using
    End Sub

    <Fact>
    Public Sub ModelNumberGivesTheSensorCounts()
        Using Bench As New Bench("2 1 1 0")
            Bench.ToServiceMode()
            Assert.Equal(4, Bench.Form.intHeightSensors)
            Assert.Equal(2, Bench.Form.intAccelerometers)
            Assert.Equal(0, Bench.Form.intPressureSensor)
        End Using
        ' Only the second model byte differs from the unit above.
        Using Bench As New Bench("2 2 1 0")
            Bench.ToServiceMode()
            Assert.Equal("Unrecognized ECU model number", Bench.Form.lblProcedure.Text)
            Bench.Click(Bench.Form.btnStartAppReadModelNumber_Next)
            Assert.True(Bench.Saw("MODE 0"))
        End Using
    End Sub

    <Fact>
    Public Sub FaultsFillTheCalibrateDiagnoseMenu()
        ' Each trailing number sets one byte to 1 at 3180 plus that number, here 3194, then 3183
        ' and 3184 below.
        Using Bench As New Bench("2 1 1 0 14")
            Dim f As Form1 = Bench.Form
            Bench.ToServiceMode()
            Assert.Contains("Left front sensor.", f.lblProcedure.Text)
            Assert.False(f.btnCalibration.Visible)
            Assert.True(f.btnDiagnostic.Visible And f.btnCalDiagDone.Visible)
        End Using
        Using Bench As New Bench("2 1 1 0 3")
            Bench.ToServiceMode()
            Assert.Contains("No valid calibrations.", Bench.Form.lblProcedure.Text)
            Assert.True(Bench.Form.btnCalibration.Visible)
        End Using
        Using Bench As New Bench("2 1 1 0 4")
            Bench.ToServiceMode()
            Assert.Contains("User select switch error", Bench.Form.lblProcedure.Text)
            Assert.False(Bench.Form.btnCalibration.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PressureCheckSendsTheCompressorBit()
        Using Bench As New Bench("4 1 1 0")
            Bench.ToServiceMode()
            ' 64 is &H40, the compressor bit alone with no corner bits, and while it is set Move
            ' raises the pressure by 5000 counts a second.
            Assert.True(Bench.Saw("VALVES 64"))
            ' The stand-in's pressure rose while the compressor ran, so no pressure fault is listed.
            Assert.DoesNotContain("Pressure not rising.", Bench.Form.lblProcedure.Text)
            Assert.True(Bench.Form.btnCalibration.Visible)
        End Using
        Using Bench As New Bench("4 1 1 0"), CableOff As New Timer With {.Interval = 2000}
            ' The cable comes off during the 15 s wait: the wizard starts over and goes no further.
            AddHandler CableOff.Tick, Sub() Bench.StopEcu()
            CableOff.Start()
            ' A message box left open would block the wizard, so it is closed every 100 ms.
            Bench.AnswerMessageBoxes()
            Bench.ToServiceMode()
            Assert.True(Bench.Form.btnStartApp_Next.Visible)
            Assert.False(Bench.Form.btnDiagnostic.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CornerButtonsSendTheValveMask()
        Using Bench As New Bench("2 1 1 0")
            Dim f As Form1 = Bench.Form
            Bench.ToRideHeightStep()
            Bench.WaitFor(Function() f.lblHeightSensorLFReadings.Text = "2.289 V")
            Bench.Mouse(f.btnLF_Dn, True)
            ' 17 is &H10, the exhaust, plus bit 0, corner 0, which is the LF height.
            Bench.WaitFor(Function() Bench.Saw("VALVES 17"))
            ' The stand-in lowers the corner while its valve and the exhaust are open.
            Bench.WaitFor(Function() Bench.Volts(f.lblHeightSensorLFReadings) < 2.2)
            ' The RF corner's bit stays clear, so its height stays at 30000.
            Assert.Equal("2.289 V", f.lblHeightSensorRFReadings.Text)
            Bench.Mouse(f.btnLF_Dn, False)
            Bench.WaitFor(Function() Bench.Saw("VALVES 0"))
        End Using
    End Sub

    <Fact>
    Public Sub CalibrateWritesTheCalibrationBlock()
        Using Bench As New Bench("2 1 1 0")
            Dim f As Form1 = Bench.Form
            Bench.ToRideHeightStep()
            Bench.WaitFor(Function() f.lblHeightSensorLFReadings.Text = "2.289 V")
            Bench.Click(f.btnCalibration3_Next, f.btnCalibrate)
            ' The 32 model settings (model1.ini starts with INI_OFR_LF = 10000), then the four ride heights.
            Assert.True(Bench.Saw("EEPROM 3076 "))
            Dim Block As String = Bench.Lines("EEPROM 3076 ").Single()
            ' Each value is written high byte first, so 10000 is 27-10 and 30000 is 75-30.
            Assert.StartsWith("EEPROM 3076 27-10-27-10", Block)
            Assert.EndsWith("75-30-75-30-75-30-75-30", Block)
            ' Substring(12) drops "EEPROM 3076 ". 32 settings at two bytes each plus 4 heights at
            ' two bytes each give 72 bytes.
            Assert.Equal(72, Block.Substring(12).Split("-"c).Length)
            Assert.True(Bench.Saw("EEPROM 3074 "))
            Assert.True(Bench.Saw("EEPROM 3211 80-00"))
            Assert.True(Bench.Saw("EEPROM 3213 80-00"))
        End Using
    End Sub
End Class
