Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Runs the instrument's stand-in (stubs/Instrument) on a register file of the test's own: the
''' shipped file with the test's lines after it, which win.
''' </summary>
Public Class Instrument
    Implements IDisposable

    ''' <summary>
    ''' TCP port the Instrument process is told to listen on. It is fixed in the constructor.
    ''' </summary>
    Public ReadOnly Port As Integer
    Private ReadOnly Proc As Process
    Private ReadOnly Received As New List(Of String)

    Public Shared ReadOnly Here As String = Path.GetDirectoryName(GetType(Instrument).Assembly.Location)
    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(Here, "..", "..", "..", ".."))

    Public Sub New(Optional ByVal Lines As String = "", Optional ByVal SerialDevice As String = Nothing)
        ' Port 0 makes the system pick a free loopback port. The listener is stopped straight away
        ' so the child process can bind that number itself.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim file As String = Path.GetTempFileName()
        ' The test's Lines go after the shipped registers.txt, so their entries win. For example
        ' "28 35994" replaces the shipped value of register 28. The vbLf on each side makes sure
        ' both parts end their last line.
        IO.File.WriteAllText(file, IO.File.ReadAllText(Path.Combine(Root, "stubs", "Instrument", "registers.txt")) & vbLf & Lines & vbLf)
        ' Both paths are quoted so a space in a path cannot split the arguments.
        Dim args As String = """" & Path.Combine(Here, "Instrument.exe") & """ """ & file & """ --tcp " & Port
        If SerialDevice IsNot Nothing Then args &= " --serial " & SerialDevice
        Dim ready As New Threading.ManualResetEvent(False)
        ' Output is redirected so that the READY line and the WRITE lines can be read as they
        ' arrive.
        Proc = New Process With {.StartInfo = New ProcessStartInfo("mono", args) With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler Proc.OutputDataReceived, Sub(s, e)
                                                ' Nothing arrives once the output stream has ended.
                                                If e.Data Is Nothing Then Return
                                                If e.Data = "READY" Then ready.Set()
                                                ' OutputDataReceived runs off the UI thread, so
                                                ' Received is locked here and in Writes.
                                                SyncLock Received
                                                    Received.Add(e.Data)
                                                End SyncLock
                                            End Sub
        Proc.Start()
        Proc.BeginOutputReadLine()
        ' The constructor throws if READY does not come within 20 s, so a test never talks to a
        ' process that is not listening.
        If Not ready.WaitOne(20000) Then Throw New Exception("The instrument stand-in did not start")
        Threading.Thread.Sleep(200)
    End Sub

    ''' <summary>The writes received so far, each as "register value".</summary>
    Public Function Writes() As List(Of String)
        SyncLock Received
            ' A line "WRITE 22 150" becomes "22 150". ToList returns a new list, so callers can
            ' keep it after the lock is released.
            Return Received.Where(Function(l) l.StartsWith("WRITE ")).Select(Function(l) l.Substring(6)).ToList()
        End SyncLock
    End Function

    ''' <summary>Pumps messages until the stand-in has received Value for Register.</summary>
    Public Function WaitForWrite(ByVal Register As Integer, ByVal Value As Integer, Optional ByVal Milliseconds As Integer = 8000) As Boolean
        ' Register and Value are joined with one space to match Writes, so 198 and 70 give "198
        ' 70".
        Return UI.WaitFor(Function() Writes().Contains(Register & " " & Value), Milliseconds)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill is skipped if the process has already ended, and the wait for it to exit is capped
        ' at 5 s.
        If Not Proc.HasExited Then Proc.Kill()
        Proc.WaitForExit(5000)
    End Sub
End Class
