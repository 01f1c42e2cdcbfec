Public NotInheritable Class TrackedControlList
    Inherits List(Of TrackedControl)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Class constructor.
    ''' </summary>
    ''' <param name="window">The form to populate the list with.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal window As Windows.Forms.Form)
        AddFormControls(window)
    End Sub

    ''' <summary>
    ''' Create a list of controls based on the current form.
    ''' </summary>
    ''' <param name="window">The form to enlist controls from.</param>
    ''' <remarks></remarks>
    Public Sub AddFormControls(ByVal window As Windows.Forms.Form)
        AddControls(window.Controls)
    End Sub
    ''' <summary>
    ''' Determine if a control is supported and add it to the list.
    ''' </summary>
    ''' <param name="formControls">The list of controls to be added.</param>
    ''' <remarks></remarks>
    Public Sub AddControls(ByVal formControls As Windows.Forms.Control.ControlCollection)
        For Each child As Windows.Forms.Control In formControls
            If TrackedControl.IsSupportedControl(child) Then Me.Add(New TrackedControl(child))
            If child.HasChildren Then AddControls(child.Controls)
        Next
    End Sub

    ''' <summary>
    ''' Determine which of the enlisted controls have changed.
    ''' </summary>
    ''' <returns>The list of modified controls.</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function GetChangedControls() As List(Of Windows.Forms.Control)
        Dim itemsList As New List(Of Windows.Forms.Control)
        'Loop through each control and determine if it was modified.
        For Each item As TrackedControl In Me
            If item.HasChanged Then
                itemsList.Add(item.GetControl)
            End If
        Next
        Return itemsList
    End Function

    ''' <summary>
    ''' Iterate through each control in the list and save its state.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SaveAll()
        For Each item As TrackedControl In Me
            item.SaveValue()
        Next
    End Sub

End Class
