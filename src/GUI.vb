' Lets code on any thread change Windows Forms controls on the main form. Each helper checks
' InvokeRequired; when it is true, it wraps itself in a matching delegate and calls Invoke, which
' runs the same method again on the UI thread, where the check is false and the property change
' happens. Invoke blocks the caller until that finishes. The two button-toggle routines skip this
' check and set the Main form's buttons directly.
Imports System.Net.Sockets
Public Module GUI

    ''' <summary>
    ''' Each delegate signature mirrors the helper it marshals, so the argument array passed to
    ''' Invoke must list the same values in the same order.
    ''' </summary>
    Public Delegate Sub GetComboBoxDelegate(ByVal CB As ComboBox, ByVal txt As String)
    Public Delegate Sub AddComboBoxDelegate(ByVal CB As ComboBox, ByVal Form As Main, ByVal Sender As String)
    Public Delegate Sub DisposeComboBoxDelegate(ByVal CB As ComboBox)

    Public Delegate Sub AddCheckBoxDelegate(ByVal CB As CheckBox, ByVal Form As Main, ByVal Sender As String)
    Public Delegate Sub DisposeCheckBoxDelegate(ByVal CB As CheckBox)

    Public Delegate Sub AddPanelDelegate(ByVal CB As Panel, ByVal Form As Main, ByVal Sender As String)
    Public Delegate Sub DisposePanelDelegate(ByVal CB As Panel)

    Public Delegate Sub AddLabelDelegate(ByVal CB As Label, ByVal Form As Main, ByVal Sender As String)
    Public Delegate Sub DisposeLabelDelegate(ByVal CB As Label)

    Public Delegate Sub AddTextBoxDelegate(ByVal CB As TextBox, ByVal Form As Main, ByVal Sender As String)
    Public Delegate Sub DisposeTextBoxDelegate(ByVal CB As TextBox)

    Public Delegate Sub AddMaskedTextBoxDelegate(ByVal CB As MaskedTextBox, ByVal Form As Main, ByVal Sender As String)
    Public Delegate Sub DisposeMaskedTextBoxDelegate(ByVal CB As MaskedTextBox)

    Public Delegate Sub EnableDisableButtonDelegate(ByVal CB As Button, ByVal Form As Main, ByVal State As Boolean)
    Public Delegate Sub EnableDisableGroupBoxDelegate(ByVal CB As GroupBox, ByVal Form As Main, ByVal State As Boolean)
    Public Delegate Sub VisibleComboBoxDelegate(ByVal CB As ComboBox, ByVal State As Boolean)


    ''' <summary>
    ''' Disables the nine device-action buttons, Connect included; it sets them directly without
    ''' marshalling, so call it only from the UI thread.
    ''' </summary>
    Public Sub DeactivateQUALALIOButton()
        Main.btnGetSettings.Enabled = False
        Main.btnSendSettings.Enabled = False
        Main.btnGetFWVersion.Enabled = False
        Main.btnIdentify.Enabled = False
        Main.btnGetCalValues.Enabled = False
        Main.btnStartCalibration.Enabled = False
        Main.btnAllLin.Enabled = False
        Main.btnAllLog.Enabled = False
        Main.btnConnect.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-enables the same nine buttons that DeactivateQUALALIOButton disables, with the same
    ''' UI-thread requirement.
    ''' </summary>
    Public Sub ActivateQUALALIOButton()
        Main.btnGetSettings.Enabled = True
        Main.btnSendSettings.Enabled = True
        Main.btnGetFWVersion.Enabled = True
        Main.btnIdentify.Enabled = True
        Main.btnGetCalValues.Enabled = True
        Main.btnStartCalibration.Enabled = True
        Main.btnAllLin.Enabled = True
        Main.btnAllLog.Enabled = True
        Main.btnConnect.Enabled = True
    End Sub


    ''' <summary>
    ''' Checks the thread through the owning form, so the combo box must already be placed on a
    ''' form; if FindForm returns Nothing the call fails before any marshalling.
    ''' </summary>
    Public Sub VisibleComboBox(ByVal CB As ComboBox, ByVal State As Boolean)
        If CB.FindForm().InvokeRequired Then
            ' Example: a socket thread calls with State False; InvokeRequired is True, Invoke
            ' reruns this method on the UI thread, which takes the Else branch and hides the box,
            ' and only then does the socket thread continue.
            CB.FindForm().Invoke(New VisibleComboBoxDelegate(AddressOf VisibleComboBox), New Object() {CB, State})
        Else
            CB.Visible = State
        End If
    End Sub

    ''' <summary>
    ''' The thread check uses the passed Form rather than the button, so Form must be the form whose
    ''' thread owns the button.
    ''' </summary>
    Public Sub EnableDisableButton(ByVal CB As Button, ByVal Form As Main, ByVal State As Boolean)
        If Form.InvokeRequired Then
            Form.Invoke(New EnableDisableButtonDelegate(AddressOf EnableDisableButton), New Object() {CB, Form, State})
        Else
            CB.Enabled = State
        End If
    End Sub

    ''' <summary>
    ''' Disabling a group box also disables every control inside it, because Windows Forms passes
    ''' Enabled down to child controls.
    ''' </summary>
    Public Sub EnableDisableGroupBox(ByVal CB As GroupBox, ByVal Form As Main, ByVal State As Boolean)
        If Form.InvokeRequired Then
            Form.Invoke(New EnableDisableGroupBoxDelegate(AddressOf EnableDisableGroupBox), New Object() {CB, Form, State})
        Else
            CB.Enabled = State
        End If
    End Sub
    Public Sub AddComboBox(ByVal CB As ComboBox, ByVal Form As Main, ByVal Sender As String)
        If Form.InvokeRequired Then
            Form.Invoke(New AddComboBoxDelegate(AddressOf AddComboBox), New Object() {CB, Form, Sender})
        Else

        End If
    End Sub
    Public Sub AddCheckBox(ByVal CB As CheckBox, ByVal Form As Main, ByVal Sender As String)
        If Form.InvokeRequired Then
            Form.Invoke(New AddCheckBoxDelegate(AddressOf AddCheckBox), New Object() {CB, Form, Sender})
        Else

        End If
    End Sub

    Public Sub AddPanel(ByVal CB As Panel, ByVal Form As Main, ByVal Sender As String)
        If Form.InvokeRequired Then
            Form.Invoke(New AddPanelDelegate(AddressOf AddPanel), New Object() {CB, Form, Sender})
        Else

        End If
    End Sub

    Public Sub AddLabel(ByVal CB As Label, ByVal Form As Main, ByVal Sender As String)
        If Form.InvokeRequired Then
            Form.Invoke(New AddLabelDelegate(AddressOf AddLabel), New Object() {CB, Form, Sender})
        Else

        End If
    End Sub

    Public Sub AddTextBox(ByVal CB As TextBox, ByVal Form As Main, ByVal Sender As String)
        If Form.InvokeRequired Then
            Form.Invoke(New AddTextBoxDelegate(AddressOf AddTextBox), New Object() {CB, Form, Sender})
        Else

        End If
    End Sub

    Public Sub AddMaskedTextBox(ByVal CB As MaskedTextBox, ByVal Form As Main, ByVal Sender As String)
        If Form.InvokeRequired Then
            Form.Invoke(New AddMaskedTextBoxDelegate(AddressOf AddMaskedTextBox), New Object() {CB, Form, Sender})
        Else

        End If
    End Sub


    ''' <summary>
    ''' Disposal runs on the control's own thread; afterwards the control is removed from its parent
    ''' and must not be used again.
    ''' </summary>
    Public Sub DisposeComboBox(ByVal CB As ComboBox)
        If CB.InvokeRequired Then
            CB.Invoke(New DisposeComboBoxDelegate(AddressOf DisposeComboBox), New Object() {CB})
        Else
            CB.Dispose()
        End If
    End Sub


    Public Sub DisposeCheckBox(ByVal CB As CheckBox)
        If CB.InvokeRequired Then
            CB.Invoke(New DisposeCheckBoxDelegate(AddressOf DisposeCheckBox), New Object() {CB})
        Else
            CB.Dispose()
        End If
    End Sub
    Public Sub DisposePanel(ByVal CB As Panel)
        If CB.InvokeRequired Then
            CB.Invoke(New DisposePanelDelegate(AddressOf DisposePanel), New Object() {CB})
        Else
            CB.Dispose()
        End If
    End Sub

    Public Sub DisposeLabel(ByVal CB As Label)
        If CB.InvokeRequired Then
            CB.Invoke(New DisposeLabelDelegate(AddressOf DisposeLabel), New Object() {CB})
        Else
            CB.Dispose()
        End If
    End Sub

    Public Sub DisposeTextBox(ByVal CB As TextBox)
        If CB.InvokeRequired Then
            CB.Invoke(New DisposeTextBoxDelegate(AddressOf DisposeTextBox), New Object() {CB})
        Else
            CB.Dispose()
        End If
    End Sub
    Public Sub DisposeMaskedTextBox(ByVal CB As MaskedTextBox)
        If CB.InvokeRequired Then
            CB.Invoke(New DisposeMaskedTextBoxDelegate(AddressOf DisposeMaskedTextBox), New Object() {CB})
        Else
            CB.Dispose()
        End If
    End Sub

    Public Delegate Sub AppendTextBoxDelegate(ByVal TB As TextBox, ByVal txt As String)
    Public Delegate Sub AppendCheckBoxDelegate(ByVal CB As CheckBox, ByVal Checked As Boolean)
    Public Delegate Sub AppendMaskedTextBoxDelegate(ByVal MTB As MaskedTextBox, ByVal txt As String)
    Public Delegate Sub AppendComboBoxDelegate(ByVal TB As ComboBox, ByVal Nr As Integer)
    Public Delegate Sub AppendButtonDelegate(ByVal TB As Button, ByVal Value As Boolean)
    Public Delegate Sub AppendRichTextBoxDelegate(ByVal RTB As RichTextBox, ByVal txt As String)

    Public Delegate Sub AppendRadioButtonDelegate(ByVal RB As RadioButton, ByVal Checked As Boolean)
    Public Delegate Sub AppendLabelDelegate(ByVal TB As Label, ByVal txt As String)

    ''' <summary>
    ''' Setting Checked here raises the box's CheckedChanged handlers on the UI thread when the
    ''' value changes, just as a user click would.
    ''' </summary>
    Public Sub AppendCheckBoxes(ByVal CB As CheckBox, ByVal Checked As Boolean)
        If CB.InvokeRequired Then
            CB.Invoke(New AppendCheckBoxDelegate(AddressOf AppendCheckBoxes), New Object() {CB, Checked})
        Else
            CB.Checked = Checked
        End If
    End Sub

    ''' <summary>
    ''' Replaces the whole Text rather than adding to it; like VisibleComboBox, it needs the box to
    ''' sit on a form.
    ''' </summary>
    Public Sub AppendTextBoxes(ByVal TB As TextBox, ByVal txt As String)
        If TB.FindForm().InvokeRequired Then
            TB.FindForm().Invoke(New AppendTextBoxDelegate(AddressOf AppendTextBoxes), New Object() {TB, txt})
        Else
            TB.Text = txt
        End If
    End Sub

    Public Sub AppendMaskedTextBoxes(ByVal MTB As MaskedTextBox, ByVal txt As String)
        If MTB.FindForm().InvokeRequired Then
            MTB.FindForm().Invoke(New AppendMaskedTextBoxDelegate(AddressOf AppendMaskedTextBoxes), New Object() {MTB, txt})
        Else
            MTB.Text = txt
        End If
    End Sub

    ''' <summary>
    ''' Selects the item at index Nr; -1 clears the selection, and an index past the last item
    ''' throws ArgumentOutOfRangeException on the UI thread, which Invoke passes back to the caller.
    ''' </summary>
    Public Sub AppendComboBoxes(ByVal CB As ComboBox, ByVal Nr As Integer)
        If CB.FindForm().InvokeRequired Then
            CB.FindForm().Invoke(New AppendComboBoxDelegate(AddressOf AppendComboBoxes), New Object() {CB, Nr})
        Else
            CB.SelectedIndex = Nr
        End If
    End Sub

    ''' <summary>
    ''' Sets Enabled, not a pressed state; same effect as EnableDisableButton but without needing
    ''' the form.
    ''' </summary>
    Public Sub AppendButtons(ByVal BTN As Button, ByVal Value As Boolean)
        If BTN.InvokeRequired Then
            BTN.Invoke(New AppendButtonDelegate(AddressOf AppendButtons), New Object() {BTN, Value})
        Else
            BTN.Enabled = Value
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the content with plain text, dropping any earlier formatting.
    ''' </summary>
    Public Sub AppendRichTextBoxes(ByVal RTB As RichTextBox, ByVal txt As String)
        If RTB.InvokeRequired Then
            RTB.Invoke(New AppendRichTextBoxDelegate(AddressOf AppendRichTextBoxes), New Object() {RTB, txt})
        Else
            RTB.Text = txt
        End If

    End Sub
    Public Sub AppendRichTextBoxes2(ByVal txt As String)


    End Sub

    ''' <summary>
    ''' With AutoCheck on, checking a radio button unchecks its siblings in the same container.
    ''' </summary>
    Public Sub AppendRadioButton(ByVal RB As RadioButton, ByVal Checked As Boolean)
        If RB.InvokeRequired Then
            RB.Invoke(New AppendRadioButtonDelegate(AddressOf AppendRadioButton), New Object() {RB, Checked})
        Else
            RB.Checked = Checked
        End If

    End Sub
    ''' <summary>
    ''' Replaces the label's text, marshalled through the label's own InvokeRequired check.
    ''' </summary>
    Public Sub AppendLabels(ByVal TB As Label, ByVal txt As String)
        If TB.InvokeRequired Then
            TB.Invoke(New AppendLabelDelegate(AddressOf AppendLabels), New Object() {TB, txt})
        Else
            TB.Text = txt
        End If
    End Sub


End Module
