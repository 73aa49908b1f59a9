' String helpers for picking numbered items out of tab- or space-separated lines, replacing or
' flattening characters, and making element names of at most 15 characters with no spaces.
' AnyNameToElementName and ValidateElementName share the 15-character limit, and
' ValidateElementName relies on IsOnlyWhiteSpaces for its empty check.
Option Strict On 

Public Class Utils

    ''' <summary>
    ''' Items are numbered from 1, and each pass drops the text up to and including the next tab,
    ''' then trims. When the tabs run out, InStr gives 0 and Mid keeps the whole string, so asking
    ''' past the end returns the last item; for a&lt;tab&gt;b&lt;tab&gt;c, item 2 leaves
    ''' b&lt;tab&gt;c and Left takes b.
    ''' </summary>
    Public Function GetItemFromTabLine(strInputString As String, ByVal intItemNumber As Integer) As String

        Dim intTabPosition As Integer
        Dim i As Integer
        Dim strTrimmedLine As String

        strTrimmedLine = Trim(strInputString)

        For i = 1 To intItemNumber - 1
            intTabPosition = InStr(strTrimmedLine, vbTab)
            strTrimmedLine = Trim(Mid(strTrimmedLine, intTabPosition + 1))
        Next i
        'Now, the item should be at the start of the line.  So, get it and return it.
        intTabPosition = InStr(strTrimmedLine, vbTab)
        If intTabPosition > 0 Then
            Return Trim(Left(strTrimmedLine, intTabPosition - 1))
        Else
            Return strTrimmedLine


        End If

    End Function


    ''' <summary>
    ''' Works like GetItemFromTabLine on spaces; the Trim after each cut makes a run of spaces count
    ''' as one separator, so item 2 of a&lt;space&gt;&lt;space&gt;b is b.
    ''' </summary>
    Public Function GetItemFromSpaceLine(strInputString As String, ByVal intItemNumber As Integer) As String

        Dim intSpacePosition As Integer
        Dim i As Integer
        Dim strTrimmedLine As String

        strTrimmedLine = Trim(strInputString)

        For i = 1 To intItemNumber - 1
            intSpacePosition = InStr(strTrimmedLine, " ")
            strTrimmedLine = Trim(Mid(strTrimmedLine, intSpacePosition + 1))
        Next i
        'Now, the item should be at the start of the line.  So, get it and return it.
        intSpacePosition = InStr(strTrimmedLine, " ")
        If intSpacePosition > 0 Then
            Return Trim(Left(strTrimmedLine, intSpacePosition - 1))
        Else
            Return strTrimmedLine

        End If

    End Function


    ''' <summary>
    ''' Spaces and commas become underscores and the result is cut to 15 characters, so it passes
    ''' the length and space checks of ValidateElementName, though an empty input still gives an
    ''' empty name.
    ''' </summary>
    Public Shared Function AnyNameToElementName(strDBName As String) As String
        Dim strModelName As String
        Dim strWorkingName As String

        strWorkingName = strDBName.Replace(" ", "_")
        strWorkingName = strWorkingName.Replace(",", "_")
        If strWorkingName.Length > 15 Then
            strModelName = strWorkingName.Substring(0, 15)
        Else
            strModelName = strWorkingName

        End If

        Return strModelName
    End Function


    Shared Function IsOnlyWhiteSpaces(ByVal TestString As String) As Boolean

        Dim i As Integer

        If TestString.Length = 0 Then
            Return True
        End If

        For i = 0 To TestString.Length - 1

            If TestString.Chars(i) <> " " And TestString.Chars(i) <> vbTab Then Return False


        Next
        Return True

    End Function

    Public Shared Function ReplaceSpaces(ByVal InputString As String) As String


        If InputString.Length = 0 Then
            Return InputString
        End If

        For i = 0 To InputString.Length - 1
            If InputString.Chars(i) = " " Or InputString.Chars(i) = vbTab Then
                ' The replacement keeps the string's length, so index i stays valid; a b<tab>c
                ' becomes a_b_c.
                InputString = InputString.Substring(0, i) + "_" + InputString.Substring(i + 1, InputString.Length - i - 1)
            End If


        Next

        Return InputString

    End Function

    Public Shared Function SingleLineString(ByVal strInputString As String) As String

        'Replace each carriage return / line feed pair in the input string with a single space
        Dim strSingleLine As String

        strSingleLine = strInputString.Replace(vbCrLf, " ")

        Return strSingleLine
    End Function


    ' This function accepts a prospective element name and returns an error code if applicable
    Public Shared Function ValidateElementName(ByVal Name As String) As ElementNameError


        ' Length is checked first, so twenty spaces give Too_Long and three spaces give
        ' Contains_Space; Empty_String comes back only for an empty name or one made only of tabs.
        If Name.Length > 15 Then Return ElementNameError.Too_Long
        If Name.IndexOf(" ") <> -1 Then Return ElementNameError.Contains_Space
        If Name.Length = 0 Or (IsOnlyWhiteSpaces(Name)) Then Return ElementNameError.Empty_String

        Return ElementNameError.Ok

    End Function

    Public Enum ElementNameError

        Ok
        Too_Long
        Contains_Space
        Empty_String
    End Enum
End Class
