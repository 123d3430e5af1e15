' Runs the start-up wizard that takes the operator from picking a vehicle model to choosing
' calibration or diagnosis, then through the first calibration prompts. Each screen is a method
' that sets lblProcedure, points webBrowser at a help page and shows its own buttons. Each button
' handler hides that screen's buttons and calls the next or previous screen method, so control
' passes as a chain of calls rather than a loop. The ECU steps run in a fixed order: service mode,
' model number, fault list, an optional pressure check, then the fault summary. Form-level state
' carries results between them: sensor counts, the active fault array and the pressure flag. Any
' communication failure shows a message and returns to StartApp.
Option Strict Off
Option Explicit On

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Hides the whole model-selection screen before moving on, so the model can no longer change
	''' once its INI file is loaded.
	''' </summary>
	Private Sub btnStartApp_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartApp_Next.Click
        btnRadioModel1.Enabled = False
        btnRadioModel1.Visible = False
		btnRadioModel2.Enabled = False
        btnRadioModel2.Visible = False
		btnRadioModel3.Enabled = False
        btnRadioModel3.Visible = False
		btnRadioModel4.Enabled = False
		btnRadioModel4.Visible = False
		btnRadioModel5.Enabled = False
		btnRadioModel5.Visible = False
		btnRadioModel6.Enabled = False
		btnRadioModel6.Visible = False
		btnRadioModel7.Enabled = False
		btnRadioModel7.Visible = False
		btnRadioModel8.Enabled = False
		btnRadioModel8.Visible = False
		btnStartApp_Next.Visible = False
		btnStartApp_Quit.Visible = False
		btnStartApp_Next.Enabled = False
		btnStartApp_Quit.Enabled = False
        ' The model is read from the radio buttons' Checked state inside StartAppIgnitionOn, so
        ' they must keep their state even though they are now hidden.
        StartAppIgnitionOn()
    End Sub

    ''' <summary>
    ''' Quit can be clicked while StartAppCheckPS is pumping events during its wait, so the timer is
    ''' stopped before the port is closed.
    ''' </summary>
    Private Sub btnStartApp_Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartApp_Quit.Click
        tmrTimer2.Stop()
        CloseCommPort()
        End
	End Sub

	''' <summary>
	''' The model buttons keep exactly one Checked by clearing the other seven by hand.
	''' StartAppIgnitionOn depends on this, because its ElseIf chain loads only the first checked
	''' model it finds.
	''' </summary>
	Private Sub btnRadioModel1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel1.Click
		btnRadioModel1.Checked = True
		btnRadioModel2.Checked = False
		btnRadioModel3.Checked = False
		btnRadioModel4.Checked = False
		btnRadioModel5.Checked = False
		btnRadioModel6.Checked = False
		btnRadioModel7.Checked = False
		btnRadioModel8.Checked = False
	End Sub

	Private Sub btnRadioModel2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel2.Click
		btnRadioModel1.Checked = False
		btnRadioModel2.Checked = True
		btnRadioModel3.Checked = False
		btnRadioModel4.Checked = False
		btnRadioModel5.Checked = False
		btnRadioModel6.Checked = False
		btnRadioModel7.Checked = False
		btnRadioModel8.Checked = False
	End Sub

	Private Sub btnRadioModel3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel3.Click
		btnRadioModel1.Checked = False
		btnRadioModel2.Checked = False
		btnRadioModel3.Checked = True
		btnRadioModel4.Checked = False
		btnRadioModel5.Checked = False
		btnRadioModel6.Checked = False
		btnRadioModel7.Checked = False
		btnRadioModel8.Checked = False
	End Sub

	Private Sub btnRadioModel4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel4.Click
		btnRadioModel1.Checked = False
		btnRadioModel2.Checked = False
		btnRadioModel3.Checked = False
		btnRadioModel4.Checked = True
		btnRadioModel5.Checked = False
		btnRadioModel6.Checked = False
		btnRadioModel7.Checked = False
		btnRadioModel8.Checked = False
	End Sub

	Private Sub btnRadioModel5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel5.Click
		btnRadioModel1.Checked = False
		btnRadioModel2.Checked = False
		btnRadioModel3.Checked = False
		btnRadioModel4.Checked = False
		btnRadioModel5.Checked = True
		btnRadioModel6.Checked = False
		btnRadioModel7.Checked = False
		btnRadioModel8.Checked = False
	End Sub

	Private Sub btnRadioModel6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel6.Click
		btnRadioModel1.Checked = False
		btnRadioModel2.Checked = False
		btnRadioModel3.Checked = False
		btnRadioModel4.Checked = False
		btnRadioModel5.Checked = False
		btnRadioModel6.Checked = True
		btnRadioModel7.Checked = False
		btnRadioModel8.Checked = False
	End Sub

	Private Sub btnRadioModel7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel7.Click
		btnRadioModel1.Checked = False
		btnRadioModel2.Checked = False
		btnRadioModel3.Checked = False
		btnRadioModel4.Checked = False
		btnRadioModel5.Checked = False
		btnRadioModel6.Checked = False
		btnRadioModel7.Checked = True
		btnRadioModel8.Checked = False
	End Sub

	Private Sub btnRadioModel8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRadioModel8.Click
		btnRadioModel1.Checked = False
		btnRadioModel2.Checked = False
		btnRadioModel3.Checked = False
		btnRadioModel4.Checked = False
		btnRadioModel5.Checked = False
		btnRadioModel6.Checked = False
		btnRadioModel7.Checked = False
		btnRadioModel8.Checked = True
	End Sub

	''' <summary>
	''' Loads the chosen model's settings and asks the operator to switch on the ignition. No ECU
	''' contact happens yet.
	''' </summary>
	Private Sub StartAppIgnitionOn()

		'Load a .INI file corresponding to selected model
		If btnRadioModel1.Checked = True Then
			Model_INI_Load("model1.ini")
        ElseIf btnRadioModel2.Checked = True Then
            Model_INI_Load("model2.ini")
        ElseIf btnRadioModel3.Checked = True Then
            Model_INI_Load("model3.ini")
        ElseIf btnRadioModel4.Checked = True Then
            Model_INI_Load("model4.ini")
        ElseIf btnRadioModel5.Checked = True Then
            Model_INI_Load("model5.ini")
        ElseIf btnRadioModel6.Checked = True Then
            Model_INI_Load("model6.ini")
        ElseIf btnRadioModel7.Checked = True Then
            Model_INI_Load("model7.ini")
        ElseIf btnRadioModel8.Checked = True Then
            Model_INI_Load("model8.ini")
        End If

		webBrowser.Navigate(strHelpPath & "StartApp1.htm")

		lblProcedure.Text = "Turn vehicle ignition on"
		btnStartAppIgnitionOn_Next.Visible = True
		btnStartAppIgnitionOn_Back.Visible = True
		btnStartAppIgnitionOn_Next.Enabled = True
		btnStartAppIgnitionOn_Back.Enabled = True

	End Sub

	Private Sub btnStartAppIgnitionOn_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppIgnitionOn_Next.Click
        btnStartAppIgnitionOn_Next.Visible = False
        btnStartAppIgnitionOn_Back.Visible = False
        btnStartAppIgnitionOn_Next.Enabled = False
        btnStartAppIgnitionOn_Back.Enabled = False
        StartAppServiceMode()
    End Sub

	''' <summary>
	''' Back returns to the model-selection screen that StartApp presents.
	''' </summary>
	Private Sub btnStartAppIgnitionOn_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppIgnitionOn_Back.Click
        btnStartAppIgnitionOn_Next.Visible = False
        btnStartAppIgnitionOn_Back.Visible = False
        btnStartAppIgnitionOn_Next.Enabled = False
        btnStartAppIgnitionOn_Back.Enabled = False
        StartApp()
    End Sub

	''' <summary>
	''' Puts the ECU into service mode. A return of -1 means a communication failure, and any other
	''' value counts as success. On failure the screen stays here with Retry and New Unit until the
	''' operator picks one.
	''' </summary>
	Private Sub StartAppServiceMode()
		Dim intRet As Integer

		intRet = ECU_EnterServiceMode()
		If intRet = -1 Then
			webBrowser.Navigate(strHelpPath & "StartApp2.htm")
			lblProcedure.Text = "ECU Communications Error: Check the serial cable connections"
			btnStartAppServiceMode_Retry.Visible = True
			btnStartAppServiceMode_NewUnit.Visible = True
			btnStartAppServiceMode_Retry.Enabled = True
			btnStartAppServiceMode_NewUnit.Enabled = True
		Else
			btnStartAppServiceMode_Retry.Visible = False
			btnStartAppServiceMode_NewUnit.Visible = False
			btnStartAppServiceMode_Retry.Enabled = False
			btnStartAppServiceMode_NewUnit.Enabled = False
			StartAppReadModelNumber()
		End If
	End Sub

	''' <summary>
	''' Retry clears the error text and calls StartAppServiceMode again. The error screen comes back
	''' if it fails a second time.
	''' </summary>
	Private Sub btnStartAppServiceMode_Retry_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppServiceMode_Retry.Click
		btnStartAppServiceMode_Retry.Visible = False
		btnStartAppServiceMode_NewUnit.Visible = False
		btnStartAppServiceMode_Retry.Enabled = False
		btnStartAppServiceMode_NewUnit.Enabled = False
		lblProcedure.Text = ""
		StartAppServiceMode()

	End Sub

	Private Sub btnStartAppServiceMode_NewUnit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppServiceMode_NewUnit.Click
		btnStartAppServiceMode_Retry.Visible = False
		btnStartAppServiceMode_NewUnit.Visible = False
		btnStartAppServiceMode_Retry.Enabled = False
		btnStartAppServiceMode_NewUnit.Enabled = False
		StartApp()
	End Sub

	''' <summary>
	''' Reads the ECU's identity and turns it into the number of sensors, valves and compressors
	''' that the later steps depend on.
	''' </summary>
	Private Sub StartAppReadModelNumber()
		Dim intRet As Integer

		'Set global information (number of sensors), but just in case ReadModelNumber fails
		intHeightSensors = 0
		intAccelerometers = 0
		intPressureSensor = 0
		intInletValves = 0
		intCompressors = 0

		ECU_Family = 0
		ECU_Model = 0
		ECU_MajorVer = 0
		ECU_MinorVer = 0

		' ECU_Family, ECU_Model and ECU_MajorVer are checked after this call, so it is expected to
		' fill them in.
		intRet = ECU_ReadModelNumber()
		If intRet = -1 Then
			MessageBox.Show("Communications error reading the model number")
			StartApp()
			Exit Sub
		End If

		' Only three identities are recognised. For example, family 1, model 3 with major version
		' 1 matches none of them and falls through to all-zero counts. The minor version is never
		' checked.
		If ECU_Family = 2 And ECU_Model = 1 Then
			intHeightSensors = 4
			intAccelerometers = 2
			intPressureSensor = 0
			intInletValves = 0
			intCompressors = 0
		ElseIf ECU_Family = 1 And ECU_Model = 3 And ECU_MajorVer = 2 Then
			intHeightSensors = 4
			intAccelerometers = 1
			intPressureSensor = 1
			intInletValves = 1
			intCompressors = 1
		ElseIf ECU_Family = 4 And ECU_Model = 1 Then
			intHeightSensors = 4
			intAccelerometers = 0
			intPressureSensor = 1
			intInletValves = 1
			intCompressors = 1
		Else
			intHeightSensors = 0
			intAccelerometers = 0
			intPressureSensor = 0
			intInletValves = 0
			intCompressors = 0
		End If

		' This test uses only heights, accelerometers and pressure. Family 4, model 1 has no
		' accelerometers but one pressure sensor, so it is still accepted.
		If intHeightSensors = 0 And intAccelerometers = 0 And intPressureSensor = 0 Then
			webBrowser.Navigate(strHelpPath & "StartApp3.htm")
			lblProcedure.Text = "Unrecognized ECU model number"
			btnStartAppReadModelNumber_Next.Visible = True
			' On the unrecognised-model screen only Next is offered. It shuts the ECU down and
			' starts again.
			btnStartAppReadModelNumber_Back.Visible = False
			btnStartAppReadModelNumber_Next.Enabled = True
			btnStartAppReadModelNumber_Back.Enabled = False
		Else
			StartAppGetAllFaults()
		End If

	End Sub

	Private Sub btnStartAppReadModelNumber_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppReadModelNumber_Next.Click
        btnStartAppReadModelNumber_Next.Visible = False
        btnStartAppReadModelNumber_Back.Visible = False
        btnStartAppReadModelNumber_Next.Enabled = False
        btnStartAppReadModelNumber_Back.Enabled = False
        ECU_ShutDown()
        StartApp()
    End Sub

	Private Sub btnStartAppReadModelNumber_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppReadModelNumber_Back.Click
        btnStartAppReadModelNumber_Next.Visible = False
        btnStartAppReadModelNumber_Back.Visible = False
        btnStartAppReadModelNumber_Next.Enabled = False
        btnStartAppReadModelNumber_Back.Enabled = False
        StartAppServiceMode()
    End Sub

	''' <summary>
	''' Reads every active ECU fault into arrActiveFaults and intNumActiveFaults, which
	''' StartAppCalDiag reads again later. It stops the wizard only for the four fault IDs treated
	''' as critical below.
	''' </summary>
	Private Sub StartAppGetAllFaults()
		Dim intRet As Integer, intFaultID As Integer, i As Integer

		intRet = ECU_GetAllFaults(arrActiveFaults, intNumActiveFaults)
		If intRet = -1 Then
			MessageBox.Show("Communications error reading ECU Faults")
			StartApp()
			Exit Sub
		End If

		' With no faults, the pressure check runs only for models given a pressure sensor. In this
		' file that is family 1, model 3, version 2 and family 4, model 1.
		If intNumActiveFaults = 0 Then
			If intPressureSensor > 0 Then StartAppCheckPS() Else StartAppCalDiag()
			Exit Sub
		End If

		' strCriticalFaults starts as Nothing. VB concatenation treats Nothing as an empty string
		' and Len returns 0 for it, so the test below still works when no critical fault is found.
		Dim strCriticalFaults As String
		For i = 0 To intNumActiveFaults - 1
			intFaultID = arrActiveFaults(i)

			' Any fault ID not listed here is ignored at this point and reported later by
			' StartAppCalDiag.
			Select Case intFaultID
				Case EcuFaults.F_ECU_EEPROM_WRITE_MAXTRIES
					' Each entry is prefixed with a line break, so the list starts on a new line
					' under the heading.
					strCriticalFaults = strCriticalFaults & vbCrLf & "EEPROM write max tries"
				Case EcuFaults.F_ECU_EEPROM_READ_MAXTRIES
					strCriticalFaults = strCriticalFaults & vbCrLf & "EEPROM read max tries"
                Case EcuFaults.F_ECU_USER_SELECT_SWITCH_ERROR
                    strCriticalFaults = strCriticalFaults & vbCrLf & "User select switch error"
                Case EcuFaults.F_ECU_LED_DISPLAY_FAULT
                    strCriticalFaults = strCriticalFaults & vbCrLf & "LED display state"
			End Select
		Next

		' A critical fault ends the session. Only Next is shown, and it shuts the ECU down and
		' returns to the start screen.
		If Len(strCriticalFaults) > 0 Then
			webBrowser.Navigate(strHelpPath & "StartApp4.htm")
			lblProcedure.Text = "Critical ECU Fault" & vbCrLf & strCriticalFaults & vbCrLf & vbCrLf & _
				"Turn vehicle off"

			btnStartAppGetAllFaults_Next.Visible = True
			btnStartAppGetAllFaults_Back.Visible = False
			btnStartAppGetAllFaults_Next.Enabled = True
			btnStartAppGetAllFaults_Back.Enabled = False
		Else
			If intPressureSensor > 0 Then StartAppCheckPS() Else StartAppCalDiag()
		End If

	End Sub

	Private Sub btnStartAppGetAllFaults_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppGetAllFaults_Next.Click
        btnStartAppGetAllFaults_Next.Visible = False
        btnStartAppGetAllFaults_Back.Visible = False
        btnStartAppGetAllFaults_Next.Enabled = False
        btnStartAppGetAllFaults_Back.Enabled = False
        ECU_ShutDown()
        StartApp()
	End Sub

	Private Sub btnStartAppGetAllFaults_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppGetAllFaults_Back.Click
        btnStartAppGetAllFaults_Next.Visible = False
        btnStartAppGetAllFaults_Back.Visible = False
        btnStartAppGetAllFaults_Next.Enabled = False
        btnStartAppGetAllFaults_Back.Enabled = False
        StartAppServiceMode()
    End Sub

    ''' <summary>
    ''' Checks that pressure rises over 15 seconds with a valve set, by comparing two pressure
    ''' readings. It runs inside one call, so the screen text set first is what the operator sees
    ''' during the wait.
    ''' </summary>
    Private Sub StartAppCheckPS()
        Dim i As Integer

        webBrowser.Navigate(strHelpPath & "StartApp5.htm")
        lblProcedure.Text = "Checking pressure" & vbCrLf & vbCrLf & "Please wait 15 seconds..."

        ' A single -1 check covers each ECU call. Any other return value is taken as success.
        i = ECU_SetValves(64)       'Set #7
        If i = -1 Then
            MessageBox.Show("Communications error setting valves")
            StartApp()
            Exit Sub
        End If

        i = ECU_ReadPressureSensor()
        If i = -1 Then
            MessageBox.Show("Communications error reading pressure sensor")
            StartApp()
            Exit Sub
        End If

        ' ECU_Pressure holds the value from the most recent ECU_ReadPressureSensor, so it is
        ' copied before the second read replaces it.
        intPSReading1 = ECU_Pressure

        ' Timer2Flag is cleared before the timer starts, so the loop waits for this run's tick and
        ' not an old one.
        Timer2Flag = False
        tmrTimer2.Interval = 15000   'Wait 15 seconds
        tmrTimer2.Start()
        ' This busy-wait keeps the window responsive through DoEvents. Other handlers, including
        ' Quit, can run before the loop ends.
        Do Until Timer2Flag = True
            Application.DoEvents()
        Loop
        tmrTimer2.Stop()

        i = ECU_ReadPressureSensor()
        If i = -1 Then
            MessageBox.Show("Communications error reading pressure sensor")
            StartApp()
            Exit Sub
        End If

        intPSReading2 = ECU_Pressure
        ' bolPressureSensor set to True means a fault: pressure did not rise. For example,
        ' readings of 120 then 120 set it, while 120 then 125 leave it unchanged. This method only
        ' ever sets it to True.
        If intPSReading2 <= intPSReading1 Then
            bolPressureSensor = True
        End If

        ' These buttons are hidden here because control goes straight on to StartAppCalDiag.
        btnStartAppCheckPS_Next.Visible = False
        btnStartAppCheckPS_Back.Visible = False
        btnStartAppCheckPS_Next.Enabled = False
        btnStartAppCheckPS_Back.Enabled = False

        StartAppCalDiag()

    End Sub

	Private Sub btnStartAppCheckPS_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppCheckPS_Next.Click
        btnStartAppCheckPS_Next.Visible = False
        btnStartAppCheckPS_Back.Visible = False
        btnStartAppCheckPS_Next.Enabled = False
        btnStartAppCheckPS_Back.Enabled = False
        StartApp()
    End Sub

	Private Sub btnStartAppCheckPS_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnStartAppCheckPS_Back.Click
        btnStartAppCheckPS_Next.Visible = False
        btnStartAppCheckPS_Back.Visible = False
        btnStartAppCheckPS_Next.Enabled = False
        btnStartAppCheckPS_Back.Enabled = False
        StartApp()
	End Sub

	''' <summary>
	''' Builds the fault summary from the stored fault array and the pressure flag, without reading
	''' the ECU again. It then offers Diagnose and Done, and offers Calibrate only when no sensor,
	''' compressor or pressure fault is present. Calibration0's Back button comes back here.
	''' </summary>
	Private Sub StartAppCalDiag()
		Dim i As Integer, intFaultCode As Integer

		Dim strFaults As String = ""

		' Cleared first, so with no faults the label ends up as two blank lines and the question.
		lblProcedure.Text = ""

		webBrowser.Navigate(strHelpPath & "StartApp6.htm")

		' Uses the same arrActiveFaults and intNumActiveFaults read by StartAppGetAllFaults. Fault
		' IDs not listed in the cases add nothing to the text.
		For i = 0 To intNumActiveFaults - 1

			intFaultCode = arrActiveFaults(i)

			Select Case intFaultCode
				Case EcuFaults.F_ECU_NO_VALID_CALIBRATIONS
					strFaults = strFaults & vbCrLf & "No valid calibrations."
				Case EcuFaults.F_ECU_COMPRESSOR
					strFaults = strFaults & vbCrLf & "Compressor."
                Case EcuFaults.F_ECU_LF_SENSOR
                    strFaults = strFaults & vbCrLf & "Left front sensor."
                Case EcuFaults.F_ECU_RF_SENSOR
                    strFaults = strFaults & vbCrLf & "Right front sensor."
                Case EcuFaults.F_ECU_LR_SENSOR
                    strFaults = strFaults & vbCrLf & "Left rear sensor."
                Case EcuFaults.F_ECU_RR_SENSOR
                    strFaults = strFaults & vbCrLf & "Right rear sensor."
                Case EcuFaults.F_ECU_ACCELEROMETER_XAXIS
                    strFaults = strFaults & vbCrLf & "Accelerometer X axis."
                Case EcuFaults.F_ECU_ACCELEROMETER_YAXIS
                    strFaults = strFaults & vbCrLf & "Accelerometer Y axis."
            End Select
        Next

        ' The pressure flag comes from StartAppCheckPS and is listed as a fault next to the ECU's
        ' own codes.
        If bolPressureSensor = True Then strFaults = strFaults & vbCrLf & "Pressure not rising."

        If Len(strFaults) > 0 Then
            lblProcedure.Text = "The ECU has reported the following fault codes:" & vbCrLf
            lblProcedure.Text = lblProcedure.Text & strFaults
        End If

        ' "No valid calibrations" appears in the summary but is not in this test. A unit whose
        ' only fault is that one still gets the Calibrate button. VB's Or evaluates every
        ' IsActiveFault call.
        If IsActiveFault(EcuFaults.F_ECU_COMPRESSOR) Or IsActiveFault(EcuFaults.F_ECU_LF_SENSOR) Or _
         IsActiveFault(EcuFaults.F_ECU_RF_SENSOR) Or IsActiveFault(EcuFaults.F_ECU_LR_SENSOR) Or _
         IsActiveFault(EcuFaults.F_ECU_RR_SENSOR) Or IsActiveFault(EcuFaults.F_ECU_ACCELEROMETER_XAXIS) Or _
         IsActiveFault(EcuFaults.F_ECU_ACCELEROMETER_YAXIS) Or bolPressureSensor = True Then

            lblProcedure.Text = lblProcedure.Text & vbCrLf & vbCrLf & "ECU must be Diagnosed"
            btnCalibration.Visible = False
            btnCalibration.Enabled = False
        Else
            lblProcedure.Text = lblProcedure.Text & vbCrLf & vbCrLf & "Calibrate or Diagnose?"
            btnCalibration.Visible = True
            btnCalibration.Enabled = True
        End If


        ' Diagnose and Done are offered whatever faults are present.
        btnDiagnostic.Visible = True
        btnDiagnostic.Enabled = True
        btnCalDiagDone.Visible = True
        btnCalDiagDone.Enabled = True

	End Sub

	Private Sub btnDiagnostic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDiagnostic.Click
        btnCalibration.Visible = False
        btnCalibration.Enabled = False
        btnDiagnostic.Visible = False
        btnDiagnostic.Enabled = False
        btnCalDiagDone.Visible = False
        btnCalDiagDone.Enabled = False
		Diagnostic()
	End Sub

	Private Sub btnCalibration_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration.Click
        btnCalibration.Visible = False
        btnCalibration.Enabled = False
        btnDiagnostic.Visible = False
        btnDiagnostic.Enabled = False
        btnCalDiagDone.Visible = False
        btnCalDiagDone.Enabled = False
		Calibration0()
	End Sub

	''' <summary>
	''' Done shuts the ECU down before returning to the start screen, the same way the other exits
	''' that follow a successful service-mode entry do.
	''' </summary>
	Private Sub btnCalDiagDone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalDiagDone.Click
		btnCalibration.Visible = False
		btnCalibration.Enabled = False
		btnDiagnostic.Visible = False
		btnDiagnostic.Enabled = False
		btnCalDiagDone.Visible = False
		btnCalDiagDone.Enabled = False
		ECU_ShutDown()
		StartApp()
	End Sub

    ''' <summary>
    ''' First calibration step. It asks whether the vehicle is on a level surface and resets every
    ''' later calibration step's buttons to hidden and disabled. Calibration1 and Calibration2 come
    ''' back here, so this leaves only this step's buttons showing.
    ''' </summary>
    Private Sub Calibration0()
        ' UpdateLabelsStart is paired with the UpdateLabelsStop call in the Back handler.
        ' Re-entering from later steps calls it again.
        UpdateLabelsStart()
        lblProcedure.Text = "Is vehicle on level surface?"
        webBrowser.Navigate(strHelpPath & "Calibration0.htm")
        btnCalibration0_Yes.Visible = True
        btnCalibration0_No.Visible = True
        btnCalibration0_Back.Visible = True
        btnCalibration0_Yes.Enabled = True
        btnCalibration0_No.Enabled = True
        btnCalibration0_Back.Enabled = True
        btnCalibration1_Next.Enabled = False
        btnCalibration1_Back.Enabled = False
        btnCalibration1_Next.Visible = False
        btnCalibration1_Back.Visible = False
        btnCalibration2_Next.Visible = False
        btnCalibration2_Back.Visible = False
        btnCalibration2_Next.Enabled = False
        btnCalibration2_Back.Enabled = False
        btnCalibration3_Next.Enabled = False
        btnCalibration3_Back.Enabled = False
        btnCalibration3_Next.Visible = False
        btnCalibration3_Back.Visible = False
        btnCalibration4_Next.Enabled = False
        btnCalibration4_Back.Enabled = False
        btnCalibration4_Next.Visible = False
        btnCalibration4_Back.Visible = False
        btnCalibration5_Next.Enabled = False
        btnCalibration5_Back.Enabled = False
        btnCalibration5_Next.Visible = False
        btnCalibration5_Back.Visible = False
        btnCalibration6_Yes.Enabled = False
        btnCalibration6_No.Enabled = False
        btnCalibration6_Yes.Visible = False
        btnCalibration6_No.Visible = False
        btnCalibration7_Next.Enabled = False
        btnCalibration7_Back.Enabled = False
        btnCalibration7_Next.Visible = False
        btnCalibration7_Back.Visible = False
        ' ActivateCompressor is set to True each time calibration starts or restarts here.
        ActivateCompressor = True
    End Sub

    ''' <summary>
    ''' Yes moves on to the engine-start prompt. No goes to the find-level-surface prompt, which
    ''' always loops back to this question.
    ''' </summary>
    Private Sub btnCalibration0_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration0_Yes.Click
        btnCalibration0_Yes.Visible = False
        btnCalibration0_No.Visible = False
        btnCalibration0_Back.Visible = False
        btnCalibration0_Yes.Enabled = False
        btnCalibration0_No.Enabled = False
        btnCalibration0_Back.Enabled = False
        Calibration2()
    End Sub

    Private Sub btnCalibration0_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration0_No.Click
        btnCalibration0_Yes.Visible = False
        btnCalibration0_No.Visible = False
        btnCalibration0_Back.Visible = False
        btnCalibration0_Yes.Enabled = False
        btnCalibration0_No.Enabled = False
        btnCalibration0_Back.Enabled = False
        Calibration1()
    End Sub

    Private Sub btnCalibration0_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration0_Back.Click
        btnCalibration0_Yes.Visible = False
        btnCalibration0_No.Visible = False
        btnCalibration0_Back.Visible = False
        btnCalibration0_Yes.Enabled = False
        btnCalibration0_No.Enabled = False
        btnCalibration0_Back.Enabled = False
        ' UpdateLabelsStop is called before returning to the fault summary, to end what
        ' UpdateLabelsStart began.
        UpdateLabelsStop()
        StartAppCalDiag()
    End Sub


    Private Sub Calibration1()
        lblProcedure.Text = "Find level surface"
        webBrowser.Navigate(strHelpPath & "Calibration1.htm")
        btnCalibration1_Next.Visible = True
        btnCalibration1_Back.Visible = True
        btnCalibration1_Next.Enabled = True
        btnCalibration1_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' Next and Back on this step both return to the level-surface question, so the operator must
    ''' answer Yes before calibration can go on.
    ''' </summary>
    Private Sub btnCalibration1_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration1_Next.Click
        btnCalibration1_Next.Visible = False
        btnCalibration1_Back.Visible = False
        btnCalibration1_Next.Enabled = False
        btnCalibration1_Back.Enabled = False
        Calibration0()
    End Sub

    Private Sub btnCalibration1_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration1_Back.Click
        btnCalibration1_Next.Visible = False
        btnCalibration1_Back.Visible = False
        btnCalibration1_Next.Enabled = False
        btnCalibration1_Back.Enabled = False
        Calibration0()
    End Sub

    ''' <summary>
    ''' Asks for the engine to be started. Next continues to Calibration3, and Back restarts from
    ''' the level-surface question.
    ''' </summary>
    Private Sub Calibration2()
        lblProcedure.Text = "Start Vehicle's Engine"
        webBrowser.Navigate(strHelpPath & "Calibration2.htm")
        btnCalibration2_Next.Visible = True
        btnCalibration2_Back.Visible = True
        btnCalibration2_Next.Enabled = True
        btnCalibration2_Back.Enabled = True
    End Sub

    Private Sub btnCalibration2_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration2_Next.Click
        btnCalibration2_Next.Visible = False
        btnCalibration2_Back.Visible = False
        btnCalibration2_Next.Enabled = False
        btnCalibration2_Back.Enabled = False
        Calibration3()
    End Sub

    ''' <summary>
    ''' Going back calls Calibration0, which runs UpdateLabelsStart again and sets
    ''' ActivateCompressor again.
    ''' </summary>
    Private Sub btnCalibration2_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration2_Back.Click
        btnCalibration2_Next.Visible = False
        btnCalibration2_Back.Visible = False
        btnCalibration2_Next.Enabled = False
        btnCalibration2_Back.Enabled = False
        Calibration0()
    End Sub
End Class
