' Stand-in for System.IO.Ports.SerialPort, built only where the build is not on Windows
' (see src/RS232.vbproj). These machines have no serial device, and Mono's SerialPort cannot
' set DiscardNull and never raises DataReceived. This class stands for a machine with two
' ports, COM1 and COM2, each with an RS-232 loopback plug on it: what is sent comes back
' (TX to RX) at the baud rate, RTS drives CTS, and DTR drives DSR and DCD. The compiler takes
' this class over System.dll's of the same full name; Parity, StopBits, Handshake and the
' event types stay System.dll's. Only the members that the program calls are here.
Namespace Global.System.IO.Ports
    Public Class SerialPort
        Inherits ComponentModel.Component

        Private Const NewLine As String = vbLf
        Private Shared ReadOnly Ports As String() = {"COM1", "COM2"}
        ' The bytes that came back through the plug and were not read yet.
        Private ReadOnly Plug As New Collections.Generic.List(Of Byte)
        Private _PortName As String = "COM1"
        Private _WriteBufferSize As Integer = 2048
        Private _ReadBufferSize As Integer = 4096
        Private _IsOpen As Boolean

        Public Property BaudRate As Integer = 9600
        Public Property DataBits As Integer = 8
        Public Property Parity As Parity = Parity.None
        Public Property StopBits As StopBits = StopBits.One
        Public Property Handshake As Handshake = Handshake.None
        Public Property DiscardNull As Boolean
        Public Property Encoding As System.Text.Encoding = System.Text.Encoding.ASCII
        Public Property RtsEnable As Boolean
        Public Property DtrEnable As Boolean

        Public Event DataReceived As SerialDataReceivedEventHandler

        Public Sub New(ByVal container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Shared Function GetPortNames() As String()
            Return CType(Ports.Clone(), String())
        End Function

        Public Property PortName As String
            Get
                Return _PortName
            End Get
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) Then Throw New ArgumentException("The port name must not be empty.", "PortName")
                NotWhileOpen("PortName")
                _PortName = value
            End Set
        End Property

        Public Property WriteBufferSize As Integer
            Get
                Return _WriteBufferSize
            End Get
            Set(ByVal value As Integer)
                NotWhileOpen("WriteBufferSize")
                _WriteBufferSize = value
            End Set
        End Property

        Public Property ReadBufferSize As Integer
            Get
                Return _ReadBufferSize
            End Get
            Set(ByVal value As Integer)
                NotWhileOpen("ReadBufferSize")
                _ReadBufferSize = value
            End Set
        End Property

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return _IsOpen
            End Get
        End Property

        Public ReadOnly Property CtsHolding As Boolean
            Get
                MustBeOpen()
                Return RtsEnable
            End Get
        End Property

        Public ReadOnly Property CDHolding As Boolean
            Get
                MustBeOpen()
                Return DtrEnable
            End Get
        End Property

        Public ReadOnly Property DsrHolding As Boolean
            Get
                MustBeOpen()
                Return DtrEnable
            End Get
        End Property

        Public Sub Open()
            If Array.IndexOf(Ports, _PortName) < 0 Then Throw New IOException("The port '" & _PortName & "' does not exist.")
            _IsOpen = True
        End Sub

        Public Sub Close()
            SyncLock Plug
                _IsOpen = False
                Plug.Clear()
                Threading.Monitor.PulseAll(Plug)
            End SyncLock
        End Sub

        ' The line goes out through the plug and comes back a byte at a time, 10 bits a byte at
        ' the baud rate; once the first byte is back, DataReceived is raised on a thread-pool
        ' thread, as on Windows. Bytes still on the wire when the port closes are lost.
        Public Sub WriteLine(ByVal text As String)
            MustBeOpen()
            Dim bytes As Byte() = Encoding.GetBytes(text & NewLine)
            ' The event arguments have no public constructor.
            Dim args As SerialDataReceivedEventArgs = CType(Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Object() {SerialData.Chars}, Nothing), SerialDataReceivedEventArgs)
            Threading.ThreadPool.QueueUserWorkItem(
                Sub(state)
                    For i As Integer = 0 To bytes.Length - 1
                        Threading.Thread.Sleep(10000 \ BaudRate)
                        SyncLock Plug
                            If Not _IsOpen Then Return
                            Plug.Add(bytes(i))
                            Threading.Monitor.PulseAll(Plug)
                        End SyncLock
                        If i = 0 Then Threading.ThreadPool.QueueUserWorkItem(Sub(s) RaiseEvent DataReceived(Me, args))
                    Next
                End Sub)
        End Sub

        ' Waits until a whole line has come back and returns it without NewLine.
        Public Function ReadLine() As String
            SyncLock Plug
                Do
                    MustBeOpen()
                    Dim received As String = Encoding.GetString(Plug.ToArray())
                    Dim lineEnd As Integer = received.IndexOf(NewLine)
                    If lineEnd >= 0 Then
                        Plug.Clear()
                        Plug.AddRange(Encoding.GetBytes(received.Substring(lineEnd + NewLine.Length)))
                        Return received.Substring(0, lineEnd)
                    End If
                    Threading.Monitor.Wait(Plug)
                Loop
            End SyncLock
        End Function

        Private Sub MustBeOpen()
            If Not _IsOpen Then Throw New InvalidOperationException("The port is closed.")
        End Sub

        Private Sub NotWhileOpen(ByVal name As String)
            If _IsOpen Then Throw New InvalidOperationException("'" & name & "' cannot be set while the port is open.")
        End Sub
    End Class
End Namespace
