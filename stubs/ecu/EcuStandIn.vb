' Stand-in for the vehicle's air-suspension ECU, a device that is not to be had here. It reads the
' program's requests on stdin and answers on stdout, behind a pseudo-terminal that socat makes,
' computing every reply from its own state. It tells on stderr when it is READY, and each mode,
' valve mask and EEPROM write it takes.
' Usage: mono EcuStandIn.exe FAMILY MODEL MAJOR MINOR [FAULT ...]
Module EcuStandIn
    Private Const SET_MODE As Integer = &H30
    Private Const READ_EEPROM As Integer = &H31
    Private Const WRITE_EEPROM As Integer = &H32
    Private Const READ_MODEL As Integer = &H33
    Private Const READ_HEIGHTS As Integer = &H34
    Private Const READ_ACCELS As Integer = &H35
    Private Const READ_PRESSURE As Integer = &H36
    Private Const SET_VALVES As Integer = &H37

    Private Const FAULT_SYMPTOM_ADR As Integer = 3180
    Private Const INLET As Integer = &H20, EXHAUST As Integer = &H10, COMPRESSOR As Integer = &H40
    ''' <summary>Counts a second that an open valve moves a height, or the compressor the pressure.</summary>
    Private Const RATE As Double = 5000

    Private ModelNumber(3) As Byte
    Private Mode As Byte
    Private Valves As Byte
    Private Heights() As Double = {30000, 30000, 30000, 30000}
    Private Pressure As Double = 20000
    Private Accels() As Double = {32768, 32768}
    Private Eeprom(4095) As Byte
    Private LastMove As Date = Now
    Private Input As IO.Stream = Console.OpenStandardInput()

    Sub Main(ByVal args() As String)
        Dim Output As IO.Stream = Console.OpenStandardOutput()
        Dim Reply As List(Of Byte), Address As Integer, Data() As Byte
        For i As Integer = 0 To 3
            ModelNumber(i) = CByte(args(i))
        Next
        For i As Integer = 4 To args.Length - 1
            Eeprom(FAULT_SYMPTOM_ADR + CInt(args(i))) = 1
        Next

        Console.Error.WriteLine("READY")
        Dim Command As Integer = Input.ReadByte()
        Do While Command >= 0
            Move()
            Reply = New List(Of Byte) From {CByte(Command)}
            Select Case Command
                Case SET_MODE
                    Mode = ReadBytes(1)(0)
                    Console.Error.WriteLine("MODE " & Mode)
                    Reply.Add(Mode)
                Case READ_EEPROM
                    Data = ReadBytes(3)
                    Reply.AddRange(Eeprom.Skip(Data(0) * 256 + Data(1)).Take(Data(2)))
                Case WRITE_EEPROM
                    Data = ReadBytes(3)
                    Address = Data(0) * 256 + Data(1)
                    Data = ReadBytes(Data(2))
                    Data.CopyTo(Eeprom, Address)
                    Console.Error.WriteLine("EEPROM " & Address & " " & BitConverter.ToString(Data))
                Case READ_MODEL
                    Reply.AddRange(ModelNumber)
                Case READ_HEIGHTS
                    AddWords(Reply, Heights)
                Case READ_ACCELS
                    AddWords(Reply, Accels)
                Case READ_PRESSURE
                    AddWords(Reply, {Pressure})
                Case SET_VALVES
                    Valves = ReadBytes(1)(0)
                    Console.Error.WriteLine("VALVES " & Valves)
                    Reply.Add(Valves)
                Case Else
                    Reply.Clear()
            End Select
            Output.Write(Reply.ToArray(), 0, Reply.Count)
            Output.Flush()
            Command = Input.ReadByte()
        Loop
    End Sub

    Private Function ReadBytes(ByVal Count As Integer) As Byte()
        Dim Data(Count - 1) As Byte, Done As Integer, Got As Integer
        Do While Done < Count
            Got = Input.Read(Data, Done, Count - Done)
            If Got <= 0 Then End
            Done += Got
        Loop
        Return Data
    End Function

    Private Sub AddWords(ByVal Reply As List(Of Byte), ByVal Values() As Double)
        For Each Value As Double In Values
            Reply.Add(CByte(CInt(Value) \ 256))
            Reply.Add(CByte(CInt(Value) And 255))
        Next
    End Sub

    ''' <summary>
    ''' Brings heights and pressure up to now: a corner whose valve is open rises while the inlet is
    ''' open and falls while the exhaust is open, and the pressure rises while the compressor runs.
    ''' </summary>
    Private Sub Move()
        Dim Change As Double = RATE * (Now - LastMove).TotalSeconds
        LastMove = Now
        For Corner As Integer = 0 To 3
            If (Valves And (1 << Corner)) <> 0 Then
                If (Valves And INLET) <> 0 Then Heights(Corner) += Change
                If (Valves And EXHAUST) <> 0 Then Heights(Corner) -= Change
                Heights(Corner) = Math.Min(Math.Max(Heights(Corner), 0), 65535)
            End If
        Next
        If (Valves And COMPRESSOR) <> 0 Then Pressure = Math.Min(Pressure + Change, 65535)
    End Sub
End Module
