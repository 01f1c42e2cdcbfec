' Scores how alike two strings are. Both are uppercased, split into words by a decoded regular
' expression and broken into overlapping two-letter pairs. Twice the number of matched pairs is
' then divided by the total pair count, giving a value from 0 to 1.
Imports System.Text.RegularExpressions

Public Module SimilarityCalculator
    ''' <summary>
    '''     Finds the letter-pair (Dice) similarity of two strings.
    ''' </summary>
    ''' <param name="str">Input string.</param>
    ''' <param name="otherStr">Compared string.</param>
    Public Function DiceSimilarity(ByVal str As String, ByVal otherStr As String) As Double
        Dim firstPairs As List(Of String) = GetWordLetterPairs(str.ToUpper())
        Dim secondPairs As List(Of String) = GetWordLetterPairs(otherStr.ToUpper())

        Dim similar As Integer = 0
        Dim total As Integer = firstPairs.Count + secondPairs.Count

        For i As Integer = 0 To firstPairs.Count - 1
            For y As Integer = 0 To secondPairs.Count - 1
                ' Each matched pair is removed from the second list, so AAA against AA matches one
                ' AA pair, not two, and scores 2 × 1 / 3 ≈ 0.667.
                If firstPairs(i) = secondPairs(y) Then
                    similar += 1
                    ' Prevent duplicate letter pairs
                    secondPairs.RemoveAt(y)

                    Exit For
                End If
            Next
        Next

        ' For example, NIGHT against NACHT: NI, IG, GH, HT and NA, AC, CH, HT share only HT, so
        ' the score is 2 × 1 / 8 = 0.25. When neither string has a pair, 0 / 0 gives NaN.
        Return 2.0 * similar / total
    End Function

    Private Function GetWordLetterPairs(ByVal str As String) As List(Of String)
        Dim pairs As New List(Of String)()
        Dim words As String() = Regex.Split(str, ResourceStrings.DecodeString(-1519625688))

        For w As Integer = 0 To words.Length - 1
            If Not String.IsNullOrEmpty(words(w)) Then
                Dim wordPairs As String() = PairText(words(w))

                For p As Integer = 0 To wordPairs.Length - 1
                    pairs.Add(wordPairs(p))
                Next
            End If
        Next

        Return pairs
    End Function

    Private Function PairText(ByVal word As String) As String()
        ' A one-character word gives pairCount = 0 and an empty array.
        Dim pairCount As Integer = word.Length - 1
        Dim pairs As String() = New String(pairCount - 1) {}

        For c As Integer = 0 To pairCount - 1
            pairs(c) = word.Substring(c, 2)
        Next

        Return pairs
    End Function
End Module
