''' <summary>
''' A shown Form1 whose Ralberia.ini points at a port of its own, with the ECU stand-in behind that
''' port (socat and EcuStandIn.exe) when a unit is given.
''' </summary>
Public Class Bench
    Implements IDisposable

    Private Shared LastPort As Integer = 100
    Public Form As Form1
    Public ReadOnly Port As Integer
    Private Socat As Process
    Private ReadOnly BoxCloser As New Timer With {.Interval = 100}
    Private ReadOnly Told As New List(Of String)

    ''' <param name="Unit">The stand-in's FAMILY MODEL MAJOR MINOR [FAULT ...], or Nothing for no ECU.</param>
    ''' <param name="ShowForm">False leaves making the form to the test.</param>
    Public Sub New(ByVal Unit As String, Optional ByVal ShowForm As Boolean = True)
        LastPort += 1
        Port = LastPort
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        IO.File.WriteAllLines("Ralberia.ini", {"""INI_COM_PORT = " & Port & """", """INI_COM_FACTOR = 1000"""})
        IO.File.Delete("COM" & Port)
        For Each ModelFile As String In IO.Directory.GetFiles(".", "model*.ini")
            IO.File.Delete(ModelFile)
        Next
        If Unit IsNot Nothing Then StartEcu(Unit)
        If Not ShowForm Then Exit Sub
        Form = New Form1
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub StartEcu(ByVal Unit As String)
        Dim Info As New ProcessStartInfo("socat", "pty,link=COM" & Port & ",raw,echo=0 ""EXEC:mono EcuStandIn.exe " & Unit & """")
        Info.UseShellExecute = False
        Info.RedirectStandardError = True
        Socat = Process.Start(Info)
        AddHandler Socat.ErrorDataReceived, Sub(s, e) If e.Data IsNot Nothing Then SyncLock Told : Told.Add(e.Data) : End SyncLock
        Socat.BeginErrorReadLine()
        WaitFor(Function() Saw("READY"))
    End Sub

    ''' <summary>Pulls the cable: the stand-in and its end of the line go.</summary>
    Public Sub StopEcu()
        If Socat Is Nothing OrElse Socat.HasExited Then Exit Sub
        Socat.Kill()
        Socat.WaitForExit()
    End Sub

    ''' <summary>From now on closes each message box the program shows, as its OK button does.</summary>
    Public Sub AnswerMessageBoxes()
        AddHandler BoxCloser.Tick, Sub()
                                       For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(b) b IsNot Form).ToArray()
                                           Box.Close()
                                       Next
                                   End Sub
        BoxCloser.Start()
    End Sub

    ''' <summary>Whether the stand-in tells a line that starts with Text within five seconds.</summary>
    Public Function Saw(ByVal Text As String) As Boolean
        Dim Deadline As Date = Now.AddSeconds(5)
        Do Until Lines(Text).Length > 0 OrElse Now > Deadline
            Threading.Thread.Sleep(20)
        Loop
        Return Lines(Text).Length > 0
    End Function

    ''' <summary>The lines the stand-in has told so far that start with Prefix.</summary>
    Public Function Lines(ByVal Prefix As String) As String()
        SyncLock Told
            Return Told.Where(Function(l) l.StartsWith(Prefix)).ToArray()
        End SyncLock
    End Function

    ''' <summary>Clicks each button in turn, as the technician does.</summary>
    Public Sub Click(ByVal ParamArray Buttons() As Object)
        For Each Button As Object In Buttons
            Assert.True(Button.Visible And Button.Enabled, Button.Name & " is not offered")
            Button.PerformClick()
        Next
    End Sub

    ''' <summary>The voltage a readings label shows.</summary>
    Public Shared Function Volts(ByVal Reading As Label) As Double
        Return CDbl(Reading.Text.Split(" "c)(0))
    End Function

    ''' <summary>Presses or releases a button as the mouse does.</summary>
    Public Sub Mouse(ByVal Button As Button, ByVal Down As Boolean)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        GetType(Control).GetMethod(If(Down, "OnMouseDown", "OnMouseUp"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Button, {e})
    End Sub

    ''' <summary>Waits as the program's message loop does, so the readings the update thread hands on are shown.</summary>
    Public Sub WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 10)
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        Do Until Condition() OrElse Now > Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(Condition(), "waited " & Seconds & " s in vain")
    End Sub

    ''' <summary>Next on the model, then Next on the ignition step.</summary>
    Public Sub ToServiceMode(Optional ByVal Model As RadioButton = Nothing)
        Click(If(Model, Form.btnRadioModel1), Form.btnStartApp_Next, Form.btnStartAppIgnitionOn_Next)
    End Sub

    ''' <summary>From the start to calibration step 3, the corner Up/Dn buttons.</summary>
    Public Sub ToRideHeightStep(Optional ByVal Model As RadioButton = Nothing)
        ToServiceMode(Model)
        Click(Form.btnCalibration, Form.btnCalibration0_Yes, Form.btnCalibration2_Next)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then
            Form.UpdateLabels_Active = False
            Threading.Thread.Sleep(200)
            Form.Dispose()
        End If
        BoxCloser.Dispose()
        StopEcu()
        IO.File.Delete("COM" & Port)
    End Sub
End Class
