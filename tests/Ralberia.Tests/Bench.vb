''' <summary>
''' A shown Form1 whose Ralberia.ini points at a port of its own, with the ECU stand-in behind that
''' port (socat and EcuStandIn.exe) when a unit is given.
''' </summary>
Public Class Bench
    Implements IDisposable

    Private Shared LastPort As Integer = 100
    Public ReadOnly Form As Form1
    Public ReadOnly Port As Integer
    Private Socat As Process
    ''' <summary>The lines the stand-in told on stderr.</summary>
    Public ReadOnly Told As New List(Of String)

    ''' <param name="Unit">The stand-in's FAMILY MODEL MAJOR MINOR [FAULT ...], or Nothing for no ECU.</param>
    Public Sub New(ByVal Unit As String)
        LastPort += 1
        Port = LastPort
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        IO.File.WriteAllLines("Ralberia.ini", {"""INI_COM_PORT = " & Port & """", """INI_COM_FACTOR = 100"""})
        IO.File.Delete("COM" & Port)
        If Unit IsNot Nothing Then StartEcu(Unit)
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

    ''' <summary>Whether the stand-in told a line that starts with Text.</summary>
    Public Function Saw(ByVal Text As String) As Boolean
        SyncLock Told
            Return Told.Any(Function(l) l.StartsWith(Text))
        End SyncLock
    End Function

    Public Sub Click(ByVal Button As Object)
        Assert.True(Button.Visible And Button.Enabled, Button.Name & " is not offered")
        Button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Presses or releases a button as the mouse does.</summary>
    Public Sub Mouse(ByVal Button As Button, ByVal Down As Boolean)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        GetType(Control).GetMethod(If(Down, "OnMouseDown", "OnMouseUp"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Button, {e})
    End Sub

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
        Click(If(Model, Form.btnRadioModel1))
        Click(Form.btnStartApp_Next)
        Click(Form.btnStartAppIgnitionOn_Next)
    End Sub

    ''' <summary>From the start to calibration step 3, the corner Up/Dn buttons.</summary>
    Public Sub ToRideHeightStep()
        ToServiceMode()
        Click(Form.btnCalibration)
        Click(Form.btnCalibration0_Yes)
        Click(Form.btnCalibration2_Next)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.UpdateLabels_Active = False
        WaitFor(Function() True)
        Threading.Thread.Sleep(200)
        Form.Dispose()
        If Socat IsNot Nothing AndAlso Not Socat.HasExited Then Socat.Kill()
        IO.File.Delete("COM" & Port)
    End Sub
End Class
