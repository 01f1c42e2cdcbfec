Public NotInheritable Class FormTracker

    ''' <summary>
    ''' Class constructor.
    ''' </summary>
    ''' <param name="window">Window to be used.</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal window As Windows.Forms.Form)
        _window = window
        _formControls = New TrackedControlList(window)
    End Sub

    ''' <summary>
    ''' Form that is currently under management.
    ''' </summary>
    ''' <remarks></remarks>
    Private _window As Windows.Forms.Form
    Private _formControls As TrackedControlList
    Private _forceDirty As Boolean

    ''' <summary>
    ''' Get the setting that states the form has been modified regardless of its controls.
    ''' </summary>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Public Function GetForceDirty() As Boolean
        Return _forceDirty
    End Function

    ''' <summary>
    ''' Override current settings that state if the form has been modified.
    ''' </summary>
    ''' <param name="value">True or False</param>
    ''' <remarks></remarks>
    Public Sub SetForceDirty(ByVal value As Boolean)
        _forceDirty = value
    End Sub

    ''' <summary>
    ''' Determine if the interior controls have been modified or if the form
    ''' has been modified manually.
    ''' </summary>
    ''' <returns>True if something has been flagged or modified, 
    ''' false if not.</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function HasPendingChanges() As Boolean
        Dim changedControls = _formControls.GetChangedControls
        If _forceDirty Then Return True
        Return changedControls.Count > 0
    End Function

    ''' <summary>
    ''' Retrieve the list of controls modified
    ''' </summary>
    ''' <returns>The list of modified controls.</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function GetChangedControls() As List(Of Windows.Forms.Control)
        Return _formControls.GetChangedControls
    End Function

    ''' <summary>
    ''' Save the current state of all controls, to compare against later.
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub CommitChanges()
        _formControls.SaveAll()
    End Sub

End Class
