Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '***********************************************************************************************
    ' ECU COMMANDs: a request is the command byte and its arguments. The reply echoes the command
    ' byte, then ResponseByteCounts(command - ECU_SET_MODE_CMD) data bytes (a read of the EEPROM
    ' adds the length asked for). 16-bit values go high byte first.
    '***********************************************************************************************

    Private Const ECU_SET_MODE_CMD As Byte = &H30        'Argument: EcuMode. Reply: the mode.
    Private Const ECU_WRITE_EEPROM_CMD As Byte = &H32    'Arguments: address, length, data bytes.
    Private Const ECU_READ_MODEL_CMD As Byte = &H33      'Reply: family, model, major, minor.
    Private Const ECU_READ_HEIGHTS_CMD As Byte = &H34    'Reply: LF, RF, LR, RR heights.
    Private Const ECU_READ_ACCELS_CMD As Byte = &H35     'Reply: X and Y axis.
    Private Const ECU_READ_PRESSURE_CMD As Byte = &H36   'Reply: pressure.
    Private Const ECU_SET_VALVES_CMD As Byte = &H37      'Argument: valve mask. Reply: the mask.

    ''' <summary>
    ''' Reads the port settings from Ralberia.ini beside the program, writing it with the defaults
    ''' when it is absent, and opens port "COM" &amp; INI_COM_PORT. A port that cannot be opened
    ''' stays closed, so every ECU call answers -1.
    ''' </summary>
    Private Sub OpenCommPort()
        Dim strFileLine As String = ""
        Dim strSettingsINIPath As String = IO.Path.Combine(IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location), "Ralberia.ini")

        ResponseByteCounts = New Byte() {1, 0, 0, 4, 8, 4, 2, 1}
        INI_COM_PORT = 1
        INI_COM_FACTOR = 250
        If IO.File.Exists(strSettingsINIPath) Then
            FileOpen(3, strSettingsINIPath, OpenMode.Input, OpenAccess.Read)
            Do While EOF(3) = False
                Input(3, strFileLine)
                Select Case Trim(Split(strFileLine, "=")(0))
                    Case "INI_COM_PORT"
                        INI_COM_PORT = CInt(Split(strFileLine, "=")(1))
                    Case "INI_COM_FACTOR"
                        INI_COM_FACTOR = CLng(Split(strFileLine, "=")(1))
                End Select
            Loop
            FileClose(3)
        Else
            FileOpen(3, strSettingsINIPath, OpenMode.Output, OpenAccess.Write)
            WriteLine(3, "INI_COM_PORT = " & INI_COM_PORT)
            WriteLine(3, "INI_COM_FACTOR = " & INI_COM_FACTOR)
            FileClose(3)
        End If

        m_CommPort = New Rs232
        Try
            m_CommPort.Open("COM" & INI_COM_PORT)
        Catch ex As Exception
            m_CommPort.Close()
        End Try
    End Sub

    Private Sub CloseCommPort()
        m_CommPort.Close()
    End Sub

    ''' <summary>
    ''' Sends one request and leaves the reply in response(). Returns -1 when the port is closed,
    ''' or when no whole reply comes within INI_COM_FACTOR milliseconds a byte, or the reply does
    ''' not echo the command.
    ''' </summary>
    Private Function ECU_Command(ByVal ParamArray request() As Byte) As Integer
        If m_CommPort.IsOpen = False Then Return -1

        resp_expected = 1 + ResponseByteCounts(request(0) - ECU_SET_MODE_CMD)
        If request(0) = ECU_READ_EEPROM_CMD Then resp_expected = resp_expected + request(3)
        m_CommPort.Timeout = INI_COM_FACTOR * resp_expected
        Try
            m_CommPort.ClearInputBuffer()
            m_CommPort.Write(request)
            resp_count = m_CommPort.Read(resp_expected)
        Catch ex As IO.IOException
            Return -1
        End Try
        response = m_CommPort.InputStream
        If resp_count < resp_expected OrElse response(0) <> request(0) Then Return -1
        Return 0
    End Function

    ''' <summary>
    ''' The 16-bit reply value that starts at response(intIndex).
    ''' </summary>
    Private Function ResponseWord(ByVal intIndex As Integer) As Integer
        Return response(intIndex) * 256 + response(intIndex + 1)
    End Function

    ''' <summary>
    ''' Each value as two bytes, high byte first.
    ''' </summary>
    Private Function Words(ByVal ParamArray values() As Integer) As Byte()
        Dim bytes(2 * values.Length - 1) As Byte
        For i As Integer = 0 To values.Length - 1
            bytes(2 * i) = (values(i) \ 256) And 255
            bytes(2 * i + 1) = values(i) And 255
        Next
        Return bytes
    End Function

    Private Function ECU_ReadEEPROM(ByVal Address As Short, ByVal Length As Byte) As Integer
        Return ECU_Command(ECU_READ_EEPROM_CMD, Address \ 256, Address And 255, Length)
    End Function

    Private Function ECU_WriteEEPROM(ByVal Address As Short, ByVal Data() As Byte) As Integer
        Dim request(3 + Data.Length) As Byte
        request(0) = ECU_WRITE_EEPROM_CMD
        request(1) = Address \ 256
        request(2) = Address And 255
        request(3) = Data.Length
        Data.CopyTo(request, 4)
        Return ECU_Command(request)
    End Function

    ''' <summary>
    ''' Moves the ECU to the mode asked for and keeps bolInServiceMode to the mode it reports.
    ''' </summary>
    Private Function ECU_SetMode(ByVal Mode As EcuMode) As Integer
        If ECU_Command(ECU_SET_MODE_CMD, Mode) = -1 Then Return -1
        bolInServiceMode = (response(1) = EcuMode.ECU_SERVICE_MODE)
        Return response(1)
    End Function

    ''' <summary>
    ''' Opens the port again first when it could not be opened before, so Retry tries it anew.
    ''' </summary>
    Private Function ECU_EnterServiceMode() As Integer
        If m_CommPort.IsOpen = False Then OpenCommPort()
        Return ECU_SetMode(EcuMode.ECU_SERVICE_MODE)
    End Function

    Private Function ECU_ShutDown() As Integer
        Return ECU_SetMode(EcuMode.ECU_NORMAL_MODE)
    End Function

    Private Function ECU_ReadModelNumber() As Integer
        If ECU_Command(ECU_READ_MODEL_CMD) = -1 Then Return -1
        ECU_Family = response(1)
        ECU_Model = response(2)
        ECU_MajorVer = response(3)
        ECU_MinorVer = response(4)
        Return 0
    End Function

    Private Function ECU_ReadHeightSensors() As Integer
        If ECU_Command(ECU_READ_HEIGHTS_CMD) = -1 Then Return -1
        ECU_Height_LF = ResponseWord(1)
        ECU_Height_RF = ResponseWord(3)
        ECU_Height_LR = ResponseWord(5)
        ECU_Height_RR = ResponseWord(7)
        Return 0
    End Function

    Private Function ECU_ReadAccelSensors() As Integer
        If ECU_Command(ECU_READ_ACCELS_CMD) = -1 Then Return -1
        ECU_Accel_Xaxis = ResponseWord(1)
        ECU_Accel_Yaxis = ResponseWord(3)
        Return 0
    End Function

    Private Function ECU_ReadPressureSensor() As Integer
        If ECU_Command(ECU_READ_PRESSURE_CMD) = -1 Then Return -1
        ECU_Pressure = ResponseWord(1)
        Return 0
    End Function

    ''' <summary>
    ''' Sends the whole valve mask and keeps it in ValveControlState.
    ''' </summary>
    Private Function ECU_SetValves(ByVal Mask As Byte) As Integer
        If ECU_Command(ECU_SET_VALVES_CMD, Mask) = -1 Then Return -1
        ValveControlState = Mask
        Return 0
    End Function

    ''' <summary>
    ''' Sets the compressor bit of the valve mask when State is nonzero, and clears it when 0.
    ''' </summary>
    Private Function ECU_SetCompressorControl(ByVal State As Integer) As Integer
        If State = 0 Then Return ECU_SetValves(ValveControlState And Not CMP_CTL_MASK)
        Return ECU_SetValves(ValveControlState Or CMP_CTL_MASK)
    End Function

    ''' <summary>
    ''' Reads the fault symptom block. Each byte stands for the EcuFaults code of its place, and a
    ''' nonzero byte puts that code in arrFaults. Returns the number of active faults.
    ''' </summary>
    Private Function ECU_GetAllFaults(ByRef arrFaults() As Integer, ByRef intNumFaults As Integer) As Integer
        If ECU_ReadEEPROM(ASEC_FAULT_Symptom_EEP_ADR, ASEC_FAULT_Symptom_EEP_LEN) = -1 Then Return -1
        ReDim arrFaults(EcuFaults.F_ECU_MAX_FAULT - 1)
        intNumFaults = 0
        For i As Integer = 0 To EcuFaults.F_ECU_MAX_FAULT - 1
            If response(i + 1) <> 0 Then
                arrFaults(intNumFaults) = i
                intNumFaults = intNumFaults + 1
            End If
        Next
        Return intNumFaults
    End Function

    Private Function ECU_ClearAllFaultCodes() As Integer
        Return ECU_WriteEEPROM(ASEC_FAULT_Symptom_EEP_ADR, New Byte(ASEC_FAULT_Symptom_EEP_LEN - 1) {})
    End Function

    Private Function IsActiveFault(ByVal intFaultCode As Integer) As Boolean
        For i As Integer = 0 To intNumActiveFaults - 1
            If arrActiveFaults(i) = intFaultCode Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Takes the code out of the fault list that ECU_GetAllFaults filled.
    ''' </summary>
    Private Sub ClearFault(ByVal intFaultCode As Integer)
        For i As Integer = 0 To intNumActiveFaults - 1
            If arrActiveFaults(i) = intFaultCode Then
                Array.Copy(arrActiveFaults, i + 1, arrActiveFaults, i, intNumActiveFaults - 1 - i)
                intNumActiveFaults = intNumActiveFaults - 1
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores the calibration block: the 32 settings of the model file and the four current ride
    ''' heights, with its checksum, and the current accelerometer readings as the angle centre
    ''' points.
    ''' </summary>
    Private Function ECU_Calibrate() As Integer
        Dim Cals() As Byte, intChecksum As Integer

        If ECU_ReadHeightSensors() = -1 Or ECU_ReadAccelSensors() = -1 Then Return -1
        Cals = Words(INI_OFR_LF, INI_OFR_RF, INI_OFR_LR, INI_OFR_RR, INI_ACC_LF, INI_ACC_RF, INI_ACC_LR, INI_ACC_RR, _
            INI_MIN_LF, INI_MIN_RF, INI_MIN_LR, INI_MIN_RR, INI_MAX_LF, INI_MAX_RF, INI_MAX_LR, INI_MAX_RR, _
            INI_STAT_LF, INI_STAT_RF, INI_STAT_LR, INI_STAT_RR, INI_DYNA_LF, INI_DYNA_RF, INI_DYNA_LR, INI_DYNA_RR, _
            INI_MIN_RIDE_LF, INI_MIN_RIDE_RF, INI_MIN_RIDE_LR, INI_MIN_RIDE_RR, INI_MAX_RIDE_LF, INI_MAX_RIDE_RF, INI_MAX_RIDE_LR, INI_MAX_RIDE_RR, _
            ECU_Height_LF, ECU_Height_RF, ECU_Height_LR, ECU_Height_RR)
        For Each b As Byte In Cals
            intChecksum = intChecksum + b
        Next

        If ECU_WriteEEPROM(ASEC_Cals_EEP_ADR, Cals) = -1 Then Return -1
        If ECU_WriteEEPROM(ASEC_Cals_EEP_CSUM_ADR, Words(intChecksum)) = -1 Then Return -1
        If ECU_WriteEEPROM(ASEC_X_AngleCenterPt_EEP_ADR, Words(ECU_Accel_Xaxis)) = -1 Then Return -1
        Return ECU_WriteEEPROM(ASEC_Y_AngleCenterPt_EEP_ADR, Words(ECU_Accel_Yaxis))
    End Function

End Class
