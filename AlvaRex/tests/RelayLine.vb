Imports System
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports System.Threading

''' <summary>
''' A virtual serial line with the relay stand-in (stubs/relay, a stand-in for the relay device,
''' not its firmware) on its far end, for the program's tests. Creating one starts socat with a
''' pty pair, the program's end linked as PortName (/dev/ttyUSB7, or the next free /dev/ttyUSBn),
''' and starts relay.exe on the other end with the given stand-in arguments; Dispose stops both
''' and removes the links. The test process opens PortName with SerialPort, so it must run with
''' LD_PRELOAD of stubs/relay/ptyioctl.so (the test script sets it; the stand-in gets it here).
''' Example:
'''     Using line As New RelayLine("--address", "1", "--device", "00020300", "--records", "3")
'''         CommPort = line.PortName
'''         ...
'''     End Using
''' </summary>
Public NotInheritable Class RelayLine
    Implements IDisposable

    ''' <summary>The first name tried for the program's end of the line.</summary>
    Public Const DefaultPortName As String = "/dev/ttyUSB7"

    Private Shared ReadOnly StartTimeout As TimeSpan = TimeSpan.FromSeconds(20)
    Private Shared ReadOnly PortsInUse As New HashSet(Of String)

    Private ReadOnly _portName As String
    Private _relayPortName As String
    Private _workDir As String
    Private ReadOnly _output As New StringBuilder()
    Private ReadOnly _listening As New ManualResetEvent(False)
    Private _socat As Process
    Private _relay As Process
    Private _linksMade As Boolean
    Private _disposed As Boolean

    ''' <summary>
    ''' Starts the line with these stand-in arguments, its program end on DefaultPortName or,
    ''' when that is taken (e.g. by a line of a test running in parallel), the next free
    ''' /dev/ttyUSBn.
    ''' </summary>
    Public Sub New(ByVal ParamArray relayArgs As String())
        Me.New(FreePortName(), relayArgs)
    End Sub

    ''' <summary>Starts the line with its program end linked as portName.</summary>
    Public Sub New(ByVal portName As String, ByVal relayArgs As IEnumerable(Of String))
        SyncLock PortsInUse
            If Not PortsInUse.Add(portName) Then
                Throw New InvalidOperationException(portName & " is already used by a RelayLine")
            End If
        End SyncLock
        _portName = portName
        Try
            Start(relayArgs)
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    ''' <summary>The program's end of the line (the port name the program opens).</summary>
    Public ReadOnly Property PortName As String
        Get
            Return _portName
        End Get
    End Property

    ''' <summary>The stand-in's end of the line.</summary>
    Public ReadOnly Property RelayPortName As String
        Get
            Return _relayPortName
        End Get
    End Property

    ''' <summary>What socat and the stand-in wrote (the stand-in's frame log with --verbose).</summary>
    Public ReadOnly Property Output As String
        Get
            SyncLock _output
                Return _output.ToString()
            End SyncLock
        End Get
    End Property

    ''' <summary>Stops the stand-in but keeps the line: the port opens and nothing answers.</summary>
    Public Sub StopRelay()
        StopProcess(_relay)
        _relay = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then Return
        _disposed = True
        StopProcess(_relay)
        StopProcess(_socat)
        _relay = Nothing
        _socat = Nothing
        ' socat removes its links when it ends on SIGTERM; this is for when it could not. The
        ' program-side name was checked to be free or a link before socat took it.
        For Each link As String In {_portName, _relayPortName}
            If Not _linksMade OrElse link Is Nothing Then Continue For
            Try
                File.Delete(link)
            Catch ex As IOException
            Catch ex As UnauthorizedAccessException
            End Try
        Next
        If _workDir IsNot Nothing Then
            Try
                Directory.Delete(_workDir, True)
            Catch ex As IOException
            End Try
        End If
        SyncLock PortsInUse
            PortsInUse.Remove(_portName)
        End SyncLock
        _listening.Close()
    End Sub

    Private Sub Start(ByVal relayArgs As IEnumerable(Of String))
        Dim relayDir As String = Path.Combine(FindRepositoryRoot(), "stubs", "relay")
        Dim relayExe As String = Path.Combine(relayDir, "bin", "Debug", "net48", "relay.exe")
        If Not File.Exists(relayExe) Then
            Throw New FileNotFoundException("relay stand-in not built (dotnet build stubs/relay/relay.vbproj)", relayExe)
        End If
        Dim preload As String = Path.Combine(relayDir, "ptyioctl.so")
        If Not File.Exists(preload) Then
            Throw New FileNotFoundException("ptyioctl.so not built (see stubs/relay/run.sh)", preload)
        End If
        If IsRealFile(_portName) Then
            Throw New InvalidOperationException(_portName & " exists and is not a link; choose another port name")
        End If

        _workDir = Path.Combine(Path.GetTempPath(), "relayline-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(_workDir)
        _relayPortName = Path.Combine(_workDir, "relay")

        _linksMade = True
        _socat = StartProcess("socat", {"pty,raw,echo=0,link=" & _portName,
                                       "pty,raw,echo=0,link=" & _relayPortName}, Nothing)
        Dim deadline As DateTime = DateTime.UtcNow + StartTimeout
        Do Until File.Exists(_portName) AndAlso File.Exists(_relayPortName)
            If _socat.HasExited OrElse DateTime.UtcNow > deadline Then
                Throw New InvalidOperationException("socat did not make the line: " & Output)
            End If
            Thread.Sleep(50)
        Loop

        Dim args As New List(Of String) From {relayExe, "--port", _relayPortName}
        args.AddRange(relayArgs)
        _relay = StartProcess("mono", args, preload)
        Do Until _listening.WaitOne(100)
            If _relay.HasExited OrElse DateTime.UtcNow > deadline Then
                Thread.Sleep(200)   ' let the last lines of its output arrive
                Throw New InvalidOperationException("the relay stand-in did not start: " & Output)
            End If
        Loop
    End Sub

    Private Function StartProcess(ByVal fileName As String, ByVal args As IEnumerable(Of String),
                                  ByVal preload As String) As Process
        Dim info As New ProcessStartInfo(fileName, JoinArgs(args))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.CreateNoWindow = True
        If preload IsNot Nothing Then info.EnvironmentVariables("LD_PRELOAD") = preload
        Dim p As New Process()
        p.StartInfo = info
        AddHandler p.OutputDataReceived, AddressOf OnOutput
        AddHandler p.ErrorDataReceived, AddressOf OnOutput
        p.Start()
        p.BeginOutputReadLine()
        p.BeginErrorReadLine()
        Return p
    End Function

    Private Sub OnOutput(ByVal sender As Object, ByVal e As DataReceivedEventArgs)
        If e.Data Is Nothing Then Return
        SyncLock _output
            _output.AppendLine(e.Data)
        End SyncLock
        If e.Data.StartsWith("relay stand-in: listening", StringComparison.Ordinal) Then
            Try
                _listening.Set()
            Catch ex As ObjectDisposedException
            End Try
        End If
    End Sub

    ''' <summary>Ends one process by its id: SIGTERM first (socat then removes its links), then Kill.</summary>
    Private Shared Sub StopProcess(ByVal p As Process)
        If p Is Nothing Then Return
        Try
            If Not p.HasExited Then
                Dim term As New ProcessStartInfo("kill", "-TERM " & p.Id)
                term.UseShellExecute = False
                Using kill As Process = Process.Start(term)
                    kill.WaitForExit(5000)
                End Using
                If Not p.WaitForExit(5000) Then
                    p.Kill()
                    p.WaitForExit(5000)
                End If
            End If
        Catch ex As InvalidOperationException
        Catch ex As ComponentModel.Win32Exception
        End Try
        p.Dispose()
    End Sub

    Private Shared Function JoinArgs(ByVal args As IEnumerable(Of String)) As String
        Dim sb As New StringBuilder()
        For Each a As String In args
            If sb.Length > 0 Then sb.Append(" "c)
            If a.Length = 0 OrElse a.IndexOfAny({" "c, """"c, Convert.ToChar(9)}) >= 0 Then
                sb.Append(""""c).Append(a.Replace("""", "\""")).Append(""""c)
            Else
                sb.Append(a)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>DefaultPortName, or the next /dev/ttyUSBn that neither exists nor is in use here.</summary>
    Private Shared Function FreePortName() As String
        Const Prefix As String = "/dev/ttyUSB"
        Dim first As Integer = Integer.Parse(DefaultPortName.Substring(Prefix.Length))
        SyncLock PortsInUse
            For n As Integer = first To first + 24
                Dim name As String = Prefix & n
                If Not PortsInUse.Contains(name) AndAlso Not File.Exists(name) Then Return name
            Next
        End SyncLock
        Throw New InvalidOperationException("no free /dev/ttyUSBn for a RelayLine")
    End Function

    ''' <summary>The folder above the test assembly that holds stubs/relay.</summary>
    Private Shared Function FindRepositoryRoot() As String
        Dim location As String = GetType(RelayLine).Assembly.Location
        Dim dir As DirectoryInfo = New FileInfo(location).Directory
        Do While dir IsNot Nothing
            If File.Exists(Path.Combine(dir.FullName, "stubs", "relay", "relay.vbproj")) Then Return dir.FullName
            dir = dir.Parent
        Loop
        Throw New DirectoryNotFoundException("no stubs/relay in a folder above " & location)
    End Function

    ''' <summary>True when the name exists and is not a symbolic link (e.g. a real serial port).</summary>
    Private Shared Function IsRealFile(ByVal name As String) As Boolean
        Try
            If Not File.Exists(name) AndAlso Not Directory.Exists(name) Then Return False
            Return (File.GetAttributes(name) And FileAttributes.ReparsePoint) = 0
        Catch ex As IOException
            Return False
        End Try
    End Function

End Class
