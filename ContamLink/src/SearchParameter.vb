''' <summary>
''' Carries one search criterion: the value entered, whether it is numeric or text, and an
''' associated query string; ToString returns the value so that lists display it.
''' </summary>
Public Class SearchParameter
    Public strMyValue As String
    Public enuMyType As enuParamType
    Public strMyQueryString As String

    Public Enum enuParamType
        Numeric
        Text
    End Enum

    Public Sub New(ByVal strValue As String, ByVal enuType As enuParamType, ByVal strQueryString As String)
        Me.strMyValue = strValue
        Me.enuMyType = enuType
        Me.strMyQueryString = strQueryString
    End Sub

    Public Overrides Function ToString() As String
        Return Me.strMyValue
    End Function

End Class
