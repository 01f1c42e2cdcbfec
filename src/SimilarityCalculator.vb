Imports System.Text.RegularExpressions

Public Module SimilarityCalculator
    ''' <summary>
    '''     Finds the letter-pair (Dice) similarity of two strings.
    ''' </summary>
    ''' <param name="str">Input string.</param>
    ''' <param name="otherStr">Compared string.</param>
    Public Function DiceSimilarity(ByVal str As String, ByVal otherStr As String) As Double
        ' ToUpper makes the comparison case-insensitive. Either argument being Nothing throws.
        Dim OLD_str As List(Of String) = GetWordLetterPairs(str.ToUpper())
        Dim NEW_otherStr As List(Of String) = GetWordLetterPairs(otherStr.ToUpper())

        Dim similar As Integer = 0
        ' The total is taken before any pairs are removed from the second list.
        Dim total As Integer = OLD_str.Count + NEW_otherStr.Count

        For i As Integer = 0 To OLD_str.Count - 1
            For y As Integer = 0 To NEW_otherStr.Count - 1
                If OLD_str(i) = NEW_otherStr(y) Then
                    similar += 1
                    ' Prevent duplicate letter pairs
                    NEW_otherStr.RemoveAt(y)

                    ' Leaving the loop right after RemoveAt keeps y from skipping the shifted
                    ' element, so each pair is matched at most once.
                    Exit For
                End If
            Next
        Next

        ' For example, "NIGHT" and "NACHT" share one pair (HT) out of 8, giving 2*1/8 = 0.25. If
        ' neither string has a pair, 0/0 gives NaN.
        Return 2.0 * similar / total
    End Function

    Private Function GetWordLetterPairs(ByVal str As String) As List(Of String)
        Dim pairs As New List(Of String)()
        Dim words As String() = Regex.Split(str, ResourceStrings.DecodeString(-1519625688))

        For w As Integer = 0 To words.Length - 1
            ' Empty pieces from the split add no pairs.
            If Not String.IsNullOrEmpty(words(w)) Then
                Dim letter_pairs As String() = PairText(words(w))

                For p As Integer = 0 To letter_pairs.Length - 1
                    pairs.Add(letter_pairs(p))
                Next
            End If
        Next

        Return pairs
    End Function

    Private Function PairText(ByVal ss As String) As String()
        ' A one-character word gives number_of_pairs = 0 and an empty array.
        Dim number_of_pairs As Integer = ss.Length - 1
        Dim pairs As String() = New String(number_of_pairs - 1) {}

        For c As Integer = 0 To number_of_pairs - 1
            pairs(c) = ss.Substring(c, 2)
        Next

        Return pairs
    End Function
End Module
