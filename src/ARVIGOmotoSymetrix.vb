' Keeps the device command text and related shared state in one module: fixed strings beginning
' with "!", "#" or "&" for requests, settings and setup mode, plus empty fields for firmware
' version, block names and DSP selection. All fields are public and writable.
Imports System.Net.Sockets
Public Module ARVIGOmotoSymetrix

    Public Nexia As Boolean

    'Enable Setup mode
    Public Settings() As String
    Public OpenSetupMode As String = "&set1:"
    Public CloseSetupMode As String = "&set0:"


    Public GetAll As String = "!?]"
    Public GetFW As String = "#|"
    Public Identify As String = "!X]"
    Public GetColor As String = "!/"

    Public FWVersion As String = ""
    Public QUALALIONr As String = ""

    Public FaderbankCmd As String = "#S"
    Public MotodriveupCmd As String = "#%u"
    Public MotodrivedownCmd As String = "#%d"
    Public FaderactiveCmd As String = "#)"
    Public FadercurveCmd As String = "#("
    Public QUALALIONrCmd As String = "#+"
    Public FaderCalibrationCmd As String = "#CAL"
    Public FaderIDCmd As String = "#*"
    Public FaderMaxCmd As String = "#["
    Public ButtonIDCmd As String = "#&"
    Public LEDIDCmd As String = "#+"
    Public HeartbeatCmd As String = "#<"

    ''' <summary>
    ''' Declared As Object rather than String, so joining it with other text is resolved at run
    ''' time.
    ''' </summary>
    Public FaderCmd As Object = "!Fader"
    Public FaderBlockSet As String = ""
    Public ButtonCmd As String = "!Button"
    Public ButtonBlockSet As String = ""
    Public DSPSystemSet As String = ""
    Public DSPTesiraSet As String = "!System0]"
    Public DSPNexiaSet As String = ""
    Public LEDCmd As String = "!Led"
    Public LEDBlockSet As String = ""

End Module
