<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level is Private, so only this class and its other partial parts can reach the
    ''' connection fields.
    ''' </summary>
    Dim Client As Net.Sockets.TcpClient
    ''' <summary>
    ''' ReadLine returns Nothing once the remote side closes the stream, so callers must treat
    ''' Nothing as a closed connection, not as an empty reply.
    ''' </summary>
    Dim RX As System.IO.StreamReader
    ''' <summary>
    ''' A StreamWriter holds written text in its buffer until Flush is called or AutoFlush is set,
    ''' so a command may not reach the socket at the moment it is written.
    ''' </summary>
    Dim TX As System.IO.StreamWriter
    Dim RawData As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
