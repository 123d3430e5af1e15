' Runs the readings panel and valve control of a height-sensor diagnostic form. The corner and
' direction buttons choose what to diagnose, and UpdateLabelsStart launches a background thread
' that polls the ECU. Each pass of that thread waits on a shared timer flag, then UpdateValves
' turns pending Activate/Deactivate requests into one valve byte for the ECU, and once
' UpdateTimerCount reaches 10, UpdateLabels reads the sensors and posts voltage text to the labels
' through BeginInvoke. UpdateLabels_Active is the shared switch: UpdateLabelsStop clears it, Join
' waits for the loop to leave, and only then is the logo shown again. NoMoreUpdateErrors limits
' each run to one error message box.
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Corners Enum"

    ''' <summary>
    ''' Wheel corner numbers from 0 to 3; ECU_NUM_CORNERS is one past the last corner and equals
    ''' their count.
    ''' </summary>
    Public Enum Corners

        ECU_LEFT_FRONT = 0
        ECU_RIGHT_FRONT = 1

        ECU_LEFT_REAR = 2
        ECU_RIGHT_REAR = 3

        ECU_NUM_CORNERS = 4

    End Enum

#End Region

#Region "EcuMode Enum"

    ''' <summary>
    ''' UpdateLabels and UpdateValves return ECU_NORMAL_MODE (0) for success and -1 for a
    ''' communication error.
    ''' </summary>
    Public Enum EcuMode

        ' Automatic Mode
        ECU_NORMAL_MODE = 0

        ' Service Mode
        ECU_SERVICE_MODE = 1

    End Enum

#End Region

#Region "EcuFaults Enum"

    ''' <summary>
    ''' Fault numbers passed to IsActiveFault; the corner buttons here check the LF, LR and RR
    ''' sensor faults (14, 16, 17), and F_ECU_MAX_FAULT is one past the last fault.
    ''' </summary>
    Public Enum EcuFaults

        F_ECU_EEPROM_WRITE_MAXTRIES = 0
        F_ECU_EEPROM_READ_MAXTRIES = 1
        F_ECU_TARGET_NOT_REACHABLE = 2
        F_ECU_NO_VALID_CALIBRATIONS = 3
        F_ECU_USER_SELECT_SWITCH_ERROR = 4
        F_ECU_LED_DISPLAY_FAULT = 5
        F_ECU_HEIGHT_CHANGE_RECOVERY_TIMEOUT = 6
        F_ECU_STACK_OVERFLOW = 7
        F_ECU_TASK_OVERFLOW = 8
        F_ECU_COMPRESSOR = 9
        F_ECU_CODE_CHECKSUM = 10
        F_ECU_TX_BUFFER_FULL = 11
        F_ECU_RX_BUFFER_FULL = 12
        F_ECU_RX_BUFFER_CLEARED = 13
        F_ECU_LF_SENSOR = 14
        F_ECU_RF_SENSOR = 15
        F_ECU_LR_SENSOR = 16
        F_ECU_RR_SENSOR = 17
        F_ECU_ACCELEROMETER_XAXIS = 18
        F_ECU_ACCELEROMETER_YAXIS = 19
        F_ECU_RESERVE_20 = 20
        F_ECU_RESERVE_21 = 21
        F_ECU_RESERVE_22 = 22
        F_ECU_RESERVE_23 = 23
        F_ECU_RESERVE_24 = 24
        F_ECU_RESERVE_25 = 25
        F_ECU_RESERVE_26 = 26
        F_ECU_MAX_FAULT = 27

    End Enum

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Stores the corner in strCorner and hides all four corner buttons, so only one corner is
    ''' picked per procedure. An active sensor fault on this corner goes straight to D_HSOOR0;
    ''' otherwise the Up/Down buttons are offered.
    ''' </summary>
    Private Sub btnRR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRR.Click
        strCorner = "RR"

        'hide the buttons
        btnRF.Visible = False
        btnRF.Enabled = False
        btnLF.Visible = False
        btnLF.Enabled = False
        btnRR.Visible = False
        btnRR.Enabled = False
        btnLR.Visible = False
        btnLR.Enabled = False

        If IsActiveFault(EcuFaults.F_ECU_RR_SENSOR) Then
            lblProcedure.Text = "This corner is reporting a Sensor Out of Range fault"
            D_HSOOR0()
        Else
            lblProcedure.Text = "Select which direction of movement you'd like to diagnose"
            'present the Up/down buttons
            btnUp.Visible = True
            btnUp.Enabled = True
            btnDown.Visible = True
            btnDown.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same flow as btnRR_Click for the left rear corner, checked against F_ECU_LR_SENSOR.
    ''' </summary>
    Private Sub btnLR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLR.Click
        strCorner = "LR"

        'hide the buttons
        btnRF.Visible = False
        btnRF.Enabled = False
        btnLF.Visible = False
        btnLF.Enabled = False
        btnRR.Visible = False
        btnRR.Enabled = False
        btnLR.Visible = False
        btnLR.Enabled = False

        If IsActiveFault(EcuFaults.F_ECU_LR_SENSOR) Then
            lblProcedure.Text = "This corner is reporting a Sensor Out of Range fault"
            D_HSOOR0()
        Else
            lblProcedure.Text = "Select which direction of movement you'd like to diagnose"
            'present the Up/down buttons
            btnUp.Visible = True
            btnUp.Enabled = True
            btnDown.Visible = True
            btnDown.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same flow as btnRR_Click for the left front corner, checked against F_ECU_LF_SENSOR.
    ''' </summary>
    Private Sub btnLF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLF.Click
        strCorner = "LF"

        'hide the buttons
        btnRF.Visible = False
        btnRF.Enabled = False
        btnLF.Visible = False
        btnLF.Enabled = False
        btnRR.Visible = False
        btnRR.Enabled = False
        btnLR.Visible = False
        btnLR.Enabled = False

        If IsActiveFault(EcuFaults.F_ECU_LF_SENSOR) Then
            lblProcedure.Text = "This corner is reporting a Sensor Out of Range fault"
            D_HSOOR0()
        Else
            lblProcedure.Text = "Select which direction of movement you'd like to diagnose"
            'present the Up/down buttons
            btnUp.Visible = True
            btnUp.Enabled = True
            btnDown.Visible = True
            btnDown.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Hides both direction buttons so only one direction is chosen, then sets strDirection before
    ''' D_HSNMU0 runs.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click

        'hide the up and down buttons
        btnUp.Visible = False
        btnUp.Enabled = False
        btnDown.Visible = False
        btnDown.Enabled = False
        strDirection = "Up"
        D_HSNMU0()

    End Sub

    ''' <summary>
    ''' Mirror of btnUp_Click: stores "Down" before calling D_HSNMD0.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click

        'hide the up and down buttons
        btnUp.Visible = False
        btnUp.Enabled = False
        btnDown.Visible = False
        btnDown.Enabled = False
        strDirection = "Down"
        D_HSNMD0()

    End Sub

#End Region

#Region "Update Labels and Buttons"

    ''' <summary>
    ''' Called from the update thread. It reads the height sensors first, then the accelerometers
    ''' and pressure sensor only when they are configured, and posts each group's text to the UI.
    ''' The first failed read returns -1 and skips the later reads. UpdateLabels_Active is checked
    ''' again between groups, so a stop request takes effect after each ECU read and not only at the
    ''' end.
    ''' </summary>
    Public Function UpdateLabels() As Integer
        Dim nResult As Integer
        nResult = EcuMode.ECU_NORMAL_MODE
        ' Sets the return value early, so any Exit Function that does not overwrite it returns 0.
        UpdateLabels = nResult

        If UpdateLabels_Active = False Then
            Exit Function
        End If

        nResult = ECU_ReadHeightSensors()
        If nResult = -1 Then
            ' Only the first error since UpdateLabelsStart shows a message, and MessageBox.Show
            ' blocks this background thread until the user dismisses it.
            If NoMoreUpdateErrors = False Then
                NoMoreUpdateErrors = True
                MessageBox.Show("Communications error reading height sensors")
            End If
            UpdateLabels = nResult
            Exit Function
        End If

        '***************************************************
        '** Update All Read and Labels for Readings Panel **
        '***************************************************

        'Top labels
        ' This runs on the update thread, so the labels are set on the form's own thread, without
        ' waiting for it, as UpdateLabelsStop holds that thread in Join.
        BeginInvoke(New MethodInvoker(Sub()
                                          ' Raw count to volts as count × 5 / 65536, so 32768
                                          ' shows "2.500 V" and 13107 shows "1.000 V". The lambda
                                          ' reads the values when the UI thread runs it, not when
                                          ' it is queued.
                                          lblHeightSensorLFReadings.Text = Format(ECU_Height_LF * 5 / (256 * 256), "#0.000") + " V"
                                          lblHeightSensorRFReadings.Text = Format(ECU_Height_RF * 5 / (256 * 256), "#0.000") + " V"
                                          lblHeightSensorRLReadings.Text = Format(ECU_Height_LR * 5 / (256 * 256), "#0.000") + " V"
                                          lblHeightSensorRRReadings.Text = Format(ECU_Height_RR * 5 / (256 * 256), "#0.000") + " V"
                                      End Sub))

        ' Checked again so that a stop requested during the height read starts no further ECU
        ' read.
        If UpdateLabels_Active = False Then
            Exit Function
        End If

        '** Update All Readings **

        If intAccelerometers > 0 Then
            nResult = ECU_ReadAccelSensors()
            If nResult = -1 Then
                If NoMoreUpdateErrors = False Then
                    NoMoreUpdateErrors = True
                    MessageBox.Show("Communications error reading accel sensors")
                End If
                UpdateLabels = nResult
                Exit Function
            End If
            BeginInvoke(New MethodInvoker(Sub()
                                              lblPressAccel1Reading1.Text = "Accel 1: " + Format(ECU_Accel_Xaxis * 5 / (256 * 256), "#0.000") + " V"
                                              ' Accel 1 is shown whenever any accelerometer is
                                              ' configured; Accel 2 only when there are at least
                                              ' two.
                                              If intAccelerometers > 1 Then
                                                  lblAccel2Reading1.Text = "Accel 2: " + Format(ECU_Accel_Yaxis * 5 / (256 * 256), "#0.000") + " V"
                                              End If
                                          End Sub))
        End If

        If UpdateLabels_Active = False Then
            Exit Function
        End If

        If intPressureSensor > 0 Then
            nResult = ECU_ReadPressureSensor()
            If nResult = -1 Then
                If NoMoreUpdateErrors = False Then
                    NoMoreUpdateErrors = True
                    MessageBox.Show("Communications error reading pressure sensor")
                End If
                UpdateLabels = nResult
                Exit Function
            End If
            ' Uses the same 5 / 65536 scaling as the height labels.
            BeginInvoke(New MethodInvoker(Sub() lblPressAccel1Reading4.Text = "Pressure: " + Format(ECU_Pressure * 5 / (256 * 256), "#0.000") + " V"))
        End If

    End Function

#End Region

#Region "Update Valves"

    ''' <summary>
    ''' Folds the pending request flags into a copy of ValveControlState and calls ECU_SetValves
    ''' only if some request touched a bit. Returns 0, or -1 on a write error. Each flag is cleared
    ''' as it is used. If both the Activate and Deactivate flags are set, Activate wins and the
    ''' Deactivate flag stays set for the next pass.
    ''' </summary>
    Public Function UpdateValves() As Integer
        Dim bChange As Boolean
        Dim ucvTemp As Byte

        Dim nResult As Integer
        nResult = EcuMode.ECU_NORMAL_MODE
        UpdateValves = nResult

        If UpdateLabels_Active = False Then
            Exit Function
        End If

        ' Each pass starts from ValveControlState and ORs one bit in or ANDs one bit out. The bits
        ' are LF 1, RF 2, LR 4, RR 8, exhaust 16, inlet 32, compressor 64.
        bChange = False

        'Set desired control states
        ucvTemp = ValveControlState

        'Inlet Valve
        If ActivateInlet = True Then
            ActivateInlet = False
            ' With no inlet valve configured, the request is still cleared but changes nothing, so
            ' ActivateInlet alone sends no write.
            If intInletValves > 0 Then
                ucvTemp = ucvTemp Or IN_VALVE_MASK
                bChange = True
            End If

        ElseIf DeactivateInlet = True Then
            DeactivateInlet = False
            If intInletValves > 0 Then
                ucvTemp = ucvTemp And Not IN_VALVE_MASK
                bChange = True
            End If

        End If

        'Exhaust Valve
        If ActivateExhaust = True Then
            ActivateExhaust = False
            ' The exhaust and corner valves have no configured-count check, unlike the inlet and
            ' compressor.
            ucvTemp = ucvTemp Or EX_VALVE_MASK
            bChange = True

        ElseIf DeactivateExhaust = True Then
            DeactivateExhaust = False
            ucvTemp = ucvTemp And Not EX_VALVE_MASK
            bChange = True

        End If

        'LF Valve
        If ActivateLF = True Then
            ActivateLF = False
            ucvTemp = ucvTemp Or LF_VALVE_MASK
            bChange = True

        ElseIf DeactivateLF = True Then
            DeactivateLF = False
            ucvTemp = ucvTemp And Not LF_VALVE_MASK
            bChange = True

        End If

        'RF Valve
        If ActivateRF = True Then
            ActivateRF = False
            ucvTemp = ucvTemp Or RF_VALVE_MASK
            bChange = True

        ElseIf DeactivateRF = True Then
            DeactivateRF = False
            ucvTemp = ucvTemp And Not RF_VALVE_MASK
            bChange = True

        End If

        'LR Valve
        If ActivateLR = True Then
            ActivateLR = False
            ucvTemp = ucvTemp Or LR_VALVE_MASK
            bChange = True

        ElseIf DeactivateLR = True Then
            DeactivateLR = False
            ucvTemp = ucvTemp And Not LR_VALVE_MASK
            bChange = True

        End If

        'RR Valve

        If ActivateRR = True Then
            ActivateRR = False
            ucvTemp = ucvTemp Or RR_VALVE_MASK
            bChange = True

        ElseIf DeactivateRR = True Then
            DeactivateRR = False
            ucvTemp = ucvTemp And Not RR_VALVE_MASK
            bChange = True

        End If

        'Compressor
        If ActivateCompressor = True Then
            ActivateCompressor = False
            ' Same rule as the inlet: with intCompressors at 0 the request is dropped without a
            ' write.
            If intCompressors > 0 Then
                ucvTemp = ucvTemp Or CMP_CTL_MASK
                bChange = True
            End If

        ElseIf DeactivateCompressor = True Then
            DeactivateCompressor = False
            If intCompressors > 0 Then
                ucvTemp = ucvTemp And Not CMP_CTL_MASK
                bChange = True
            End If
        End If

        ' bChange is set even when the new byte equals the old one, for example when activating a
        ' bit that is already on, so the byte is still sent.
        If bChange Then
            ' Checked again just before the write, so no valve command goes out after a stop has
            ' begun.
            If UpdateLabels_Active Then
                nResult = ECU_SetValves(ucvTemp)
                If nResult = -1 Then
                    If NoMoreUpdateErrors = False Then
                        NoMoreUpdateErrors = True
                        MessageBox.Show("Communications error setting valve states")
                    End If
                    UpdateValves = nResult
                    Exit Function
                End If
            End If
        End If

        UpdateValves = nResult

    End Function

#End Region

#Region "Update Control Functions"

    ''' <summary>
    ''' Returns early if already running, so a second call starts no second thread.
    ''' NoMoreUpdateErrors is reset so the new run can report one error. The active flag is set
    ''' before the thread starts, so the loop condition is true on entry.
    ''' </summary>
    Private Sub UpdateLabelsStart()
        If UpdateLabels_Active = True Then
            Exit Sub
        End If

        If picLogo.Visible = True Then
            picLogo.Visible = False
            pnlReadings.Visible = True
        End If

        UpdateLabels_Active = True
        NoMoreUpdateErrors = False

        UpdateThread = New Thread(AddressOf UpdateThreadMethod)
        ' As a background thread it does not keep the process alive at exit.
        UpdateThread.IsBackground = True
        UpdateThread.Start()

    End Sub

    ''' <summary>
    ''' Clears the flag and blocks the UI thread in Join until the current pass ends, which can take
    ''' a timer interval plus any ECU call in progress. Returns at once if not running.
    ''' </summary>
    Private Sub UpdateLabelsStop()
        If UpdateLabels_Active = False Then
            Exit Sub
        End If

        UpdateLabels_Active = False
        UpdateThread.Join()

        ' The panel is swapped back only after the thread has stopped.
        If pnlReadings.Visible = True Then
            pnlReadings.Visible = False
            picLogo.Visible = True
        End If
    End Sub

#End Region

#Region "Update Labels Thread"

    Public Sub UpdateThreadMethod()
        Dim nResult As Integer

        ' Each pass waits about 60 ms, writes any pending valve changes, and refreshes the
        ' readings only every 10th pass, so labels update roughly every 600 ms while valve
        ' requests are acted on within one pass.
        ' The first DoEvents gives this thread the message queue that the timer it starts needs.
        Application.DoEvents()
        Do Until UpdateLabels_Active = False

            ' The flag is cleared before the timer starts, so the wait ends only when Timer2Flag
            ' is set after this start, as Timer2EventProcessor does.
            Timer2Flag = False
            tmrTimer2.Interval = 60 ' 60mS
            tmrTimer2.Start()

            While Timer2Flag = False
                Try
                    Application.DoEvents()
                Catch ex As InvalidOperationException
                    ' Under Mono this thread's DoEvents also reads the form's window events, and can
                    ' meet a window list that the UI thread is changing. The next pass reads on.
                Catch ex As NullReferenceException
                    ' The same race can also show as a NullReferenceException.
                End Try
            End While

            tmrTimer2.Stop()

            ' Checked after the wait, so a stop during the 60 ms wait exits without touching the
            ' ECU.
            If UpdateLabels_Active = False Then
                Exit Do
            End If

            UpdateTimerCount += 1

            nResult = UpdateValves() ' Update valves in ECU
            ' On a valve error the labels are skipped this pass, but UpdateTimerCount keeps
            ' rising. For example, after errors on passes 10 and 11, the count is 12 on the next
            ' good pass, and the labels refresh at once because the test is < 10.
            If nResult = -1 Then
                Continue Do
            End If

            If UpdateTimerCount < 10 Then
                Continue Do ' Only update labels every 10 Update Thread passes
            End If

            ' Reset only when the labels are due, so counts above 10 still lead to a refresh.
            UpdateTimerCount = 0

            nResult = UpdateLabels() ' Update labels from values read from ECU
            If nResult = -1 Then
                Continue Do
            End If

        Loop

    End Sub

    ''' <summary>
    ''' Shared, so it can be a handler without a form instance; it only sets the flag that the
    ''' thread loop polls.
    ''' </summary>
    Public Shared Sub Timer2EventProcessor(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        Timer2Flag = True
    End Sub

#End Region

#Region "Timer Event Processors"

    ''' <summary>
    ''' Shared fields, so there is one timer and one pair of flags for every Form1 instance.
    ''' </summary>
    Public Shared tmrTimer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Set by Timer1EventProcessor, in the same way as Timer2Flag.
    ''' </summary>
    Public Shared Timer1Flag As Boolean
    Public Shared Timer2Flag As Boolean

    Public Shared Sub Timer1EventProcessor(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        Timer1Flag = True
    End Sub

#End Region

#Region "OnApplicationExit"

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The update thread hands its readings to this form, so it stops while the form is still there.
        UpdateLabelsStop()
    End Sub

    ''' <summary>
    ''' ECU_ShutDown is sent only if service mode was entered. The comm port is closed in every
    ''' case, and only after the shutdown call, so that call can still reach the ECU.
    ''' </summary>
    Private Sub OnApplicationExit(ByVal sender As Object, ByVal e As EventArgs)
        If bolInServiceMode Then
            ECU_ShutDown()
        End If

        CloseCommPort()

    End Sub

#End Region

End Class
