' Stand-in for the Rs232 serial-port class, whose usual form calls Windows DLLs. It has only the
' members the ECU layer calls. The port's path is opened as a file (here a pseudo-terminal that
' socat makes), a background thread collects what arrives, and Read waits up to Timeout for it.
Public Class Rs232
    Private m_Reader, m_Writer As IO.FileStream
    Private ReadOnly m_Received As New Collections.Generic.Queue(Of Byte)

    ''' <summary>How long Read waits for its bytes, in milliseconds.</summary>
    Public Timeout As Integer
    ''' <summary>The bytes the last Read received.</summary>
    Public InputStream() As Byte

    Public Sub Open(ByVal Port As String)
        m_Reader = New IO.FileStream(Port, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
        m_Writer = New IO.FileStream(Port, IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite, 1)
        Dim ReadThread As New Threading.Thread(AddressOf ReadLoop)
        ReadThread.IsBackground = True
        ReadThread.Start(m_Reader)
    End Sub

    Public ReadOnly Property IsOpen() As Boolean
        Get
            Return m_Writer IsNot Nothing
        End Get
    End Property

    Public Sub Close()
        If m_Writer Is Nothing Then Exit Sub
        m_Writer.Close()
        m_Reader.Close()
        m_Writer = Nothing
    End Sub

    Public Sub ClearInputBuffer()
        SyncLock m_Received
            m_Received.Clear()
        End SyncLock
    End Sub

    Public Sub Write(ByVal Buffer() As Byte)
        m_Writer.Write(Buffer, 0, Buffer.Length)
        m_Writer.Flush()
    End Sub

    ''' <summary>
    ''' Waits until Bytes bytes have arrived or Timeout has passed, puts what came in InputStream
    ''' and returns its count.
    ''' </summary>
    Public Function Read(ByVal Bytes As Integer) As Integer
        Dim Deadline As Date = Now.AddMilliseconds(Timeout), Remaining As TimeSpan
        SyncLock m_Received
            Do While m_Received.Count < Bytes
                Remaining = Deadline - Now
                If Remaining <= TimeSpan.Zero Then Exit Do
                Threading.Monitor.Wait(m_Received, Remaining)
            Loop
            ReDim InputStream(Math.Min(Bytes, m_Received.Count) - 1)
            For i As Integer = 0 To InputStream.Length - 1
                InputStream(i) = m_Received.Dequeue()
            Next
        End SyncLock
        Return InputStream.Length
    End Function

    Private Sub ReadLoop(ByVal Reader As Object)
        Dim Buffer(255) As Byte, Count As Integer
        Try
            Do
                Count = CType(Reader, IO.FileStream).Read(Buffer, 0, Buffer.Length)
                If Count <= 0 Then Exit Do
                SyncLock m_Received
                    For i As Integer = 0 To Count - 1
                        m_Received.Enqueue(Buffer(i))
                    Next
                    Threading.Monitor.PulseAll(m_Received)
                End SyncLock
            Loop
        Catch ex As Exception
            ' The port was closed, or its far end went away.
        End Try
    End Sub
End Class
