' Stand-in for the caller box's library and for the box itself, neither of which can be had here.
' It keeps the box's state in memory and opens no serial port: a dialled number comes back as
' one event.
Public Class IcBox
    Private connected As Boolean
    Private onHook As Boolean
    Private rxLevel As Integer
    Private rxMode As Integer
    Private boxId As String
    Private events As System.Collections.Concurrent.BlockingCollection(Of String)

    ''' <summary>
    ''' Puts the box in its power-on state.
    ''' </summary>
    Public Sub initialize(path As String)
        boxId = "000"
        rxLevel = 4
        rxMode = 1
        onHook = True
        events = New System.Collections.Concurrent.BlockingCollection(Of String)
    End Sub

    Public Function GetPorts() As Array
        Return System.IO.Ports.SerialPort.GetPortNames()
    End Function

    ''' <summary>
    ''' Connects when port is one of the machine's serial port names.
    ''' </summary>
    Public Function openCom(port As String) As Boolean
        connected = Array.IndexOf(GetPorts(), port) >= 0
        Return connected
    End Function

    Public Function closeCom() As Boolean
        connected = False
        onHook = True
        Return True
    End Function

    Public Function isConnected() As Boolean
        Return connected
    End Function

    Public Function checkConnectionStatus() As Boolean
        Return connected
    End Function

    Public Function getVersionInfo() As String
        Return GetType(IcBox).Assembly.GetName().Version.ToString()
    End Function

    Public Function getOnHook() As Boolean
        Return onHook
    End Function

    Public Function getRXLevel() As Integer
        Return rxLevel
    End Function

    Public Function setRXLevel(level As Integer) As Boolean
        rxLevel = level
        Return True
    End Function

    Public Function getRXMode() As Integer
        Return rxMode
    End Function

    Public Function setRXMode(mode As Integer) As Boolean
        rxMode = mode
        Return True
    End Function

    Public Function getId() As String
        Return boxId
    End Function

    Public Function setId(id As String) As Boolean
        boxId = id
        Return True
    End Function

    Public Function dialNumber(number As String) As Boolean
        onHook = False
        events.Add("DIAL " & number)
        Return True
    End Function

    ''' <summary>
    ''' The oldest waiting event, waiting up to timeout ms for one; "" when none comes.
    ''' </summary>
    Public Function getEvent(timeout As Integer) As String
        Dim text As String = Nothing
        If events.TryTake(text, timeout) Then Return text
        Return ""
    End Function
End Class
