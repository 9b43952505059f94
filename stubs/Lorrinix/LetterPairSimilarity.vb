' Stand-in for the maker's Lorrinix.Common LetterPairSimilarity: letter-pair (Dice) similarity of
' two texts in percent (100 = the same letter pairs), and upper-casing with the common street-word
' abbreviations, used by the program's fuzzy warnings lookup.
Imports System.Text.RegularExpressions

Namespace Global.Lorrinix

    Public NotInheritable Class LetterPairSimilarity

        Private Sub New()
        End Sub

        Private Shared ReadOnly Abbreviations As New Dictionary(Of String, String) From {
            {"STREET", "ST"}, {"ROAD", "RD"}, {"AVENUE", "AVE"}, {"DRIVE", "DR"}, {"PLACE", "PL"},
            {"COURT", "CT"}, {"CRESCENT", "CRES"}, {"HIGHWAY", "HWY"}, {"PARADE", "PDE"},
            {"TERRACE", "TCE"}, {"BOULEVARD", "BVD"}, {"CLOSE", "CL"}, {"SQUARE", "SQ"},
            {"LANE", "LN"}, {"GROVE", "GR"}, {"CIRCUIT", "CCT"}, {"ESPLANADE", "ESP"}}

        Public Shared Function ToUpperAndReplaceWithAbbrev(text As String) As String
            If String.IsNullOrEmpty(text) Then Return String.Empty
            Return Regex.Replace(text.ToUpperInvariant(), "\b[A-Z]+\b",
                                 Function(m) If(Abbreviations.ContainsKey(m.Value), Abbreviations(m.Value), m.Value))
        End Function

        ''' <summary>2 x shared letter pairs / all letter pairs, in percent; pairs are taken per word,
        ''' case-insensitive.</summary>
        Public Shared Function CompareStrings(a As String, b As String) As Double
            Dim p1 As List(Of String) = LetterPairs(a)
            Dim p2 As List(Of String) = LetterPairs(b)
            Dim total As Integer = p1.Count + p2.Count
            If total = 0 Then Return If(String.Equals(If(a, "").Trim(), If(b, "").Trim(), StringComparison.OrdinalIgnoreCase), 100.0, 0.0)
            Dim matches As Integer = 0
            For Each p As String In p1
                Dim i As Integer = p2.IndexOf(p)
                If i >= 0 Then
                    matches += 1
                    p2.RemoveAt(i)
                End If
            Next
            Return 200.0 * matches / total
        End Function

        Private Shared Function LetterPairs(s As String) As List(Of String)
            Dim pairs As New List(Of String)
            For Each w As String In If(s, "").ToUpperInvariant().Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                For i As Integer = 0 To w.Length - 2
                    pairs.Add(w.Substring(i, 2))
                Next
            Next
            Return pairs
        End Function

    End Class

End Namespace
