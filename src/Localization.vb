Imports System.Threading
Imports System.Globalization
Imports System.Reflection
Imports System.Resources
Imports System.Windows.Forms


#Region " Custom Localization Modules "

Module Localization

#Region "Declarations"
    ' Store the culture and the resource manager
    Private resourcePrefix As String = ResourceStrings.DecodeString(-1519584568)
    Private _ResourceMan As System.Resources.ResourceManager

    ' The tooltip translation
    Public ToolTipKeys() As String = New String(6) {"SortDups_ToolTip", "SortGroups_ToolTip", "ShowTitle_ToolTip", "ShowDetails_ToolTip", "ShowGroups_ToolTip", "RemoveGroups_ToolTip", "KeepDups_ToolTip"}
#End Region

#Region "Methods"

    Sub New()
        ' The resource base name depends on whether resourcePrefix has any characters; both names
        ' come from ResourceStrings.DecodeString.
        If resourcePrefix.Length > 0 Then
            _ResourceMan = New System.Resources.ResourceManager(resourcePrefix & ResourceStrings.DecodeString(-1519583599), Assembly.GetExecutingAssembly())
        Else
            _ResourceMan = New System.Resources.ResourceManager(ResourceStrings.DecodeString(-1519583616), Assembly.GetExecutingAssembly())
        End If
    End Sub

    ''' <summary>
    ''' Set the culture used for the user interface.
    ''' </summary>
    ''' <param name="culture">The culture.</param>
    Public Sub SetCulture(ByVal culture As CultureInfo)
        ' Only the calling thread's UI culture changes, so only strings later fetched on this
        ' thread follow the new culture.
        Thread.CurrentThread.CurrentUICulture = culture
    End Sub

    ''' <summary>
    ''' Get the string resource from the resource file.
    ''' </summary>
    ''' <param name="index">The index.</param>
    ''' <param name="defaultValue">The default value.</param>
    ''' <returns>The searched for text.</returns>
    Public Function GetString(ByVal index As Integer, ByVal defaultValue As String) As String
        ' A key missing from the current UI culture and its fallbacks gives the default value.
        Return If(GetString(index), defaultValue)
    End Function

    ''' <summary>
    ''' Get the string resource at the specified index.
    ''' </summary>
    ''' <param name="index">The index.</param>
    ''' <returns>The string at the specified index.</returns>
    Public Function GetString(ByVal index As Integer) As String
        ' Entries are keyed "number" plus the index, e.g. index 12 reads "number12"; a key missing
        ' from the current UI culture and its fallbacks gives Nothing.
        Return _ResourceMan.GetString("number" & index.ToString())

    End Function
#End Region

End Module
#End Region
