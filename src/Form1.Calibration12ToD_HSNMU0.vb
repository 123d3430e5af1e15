' Drives part of a step-by-step calibration and diagnostic wizard on one form. Each CalibrationN
' or D_ routine sets lblProcedure and makes its own buttons visible and enabled, and each of those
' buttons' click handlers hides and disables the same set before calling the next or previous
' routine, so only one step's controls are live at a time. The step routines never hide other
' steps' controls, so a handler must always clear its own buttons before moving on. Shared form
' fields such as strCorner, strAxis, strHelpPath and the component counts connect the calibration
' flow to the diagnostic menu. Diagnostic stops the compressors, and backing out of the menu
' clears the ECU fault codes.
Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Levelling step: shows the prompt, Next/Back and all eight per-corner Up/Dn buttons. It only
	''' turns controls on, so whichever handler calls it must already have hidden the previous
	''' step's buttons.
	''' </summary>
	Private Sub Calibration12()
		
		lblProcedure.Text = "Press Up or Dn to level or raise vehicle"
		btnCalibration12_Next.Visible = True
		btnCalibration12_Back.Visible = True
		btnCalibration12_Next.Enabled = True
		btnCalibration12_Back.Enabled = True
		
		btnLF_Up.Visible = True
		btnLF_Up.Enabled = True
		btnLF_Dn.Visible = True
		btnLF_Dn.Enabled = True
		
		btnRF_Up.Visible = True
		btnRF_Up.Enabled = True
		btnRF_Dn.Visible = True
		btnRF_Dn.Enabled = True
		
		btnLR_Up.Visible = True
		btnLR_Up.Enabled = True
		btnLR_Dn.Visible = True
		btnLR_Dn.Enabled = True
		
		btnRR_Up.Visible = True
		btnRR_Up.Enabled = True
		btnRR_Dn.Visible = True
		btnRR_Dn.Enabled = True
		
	End Sub
	
	''' <summary>
	''' Hides every control Calibration12 turned on, including the eight corner buttons, before
	''' advancing to Calibration13. If any corner button were left out, it would stay clickable
	''' under the block-removal prompt.
	''' </summary>
	Private Sub btnCalibration12_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration12_Next.Click
		
		btnCalibration12_Next.Visible = False
		btnCalibration12_Back.Visible = False
		btnCalibration12_Next.Enabled = False
		btnCalibration12_Back.Enabled = False
		
		btnLF_Up.Visible = False
		btnLF_Up.Enabled = False
		btnLF_Dn.Visible = False
		btnLF_Dn.Enabled = False
		
		btnRF_Up.Visible = False
		btnRF_Up.Enabled = False
		btnRF_Dn.Visible = False
		btnRF_Dn.Enabled = False
		
		btnLR_Up.Visible = False
		btnLR_Up.Enabled = False
		btnLR_Dn.Visible = False
		btnLR_Dn.Enabled = False
		
		btnRR_Up.Visible = False
		btnRR_Up.Enabled = False
		btnRR_Dn.Visible = False
		btnRR_Dn.Enabled = False
		
		Calibration13()
		
	End Sub
	
	''' <summary>
	''' Clears the same full set as Next, but returns to Calibration7 instead of advancing.
	''' </summary>
	Private Sub btnCalibration12_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration12_Back.Click
		
		btnCalibration12_Next.Visible = False
		btnCalibration12_Back.Visible = False
		btnCalibration12_Next.Enabled = False
		btnCalibration12_Back.Enabled = False
		
		btnLF_Up.Visible = False
		btnLF_Up.Enabled = False
		btnLF_Dn.Visible = False
		btnLF_Dn.Enabled = False
		
		btnRF_Up.Visible = False
		btnRF_Up.Enabled = False
		btnRF_Dn.Visible = False
		btnRF_Dn.Enabled = False
		
		btnLR_Up.Visible = False
		btnLR_Up.Enabled = False
		btnLR_Dn.Visible = False
		btnLR_Dn.Enabled = False
		
		btnRR_Up.Visible = False
		btnRR_Up.Enabled = False
		btnRR_Dn.Visible = False
		btnRR_Dn.Enabled = False
		
		Calibration7()
		
	End Sub
	
	''' <summary>
	''' Reached from step 12's Next and from both No and Back on step 17, so the operator can repeat
	''' it until the blocks are confirmed removed. Next goes to 17 and Back goes to 12.
	''' </summary>
	Private Sub Calibration13()
		
		lblProcedure.Text = "Remove height blocks"
		btnCalibration13_Next.Visible = True
		btnCalibration13_Back.Visible = True
		btnCalibration13_Next.Enabled = True
		btnCalibration13_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration13_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration13_Next.Click
		
		btnCalibration13_Next.Visible = False
		btnCalibration13_Back.Visible = False
		btnCalibration13_Next.Enabled = False
		btnCalibration13_Back.Enabled = False
		
		Calibration17()
		
	End Sub
	
	Private Sub btnCalibration13_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration13_Back.Click
		
		btnCalibration13_Next.Visible = False
		btnCalibration13_Back.Visible = False
		btnCalibration13_Next.Enabled = False
		btnCalibration13_Back.Enabled = False
		
		Calibration12()
		
	End Sub
	
	''' <summary>
	''' Yes continues with block placement (step 18). No leads to checking the sensor installation
	''' (step 15). Back returns to step 7, as from levelling step 12.
	''' </summary>
	Private Sub Calibration14()
		
		' The same three buttons are also shown again when the operator presses Back from step 15
		' or step 18.
		lblProcedure.Text = "Sensors in calibration range?"
		btnCalibration14_Yes.Visible = True
		btnCalibration14_No.Visible = True
		btnCalibration14_Back.Visible = True
		btnCalibration14_Yes.Enabled = True
		btnCalibration14_No.Enabled = True
		btnCalibration14_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration14_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration14_Yes.Click
		
		btnCalibration14_Yes.Visible = False
		btnCalibration14_No.Visible = False
		btnCalibration14_Back.Visible = False
		btnCalibration14_Yes.Enabled = False
		btnCalibration14_No.Enabled = False
		btnCalibration14_Back.Enabled = False
		
		Calibration18()
		
	End Sub
	
	Private Sub btnCalibration14_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration14_No.Click
		
		btnCalibration14_Yes.Visible = False
		btnCalibration14_No.Visible = False
		btnCalibration14_Back.Visible = False
		btnCalibration14_Yes.Enabled = False
		btnCalibration14_No.Enabled = False
		btnCalibration14_Back.Enabled = False
		
		Calibration15()
		
	End Sub
	
	
	''' <summary>
	''' Both paths out of steps 12 and 14 converge on Calibration7 when going back.
	''' </summary>
	Private Sub btnCalibration14_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration14_Back.Click
		
		btnCalibration14_Yes.Visible = False
		btnCalibration14_No.Visible = False
		btnCalibration14_Back.Visible = False
		
		btnCalibration14_Yes.Enabled = False
		btnCalibration14_No.Enabled = False
		btnCalibration14_Back.Enabled = False
		
		Calibration7()
		
	End Sub
	
	''' <summary>
	''' An out-of-range answer on step 14 lands here. Next leaves the calibration sequence
	''' altogether, and Back re-asks step 14.
	''' </summary>
	Private Sub Calibration15()
		
		lblProcedure.Text = "Check x height sensor installation"
		btnCalibration15_Next.Visible = True
		btnCalibration15_Back.Visible = True
		btnCalibration15_Next.Enabled = True
		btnCalibration15_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration15_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration15_Next.Click
		
		btnCalibration15_Next.Visible = False
		btnCalibration15_Back.Visible = False
		btnCalibration15_Next.Enabled = False
		btnCalibration15_Back.Enabled = False
		
		' Hands control to the diagnostic menu, which may switch off the compressors before
		' showing any component buttons.
		Diagnostic()
		
	End Sub
	
	Private Sub btnCalibration15_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration15_Back.Click
		
		btnCalibration15_Next.Visible = False
		btnCalibration15_Back.Visible = False
		btnCalibration15_Next.Enabled = False
		btnCalibration15_Back.Enabled = False
		
		Calibration14()
		
	End Sub
	
	''' <summary>
	''' Second levelling step. It has the same prompt and corner Up/Dn buttons as step 12 but its
	''' own Next/Back pair, so the two steps lead to different places. It is reached from step 20's
	''' No and step 21's Next.
	''' </summary>
	Private Sub Calibration16()
		
		lblProcedure.Text = "Press Up or Dn to level or raise vehicle"
		btnCalibration16_Next.Visible = True
		btnCalibration16_Back.Visible = True
		btnCalibration16_Next.Enabled = True
		btnCalibration16_Back.Enabled = True
		
		btnLF_Up.Visible = True
		btnLF_Up.Enabled = True
		btnLF_Dn.Visible = True
		btnLF_Dn.Enabled = True
		
		btnRF_Up.Visible = True
		btnRF_Up.Enabled = True
		btnRF_Dn.Visible = True
		btnRF_Dn.Enabled = True
		
		btnLR_Up.Visible = True
		btnLR_Up.Enabled = True
		btnLR_Dn.Visible = True
		btnLR_Dn.Enabled = True
		
		btnRR_Up.Visible = True
		btnRR_Up.Enabled = True
		btnRR_Dn.Visible = True
		btnRR_Dn.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration16_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration16_Next.Click
		
		btnCalibration16_Next.Visible = False
		btnCalibration16_Back.Visible = False
		btnCalibration16_Next.Enabled = False
		btnCalibration16_Back.Enabled = False
		
		btnLF_Up.Visible = False
		btnLF_Up.Enabled = False
		btnLF_Dn.Visible = False
		btnLF_Dn.Enabled = False
		
		btnRF_Up.Visible = False
		btnRF_Up.Enabled = False
		btnRF_Dn.Visible = False
		btnRF_Dn.Enabled = False
		
		btnLR_Up.Visible = False
		btnLR_Up.Enabled = False
		btnLR_Dn.Visible = False
		btnLR_Dn.Enabled = False
		
		btnRR_Up.Visible = False
		btnRR_Up.Enabled = False
		btnRR_Dn.Visible = False
		btnRR_Dn.Enabled = False
		
		' Leaves the obstruction loop for Calibration11. Like the other levelling handlers, it
		' hides all corner buttons first.
		Calibration11()
		
	End Sub
	
	Private Sub btnCalibration16_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration16_Back.Click
		
		btnCalibration16_Next.Visible = False
		btnCalibration16_Back.Visible = False
		btnCalibration16_Next.Enabled = False
		btnCalibration16_Back.Enabled = False
		
		btnLF_Up.Visible = False
		btnLF_Up.Enabled = False
		btnLF_Dn.Visible = False
		btnLF_Dn.Enabled = False
		
		btnRF_Up.Visible = False
		btnRF_Up.Enabled = False
		btnRF_Dn.Visible = False
		btnRF_Dn.Enabled = False
		
		btnLR_Up.Visible = False
		btnLR_Up.Enabled = False
		btnLR_Dn.Visible = False
		btnLR_Dn.Enabled = False
		
		btnRR_Up.Visible = False
		btnRR_Up.Enabled = False
		btnRR_Dn.Visible = False
		btnRR_Dn.Enabled = False
		
		' Back returns to the obstruction check, so steps 16 and 20 can alternate: 16 Back shows
		' 20, and 20 No shows 16 again.
		Calibration20()
		
	End Sub
	
	''' <summary>
	''' Final confirmation of the calibration path. Yes leaves the wizard, while No and Back both
	''' send the operator back to step 13's block-removal prompt.
	''' </summary>
	Private Sub Calibration17()
		
		lblProcedure.Text = "Are blocks removed?"
		btnCalibration17_Yes.Visible = True
		btnCalibration17_No.Visible = True
		btnCalibration17_Back.Visible = True
		btnCalibration17_Yes.Enabled = True
		btnCalibration17_No.Enabled = True
		btnCalibration17_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration17_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration17_Yes.Click
		
		btnCalibration17_Yes.Visible = False
		btnCalibration17_No.Visible = False
		btnCalibration17_Back.Visible = False
		btnCalibration17_Yes.Enabled = False
		btnCalibration17_No.Enabled = False
		btnCalibration17_Back.Enabled = False
		' Resetting the four selection fields before returning to the start screen means the next
		' pass through the diagnostic routines does not inherit this run's values. This matters
		' because DiagnosticAccel appends to strAxis rather than assigning it.
		strCorner = ""
		strDirection = ""
		strAxis = ""
		strStep = ""
		UpdateLabelsStop()
		StartAppCalDiag()
		
	End Sub
	
	Private Sub btnCalibration17_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration17_No.Click
		
		btnCalibration17_Yes.Visible = False
		btnCalibration17_No.Visible = False
		btnCalibration17_Back.Visible = False
		btnCalibration17_Yes.Enabled = False
		btnCalibration17_No.Enabled = False
		btnCalibration17_Back.Enabled = False
		
		' No behaves exactly like Back here: both repeat step 13.
		Calibration13()
		
	End Sub
	
	Private Sub btnCalibration17_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration17_Back.Click
		
		btnCalibration17_Yes.Visible = False
		btnCalibration17_No.Visible = False
		btnCalibration17_Back.Visible = False
		btnCalibration17_Yes.Enabled = False
		btnCalibration17_No.Enabled = False
		btnCalibration17_Back.Enabled = False
		
		Calibration13()
		
	End Sub
	
	''' <summary>
	''' Reached from step 14's Yes. Next continues to the block-position check and Back returns to
	''' step 14.
	''' </summary>
	Private Sub Calibration18()
		
		lblProcedure.Text = "Both fronts or both rears or all sensors"
		btnCalibration18_Next.Visible = True
		btnCalibration18_Back.Visible = True
		btnCalibration18_Next.Enabled = True
		btnCalibration18_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration18_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration18_Next.Click
		
		btnCalibration18_Next.Visible = False
		btnCalibration18_Back.Visible = False
		btnCalibration18_Next.Enabled = False
		btnCalibration18_Back.Enabled = False
		
		Calibration19()
		
	End Sub
	
	Private Sub btnCalibration18_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration18_Back.Click
		
		btnCalibration18_Next.Visible = False
		btnCalibration18_Back.Visible = False
		btnCalibration18_Next.Enabled = False
		btnCalibration18_Back.Enabled = False
		
		Calibration14()
		
	End Sub
	
	''' <summary>
	''' Next goes to the obstruction check (step 20), and Back returns to step 18.
	''' </summary>
	Private Sub Calibration19()
		
		lblProcedure.Text = "Check for correct block positions"
		btnCalibration19_Next.Visible = True
		btnCalibration19_Back.Visible = True
		btnCalibration19_Next.Enabled = True
		btnCalibration19_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration19_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration19_Next.Click
		
		btnCalibration19_Next.Visible = False
		btnCalibration19_Back.Visible = False
		btnCalibration19_Next.Enabled = False
		btnCalibration19_Back.Enabled = False
		
		Calibration20()
		
	End Sub
	
	Private Sub btnCalibration19_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration19_Back.Click
		
		btnCalibration19_Next.Visible = False
		btnCalibration19_Back.Visible = False
		btnCalibration19_Next.Enabled = False
		btnCalibration19_Back.Enabled = False
		
		Calibration18()
		
	End Sub
	
	''' <summary>
	''' Yes, No and Back branch three ways. Yes shows step 21 (whose Next lands in 16), No goes
	''' straight to 16, and Back returns to 19. For example, Yes on 20, then Next on 21, then Next
	''' on 16 ends at Calibration11.
	''' </summary>
	Private Sub Calibration20()
		
		lblProcedure.Text = "Check for obstruction"
		btnCalibration20_Yes.Visible = True
		btnCalibration20_No.Visible = True
		btnCalibration20_Back.Visible = True
		btnCalibration20_Yes.Enabled = True
		btnCalibration20_No.Enabled = True
		btnCalibration20_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration20_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration20_Yes.Click
		
		btnCalibration20_Yes.Visible = False
		btnCalibration20_No.Visible = False
		btnCalibration20_Back.Visible = False
		btnCalibration20_Yes.Enabled = False
		btnCalibration20_No.Enabled = False
		btnCalibration20_Back.Enabled = False
		
		Calibration21()
		
	End Sub
	
	Private Sub btnCalibration20_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration20_No.Click
		
		btnCalibration20_Yes.Visible = False
		btnCalibration20_No.Visible = False
		btnCalibration20_Back.Visible = False
		btnCalibration20_Yes.Enabled = False
		btnCalibration20_No.Enabled = False
		btnCalibration20_Back.Enabled = False
		
		Calibration16()
		
	End Sub
	
	Private Sub btnCalibration20_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration20_Back.Click
		
		btnCalibration20_Yes.Visible = False
		btnCalibration20_No.Visible = False
		btnCalibration20_Back.Visible = False
		btnCalibration20_Yes.Enabled = False
		btnCalibration20_No.Enabled = False
		btnCalibration20_Back.Enabled = False
		
		Calibration19()
		
	End Sub
	
	''' <summary>
	''' Shows the same prompt text as step 20 but only Next/Back, so the label alone does not tell
	''' the operator which of the two steps is active.
	''' </summary>
	Private Sub Calibration21()
		
		lblProcedure.Text = "Check for obstruction"
		btnCalibration21_Next.Visible = True
		btnCalibration21_Back.Visible = True
		btnCalibration21_Next.Enabled = True
		btnCalibration21_Back.Enabled = True
		
	End Sub
	
	Private Sub btnCalibration21_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration21_Next.Click
		
		btnCalibration21_Next.Visible = False
		btnCalibration21_Back.Visible = False
		btnCalibration21_Next.Enabled = False
		btnCalibration21_Back.Enabled = False
		
		Calibration16()
		
	End Sub
	
	''' <summary>
	''' Back re-asks step 20, which can send the operator round the 20–21–16 loop again.
	''' </summary>
	Private Sub btnCalibration21_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalibration21_Back.Click
		
		btnCalibration21_Next.Visible = False
		btnCalibration21_Back.Visible = False
		btnCalibration21_Next.Enabled = False
		btnCalibration21_Back.Enabled = False
		
		Calibration20()
		
	End Sub
	
	''' <summary>
	''' Entry to the diagnostic menu. When the unit has compressors, it first asks the ECU to turn
	''' compressor control off. On a communications failure it reports the error and returns to the
	''' start screen without showing the menu.
	''' </summary>
	Private Sub Diagnostic()
		Dim intRet As Integer
		If intCompressors > 0 Then
			UpdateLabelsStop()
			intRet = ECU_SetCompressorControl(0)
			' Only a return of -1 is treated as failure. Any other value lets the menu open.
			If intRet = -1 Then
				MessageBox.Show("Communications error turning off compressor")
				StartAppCalDiag()
				Exit Sub
			End If
		End If
		
		' The help page is loaded from strHelpPath, so that path must end with a separator for the
		' file name to be appended correctly.
		UpdateLabelsStart()
		lblProcedure.Text = "Select a component to diagnose"
		webBrowser.Navigate(strHelpPath & "Diagnostic.htm")
		
		' Component buttons depend on the configuration counts. Pressure appears only when
		' intPressureSensor > 0, accelerometers only when intAccelerometers > 0, and height
		' sensors always. Buttons not turned on here remain in whatever hidden state the menu
		' handlers left them.
		If intPressureSensor > 0 Then
			btnPressureSensors.Visible = True
			btnPressureSensors.Enabled = True
		End If
		
		btnHeightSensors.Visible = True
		btnHeightSensors.Enabled = True
		
		If intAccelerometers > 0 Then
			btnAccelerometers.Visible = True
			btnAccelerometers.Enabled = True
		End If
		
		btnDiagnostics_Back.Visible = True
		btnDiagnostics_Back.Enabled = True
		
	End Sub
	
	Private Sub DiagnosticPS()
		
		' VB's Or does not short-circuit, so the compressor fault is queried even when
		' bolPressureSensor is False. The note goes above D_PSNMU7's question when there is no
		' pressure sensor or the compressor fault is not active, and D_PSNMU7 runs in every case.
		D_PSNMU7()
		If bolPressureSensor = False Or IsActiveFault(EcuFaults.F_ECU_COMPRESSOR) = False Then
			lblProcedure.Text = "This unit does not have any active pressure faults." & vbCrLf & vbCrLf & lblProcedure.Text
		End If
		
		Exit Sub
		
	End Sub
	
	''' <summary>
	''' Shows the four corner buttons and clears the selection fields so the corner chosen next
	''' starts a fresh path. Later prompts such as D_HSNMU0 splice strCorner into their text, so it
	''' must hold the chosen corner before they run.
	''' </summary>
	Private Sub DiagnosticHS()
		
		lblProcedure.Text = "Select a corner to diagnose"
		webBrowser.Navigate(strHelpPath & "DiagnosticHS.htm")
		btnLF.Visible = True
		btnRF.Visible = True
		btnLR.Visible = True
		btnRR.Visible = True
		btnLF.Enabled = True
		btnRF.Enabled = True
		btnLR.Enabled = True
		btnRR.Enabled = True
		strCorner = ""
		strDirection = ""
		strStep = ""
		strAxis = ""
		
	End Sub
	
	''' <summary>
	''' Builds strAxis from the active accelerometer faults. The Y axis is queried only when
	''' intAccelerometers &gt; 1, so a single-accelerometer unit can report at most "X". With two
	''' accelerometers and both faults active, the result is "XY".
	''' </summary>
	Private Sub DiagnosticAccel()
		
		Dim bolAx As Boolean
		Dim bolAy As Boolean
		
		bolAx = IsActiveFault(EcuFaults.F_ECU_ACCELEROMETER_XAXIS)
		If intAccelerometers > 1 Then
			bolAy = IsActiveFault(EcuFaults.F_ECU_ACCELEROMETER_YAXIS)
		Else
			bolAy = False
		End If
		
		' strAxis is appended to, not assigned. The result therefore also contains whatever value
		' strAxis held on entry, which is empty after Calibration17's Yes or DiagnosticHS.
		If bolAx Then
			strAxis = "X"
		End If
		If bolAy Then
			strAxis = strAxis & "Y"
		End If
		
		' With no axis fault, the label keeps its previous text, the menu prompt from Diagnostic,
		' when D_AOOR0 is called. D_AOOR0 runs in both cases.
		If Len(strAxis) > 0 Then
			lblProcedure.Text = "This unit is reporting an Accelerometer Out of Range fault"
		End If
		
		D_AOOR0()
		Exit Sub
		
	End Sub
	
	''' <summary>
	''' Every menu handler hides all four menu buttons, including any that Diagnostic never showed,
	''' then dispatches to its component routine.
	''' </summary>
	Private Sub btnAccelerometers_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAccelerometers.Click
		
		btnPressureSensors.Visible = False
		btnPressureSensors.Enabled = False
		btnHeightSensors.Visible = False
		btnHeightSensors.Enabled = False
		btnAccelerometers.Visible = False
		btnAccelerometers.Enabled = False
		btnDiagnostics_Back.Visible = False
		btnDiagnostics_Back.Enabled = False
		
		DiagnosticAccel()
		
	End Sub
	
	Private Sub btnHeightSensors_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnHeightSensors.Click
		
		btnPressureSensors.Visible = False
		btnPressureSensors.Enabled = False
		btnHeightSensors.Visible = False
		btnHeightSensors.Enabled = False
		btnAccelerometers.Visible = False
		btnAccelerometers.Enabled = False
		btnDiagnostics_Back.Visible = False
		btnDiagnostics_Back.Enabled = False
		
		DiagnosticHS()
		
	End Sub
	
	Private Sub btnPressureSensors_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPressureSensors.Click
		
		btnPressureSensors.Visible = False
		btnPressureSensors.Enabled = False
		btnHeightSensors.Visible = False
		btnHeightSensors.Enabled = False
		btnAccelerometers.Visible = False
		btnAccelerometers.Enabled = False
		btnDiagnostics_Back.Visible = False
		btnDiagnostics_Back.Enabled = False
		
		DiagnosticPS()
		
	End Sub
	
	''' <summary>
	''' Backing out of the menu clears the ECU fault codes before returning to the start screen. A
	''' failed clear (-1) only shows a message; StartAppCalDiag still runs.
	''' </summary>
	Private Sub btnDiagnostics_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDiagnostics_Back.Click
		
		
		btnPressureSensors.Visible = False
		btnPressureSensors.Enabled = False
		btnHeightSensors.Visible = False
		btnHeightSensors.Enabled = False
		btnAccelerometers.Visible = False
		btnAccelerometers.Enabled = False
		btnDiagnostics_Back.Visible = False
		btnDiagnostics_Back.Enabled = False
		
		Dim intRet As Integer
		UpdateLabelsStop()
		intRet = ECU_ClearAllFaultCodes()
		If intRet = -1 Then
			MessageBox.Show("Communications error clearing ECU faults")
		End If
		StartAppCalDiag()
		Exit Sub
		
	End Sub
	
	''' <summary>
	''' First question of the height-sensor check for the corner in strCorner. The prompt is the
	''' text "Is ", then strCorner, then " height sensor value within 0.5V to 4.5V?". The matching
	''' help page is loaded alongside it.
	''' </summary>
	Private Sub D_HSNMU0()
		
		lblProcedure.Text = "Is " & strCorner & " height sensor value within 0.5V to 4.5V?"
		webBrowser.Navigate(strHelpPath & "D_HSNMU0.htm")
		btnD_HSNMU0_Yes.Visible = True
		btnD_HSNMU0_No.Visible = True
		btnD_HSNMU0_Back.Visible = True
		btnD_HSNMU0_Yes.Enabled = True
		btnD_HSNMU0_No.Enabled = True
		btnD_HSNMU0_Back.Enabled = True
		
	End Sub
	
	''' <summary>
	''' Yes means the reading is in the 0.5V–4.5V range. The three buttons are hidden before
	''' D_HSNMU1 shows its own.
	''' </summary>
	Private Sub btnD_HSNMU0_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSNMU0_Yes.Click
		
		btnD_HSNMU0_Yes.Visible = False
		btnD_HSNMU0_No.Visible = False
		btnD_HSNMU0_Back.Visible = False
		btnD_HSNMU0_Yes.Enabled = False
		btnD_HSNMU0_No.Enabled = False
		btnD_HSNMU0_Back.Enabled = False
		
		D_HSNMU1()
		
	End Sub
	
End Class
