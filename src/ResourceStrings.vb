''' <summary>
''' Stand-in for the program's hidden-strings class: it decodes nothing. Each key comes back as a
''' name, an underscore followed by the key's digits without the sign (-1519609405 gives
''' _1519609405), so a table, column or control made and read under one key still meets.
''' </summary>
Friend NotInheritable Class ResourceStrings
    Public Shared Function DecodeString(ByVal key As Integer) As String
        Return "_" & Math.Abs(CLng(key)).ToString()
    End Function
End Class
