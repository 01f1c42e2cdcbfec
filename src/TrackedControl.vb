Public NotInheritable Class TrackedControl

    ''' <summary>
    ''' Class constructor.
    ''' </summary>
    ''' <param name="control"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal control As Windows.Forms.Control)
        'Check for supported control types 
        If IsSupportedControl(control) Then
            _control = control
        Else
            Throw New NotSupportedException( _
                String.Format("The control type [{0}] is not currently supported.", _
                control.Name))
        End If
    End Sub
    ''' <summary>
    ''' Control that is being changed.
    ''' </summary>
    ''' <remarks></remarks>
    Private _control As Windows.Forms.Control
    ''' <summary>
    ''' State of the control.
    ''' </summary>
    ''' <remarks></remarks>
    Private _savedValue As String

    ''' <summary>
    ''' Retrieve the 'control' instance.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetControl() As Windows.Forms.Control
        Return _control
    End Function

    ''' <summary>
    ''' Gets the saved state of the current control.
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetSavedValue() As String
        Return _savedValue
    End Function

    ''' <summary>
    ''' Save the current state of the control, to compare against at a later date.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SaveValue()
        _savedValue = GetCurrentValue()
    End Sub

    ''' <summary>
    ''' Determine if anything relevant in the control is changed.
    ''' </summary>
    ''' <returns>If any changes occur, returns 'True'</returns>
    ''' <remarks></remarks>
    Public Function HasChanged() As Boolean
        Return IIf(String.Compare(_savedValue, GetCurrentValue, False) = 0, False, True)
    End Function

    ''' <summary>
    ''' Determine if the control is a valid control to be saved.
    ''' </summary>
    ''' <param name="control">The control to check.</param>
    ''' <returns>If 'True' is returned, this control is supported.</returns>
    ''' <remarks>
    ''' </remarks>
    Public Shared Function IsSupportedControl(ByVal control As Windows.Forms.Control) As Boolean
        'Supported controls
        If TypeOf control Is Windows.Forms.TextBox Then Return True
        If TypeOf control Is Windows.Forms.CheckBox Then Return True
        If TypeOf control Is Windows.Forms.ComboBox Then Return True
        If TypeOf control Is Windows.Forms.RadioButton Then Return True
        If TypeOf control Is Windows.Forms.ListBox Then Return True

        'Not supported controls
        Return False
    End Function

    ''' <summary>
    ''' Retrieve the current control state based on the control in question.
    ''' </summary>
    ''' <returns>The value for the given control, otherwise an empty string.</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetCurrentValue() As String
        'For known control types, return the control state.
        If TypeOf _control Is Windows.Forms.TextBox Then Return CType(_control, Windows.Forms.TextBox).Text
        If TypeOf _control Is Windows.Forms.CheckBox Then Return CType(_control, Windows.Forms.CheckBox).Checked.ToString
        If TypeOf _control Is Windows.Forms.RadioButton Then Return CType(_control, Windows.Forms.RadioButton).Checked.ToString
        If TypeOf _control Is Windows.Forms.ComboBox Then Return CType(_control, Windows.Forms.ComboBox).Text
        If TypeOf _control Is Windows.Forms.ListBox Then
            Dim sb As New System.Text.StringBuilder
            Dim target = CType(_control, Windows.Forms.ListBox)
            For i As Integer = 0 To target.Items.Count - 1
                sb.AppendFormat("{0};", target.Items(i))
            Next
            Return sb.ToString
        End If

        'Otherwise return an empty string.
        Return String.Empty
    End Function

End Class
