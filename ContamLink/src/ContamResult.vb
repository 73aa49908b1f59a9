''' <summary>
''' Holds a contaminant name and a string ID. ToString returns the name, so code that shows items
''' through ToString sees the name. That value is Nothing when only the ID constructor was used.
''' </summary>
Public Class ContamResult
    Private _Name As String
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property
    Public ID As String
    Public Sub New(ByVal newID As String)
        Me.ID = newID
    End Sub
    Public Sub New(ByVal name As String, ByVal newID As String)
        Me.Name = name
        Me.ID = newID
    End Sub
    Public Overrides Function ToString() As String
        Return Me.Name
    End Function
End Class
