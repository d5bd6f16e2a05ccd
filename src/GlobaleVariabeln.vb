' Holds the program-wide state shared by the forms and the network code: connection flags, device
' addresses, per-port protocol settings, fader settings, and the socket with its buffers. Every
' field is public and module-level, so any thread can read or change it without locking.
Imports System.Globalization
Imports Microsoft.VisualBasic
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.VisualBasic.ApplicationServices

Module GlobaleVariabeln

    Public SWVersion As System.Version
    Public Alltogether As Boolean = False
    'Global Vars
    Public FaderbankMode As String

    ''' <summary>
    ''' An upper bound of 16 gives 17 entries, indices 0 through 16.
    ''' </summary>
    Public FaderLinLog(16) As String
    Public Faderactive(16) As String

    Public ButtonOn As String
    Public ButtonOff As String


    Public TCPInput As String
    Public AmountDisableBank1 As Integer = 16
    Public AmountDisableBank2 As Integer = 16
    Public time As Integer
    Public IPQualalio As String
    Public IPXPico As String
    Public IP As String

    Public QUALALIOConnected As Boolean = False

    Public WrongAdapter As Boolean
    Public Multinetwork As Boolean
    Public IPSelected As Boolean

    Public WhoSent As String = ""

    Public IPDSPEth1 As String
    Public IPDSPEth2 As String
    Public IPDSPSet As String


    ''' <summary>
    ''' IP_UDP and MAC_UDP each hold 1001 entries, indices 0 to 1000.
    ''' </summary>
    Public IP_UDP(1000) As String
    Public MAC_UDP(1000) As String
    Public XpicoDevices(255) As String
    Public IPValid As Boolean = False
    Public IPArray(3) As String
    Public IPQualalioArray(3) As String
    Public Germany As Boolean
    ''' <summary>
    ''' An upper bound of 99999 gives exactly 100000 bytes; inStream holds one more.
    ''' </summary>
    Public bytes(99999) As [Byte]
    Public inStream(100000) As [Byte]
    Public remoteIPAddress As IPAddress
    Public ep As IPEndPoint
    Public tnSocket As Socket
    Public Command As String
    Public SendBytes As Byte()
    Public QualalioFound As Boolean = False
    Public WhichEthernet As Integer = 0

    Public returndata As String
    Public cultInfo As CultureInfo


    Public Eth1Protocol As String
    Public Eth2Protocol As String
    Public EthProtocol As String
    Public Eth1Port As String
    Public Eth2Port As String
    Public EthPort As String

End Module
