<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's main form, its default instance, on a thread of its own with a message loop,
''' as the program does, and waits for what it shows. The program's message boxes are found by
''' their caption and answered No (or OK), so none holds a test up.
''' </summary>
Public Module Ui

    Private Form As Main
    Private ReadOnly Shown As New Threading.ManualResetEvent(False)

    Public Function MainForm() As Main
        SyncLock Shown
            If Form Is Nothing Then
                Dim FormThread As New Threading.Thread(
                    Sub()
                        Form = Global.QuavaLia.My.MyProject.Forms.Main
                        AddHandler Form.Shown, Sub() Shown.Set()
                        Application.Run(Form)
                    End Sub)
                FormThread.SetApartmentState(Threading.ApartmentState.STA)
                FormThread.IsBackground = True
                FormThread.Start()
                Shown.WaitOne()
            End If
        End SyncLock
        Return Form
    End Function

    ''' <summary>
    ''' Queues Action on the form's thread and returns at once, as a user's click does.
    ''' </summary>
    Public Sub Act(Action As Action(Of Main))
        Dim F As Main = MainForm()
        F.BeginInvoke(Sub() Action(F))
    End Sub

    Public Function Read(Of T)(Getter As Func(Of Main, T)) As T
        Dim F As Main = MainForm()
        Return CType(F.Invoke(Function() Getter(F)), T)
    End Function

    ''' <summary>
    ''' Waits up to Seconds for Condition to hold on the form's thread.
    ''' </summary>
    Public Function Until(Condition As Func(Of Main, Boolean), Optional Seconds As Integer = 15) As Boolean
        Dim Deadline As Date = Date.Now.AddSeconds(Seconds)
        While Date.Now < Deadline
            If Read(Condition) Then Return True
            Threading.Thread.Sleep(100)
        End While
        Return False
    End Function

    ''' <summary>
    ''' Waits for a message box with this caption, answers it and tells whether one came.
    ''' </summary>
    Public Function Answered(Caption As String, Optional Seconds As Integer = 15) As Boolean
        Dim Deadline As Date = Date.Now.AddSeconds(Seconds)
        While Date.Now < Deadline
            Dim Box As Form = Read(Function(F) Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(O) O.Text = Caption))
            If Box IsNot Nothing Then
                Box.Invoke(Sub()
                               Box.DialogResult = DialogResult.No
                               Box.Close()
                           End Sub)
                Return True
            End If
            Threading.Thread.Sleep(100)
        End While
        Return False
    End Function

    ''' <summary>
    ''' Searches as a user does and waits for the device stand-in in the list.
    ''' </summary>
    Public Function SearchDevice() As String
        Act(Sub(F) F.btnSearchQUALALIO.PerformClick())
        Until(Function(F) F.lbQUALALIO.Items.Count > 0 AndAlso QualalioFound)
        Return IPQualalio
    End Function

    Public Sub Connect()
        If Read(Function(F) QUALALIOConnected) Then Return
        SearchDevice()
        Until(Function(F) F.btnConnect.Enabled)
        Act(Sub(F) F.btnConnect.PerformClick())
        Until(Function(F) F.tbFWVersion.Text <> "")
    End Sub

    ''' <summary>
    ''' Disconnects when connected and waits for Connect to come back.
    ''' </summary>
    Public Sub Disconnect()
        If Read(Function(F) QUALALIOConnected) Then
            Act(Sub(F) F.btnConnect.PerformClick())
            Until(Function(F) F.btnConnect.Enabled, 6)
        End If
    End Sub

    ''' <summary>
    ''' The lines the device stand-in has taken so far.
    ''' </summary>
    Public Function DeviceLog() As String()
        Using Reader As New IO.StreamReader(New IO.FileStream(Environment.GetEnvironmentVariable("DEVICE_LOG"), IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Return Reader.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

End Module
