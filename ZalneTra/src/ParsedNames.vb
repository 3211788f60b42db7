Imports System.Text.RegularExpressions

' Deposits first, last, and middle names into separate vars
' See also http://www.aspfaq.com/show.asp?id=2039

Public Class ParsedName
    ''' <summary>
    ''' Stays True unless Parse finds a name that does not fit the title, given, optional middle,
    ''' family, suffix pattern.
    ''' </summary>
    Public Valid As Boolean = False
    Public Given As String = ""
    Public Other As String = ""
    Public Family As String = ""
    Public Prefix As String = ""
    Public Suffix As String = ""
End Class

''' <summary>
''' Name parts are taken off in order: title from the front, suffix from the end, then the rest
''' split on spaces.
''' </summary>
Public Class FullNameParser
    Public Function Parse(ByVal fullName As String) As ParsedName
        Dim pn As New ParsedName
        pn.Valid = True
        ' The loops below repeat until no match is left, so "J.. R.  Smith" becomes "J R Smith"
        ' with every dot turned into a space.
        fullName = Trim(fullName)
        While Regex.Match(fullName, "\.\.").Success
            fullName = Regex.Replace(fullName, "\.\.", ".")
        End While
        While Regex.Match(fullName, "  ").Success
            fullName = Regex.Replace(fullName, "  ", " ")
        End While
        While Regex.Match(fullName, "\. ").Success
            fullName = Regex.Replace(fullName, "\. ", " ")
        End While
        While Regex.Match(fullName, "\.").Success
            fullName = Regex.Replace(fullName, "\.", " ")
        End While
        ' A dot at the end (as in "Smith Jr.") leaves a space there.
        fullName = Trim(fullName)
        ' Input that was blank or only dots and spaces gives empty parts and stays Valid.
        If fullName.Length = 0 Then
            pn.Given = ""
            pn.Other = ""
            pn.Family = ""
            pn.Prefix = ""
            pn.Suffix = ""
            Return pn
        End If
        Dim off As Integer
        off = fullName.IndexOf(pn.Prefix & " ")
        If pn.Prefix <> String.Empty And off <> -1 Then
            fullName = fullName.Remove(off, pn.Prefix.Length + 1)
        Else
            pn.Prefix = String.Empty
            ' The word boundaries keep names like "Drake" from matching "dr". The title keeps its
            ' typed case, so "Dr John Smith" leaves Prefix "Dr" and "John Smith".
            Dim r As New Regex("^\bmr\b|^\bmrs\b|^\bmiss\b|^\bms\b|^\bdr\b", RegexOptions.IgnoreCase)
            Dim m As Match = r.Match(fullName)
            If m.Success Then
                If m.Index <> 0 Then
                    pn.Valid = False
                End If
                pn.Prefix = fullName.Substring(0, m.Index + m.Length)
                fullName = fullName.Substring(m.Index + m.Length).Trim()
            End If
        End If
        off = fullName.IndexOf(" " & pn.Suffix)
        If pn.Suffix <> String.Empty And off <> -1 Then
            fullName = fullName.Remove(off, pn.Suffix.Length + 1)
        Else
            pn.Suffix = String.Empty
            ' Only a last word is matched, so "John Smith Jr" gives Suffix "Jr". A trailing single
            ' "V" initial is also taken as a suffix.
            Dim r As New Regex("\bi\b$|\bii\b$|\biii\b$|\biv\b$|\bv\b$|\bjr\b$|\bsr\b$|\bmd\b$", RegexOptions.IgnoreCase)
            Dim m As Match = r.Match(fullName)
            If m.Success Then
                If fullName.IndexOf(" ", m.Index + 1) <> -1 Then
                    pn.Valid = False
                End If
                pn.Suffix = fullName.Substring(m.Index)
                fullName = fullName.Substring(0, m.Index).Trim()
            End If
        End If
        If fullName.Length <> 0 Then
            ' Splitting on runs of spaces covers double spaces left when dots were replaced.
            Dim r As New Regex("[ ]+")
            Dim s() As String = r.Split(fullName)
            Dim n As Integer = s.Length
            Dim i As Integer
            pn.Given = s(0)
            If n = 2 Then
                pn.Family = s(n - 1)
                pn.Other = String.Empty
            ElseIf n = 1 Then
                pn.Valid = False
            Else
                Dim sb As New System.Text.StringBuilder
                For i = 1 To n - 2
                    sb.Append(s(i) & " ")
                Next i
                pn.Other = sb.ToString.Trim()
                pn.Family = s(n - 1)
            End If
            ' "Anne Marie Louise Smith" gives Other "Marie Louise" and Family "Smith" but is
            ' marked not Valid.
            If n > 3 Then
                pn.Valid = False
            End If
        End If
        ' "Mr Smith" leaves one word, which becomes Family, and the title moves into Given. Valid
        ' stays False from the one-word case.
        If pn.Prefix <> "" AndAlso pn.Family = "" AndAlso pn.Given <> "" Then
            pn.Family = pn.Given
            pn.Given = pn.Prefix
        End If
        Return pn
    End Function
End Class
