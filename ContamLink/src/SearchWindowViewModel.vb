' Builds a list of search conditions from a selected parameter, a comparison operator and a typed
' value, keeping two collections in step: SearchParamList holds display text built from the
' parameter's ToString, and RealSearchParamList holds query fragments built from its
' strMyQueryString. Setting SelectedParameter calls SelectedParameterChanged, which chooses
' numeric operators or LIKE by the parameter's type and sets the private operator string. The
' operator flag setters and AndOp/OrOp update the operator and the joining word as the view
' toggles them. AddParameter validates the input and appends one entry to each list, and
' ClearSearchParameters empties both.
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports System.Windows

Public Class SearchWindowViewModel
    Inherits ContamBase.nsViewModel.ViewModelBase

    ''' <summary>
    ''' Operator text placed between field and value in both lists: one of =, &lt;, &gt;, &lt;=,
    ''' &gt;=, &lt;&gt; or LIKE, set by the flag setters and by SelectedParameterChanged.
    ''' </summary>
    Dim SelectedOperator As String
    ''' <summary>
    ''' Joining word, AND or OR, placed before every entry except the first in each list.
    ''' </summary>
    Dim booleanOperator As String

    ''' <summary>
    ''' Plain field rather than a notifying property; each fragment ends with a space, and the list
    ''' is cleared together with SearchParamList so the two stay the same length.
    ''' </summary>
    Public RealSearchParamList As ObservableCollection(Of String)

    ''' <summary>
    ''' AndOp = True makes AND the default joining word; Equal = True runs while numeric operators
    ''' are still disabled, so it leaves the operator unset until a parameter is selected.
    ''' </summary>
    Public Sub New()
        AndOp = True
        LikeOp = True
        Equal = True
        SearchParamList = New ObservableCollection(Of String)
        RealSearchParamList = New ObservableCollection(Of String)
    End Sub

    Dim Parameter_List As List(Of SearchParameter)
    Public Property ParameterList As List(Of SearchParameter)
        Get
            Return Parameter_List
        End Get
        Set(value As List(Of SearchParameter))
            Parameter_List = value
            OnPropertyChanged("ParameterList")
        End Set
    End Property

    Dim Selected_Parameter As SearchParameter
    Public Property SelectedParameter As SearchParameter
        Get
            Return Selected_Parameter
        End Get
        Set(value As SearchParameter)
            Selected_Parameter = value
            OnPropertyChanged("SelectedParameter")
            ' SelectedParameterChanged reads the type, so it runs only when a value is given.
            If value IsNot Nothing Then SelectedParameterChanged()
        End Set
    End Property

    Dim Equal_ As Boolean
    Public Property Equal() As Boolean
        Get
            Return Equal_
        End Get
        Set(value As Boolean)
            Equal_ = value
            OnPropertyChanged("Equal")
            ' The operator follows a flag only while numeric operators are enabled, so for a
            ' string parameter LIKE stays in place; the setters never clear the other flags.
            If value And NumericOperatorsEnabled Then
                SelectedOperator = "="
            End If
        End Set
    End Property

    Dim Less_Than As Boolean
    Public Property LessThan() As Boolean
        Get
            Return Less_Than
        End Get
        Set(value As Boolean)
            Less_Than = value
            OnPropertyChanged("LessThan")
            If value And NumericOperatorsEnabled Then
                SelectedOperator = "<"
            End If
        End Set
    End Property

    Dim Greater_Than As Boolean
    Public Property GreaterThan() As Boolean
        Get
            Return Greater_Than
        End Get
        Set(value As Boolean)
            Greater_Than = value
            OnPropertyChanged("GreaterThan")
            If value And NumericOperatorsEnabled Then
                SelectedOperator = ">"
            End If
        End Set
    End Property

    Dim Less_Than_Or_Equal As Boolean
    Public Property LessThanOrEqual() As Boolean
        Get
            Return Less_Than_Or_Equal
        End Get
        Set(value As Boolean)
            Less_Than_Or_Equal = value
            OnPropertyChanged("LessThanOrEqual")
            If value And NumericOperatorsEnabled Then
                SelectedOperator = "<="
            End If
        End Set
    End Property

    Dim Greater_Than_Or_Equal As Boolean
    Public Property GreaterThanOrEqual() As Boolean
        Get
            Return Greater_Than_Or_Equal
        End Get
        Set(value As Boolean)
            Greater_Than_Or_Equal = value
            OnPropertyChanged("GreaterThanOrEqual")
            If value And NumericOperatorsEnabled Then
                SelectedOperator = ">="
            End If
        End Set
    End Property

    Dim Not_Equal As Boolean
    Public Property NotEqual() As Boolean
        Get
            Return Not_Equal
        End Get
        Set(value As Boolean)
            Not_Equal = value
            OnPropertyChanged("NotEqual")
            If value And NumericOperatorsEnabled Then
                SelectedOperator = "<>"
            End If
        End Set
    End Property

    Dim Numeric_Operators_Enabled As Boolean
    Public Property NumericOperatorsEnabled() As Boolean
        Get
            Return Numeric_Operators_Enabled
        End Get
        Set(value As Boolean)
            Numeric_Operators_Enabled = value
            OnPropertyChanged("NumericOperatorsEnabled")
        End Set
    End Property

    Dim Like_ As Boolean
    ''' <summary>
    ''' Unlike the numeric flags, setting LikeOp does not change the operator; LIKE is chosen only
    ''' in SelectedParameterChanged.
    ''' </summary>
    Public Property LikeOp() As Boolean
        Get
            Return Like_
        End Get
        Set(value As Boolean)
            Like_ = value
            OnPropertyChanged("LikeOp")
        End Set
    End Property


    Dim String_Operators_Enabled As Boolean
    Public Property StringOperatorsEnabled() As Boolean
        Get
            Return String_Operators_Enabled
        End Get
        Set(value As Boolean)
            String_Operators_Enabled = value
            OnPropertyChanged("StringOperatorsEnabled")
        End Set
    End Property

    Dim Parameter_Value As String
    Public Property ParameterValue() As String
        Get
            Return Parameter_Value
        End Get
        Set(value As String)
            Parameter_Value = value
            OnPropertyChanged("ParameterValue")
        End Set
    End Property

    Dim And_Op As Boolean
    Public Property AndOp() As Boolean
        Get
            Return And_Op
        End Get
        Set(value As Boolean)
            And_Op = value
            OnPropertyChanged("AndOp")
            ' Setting AndOp to False leaves booleanOperator unchanged; only OrOp = True switches
            ' it to OR.
            If value Then
                booleanOperator = "AND"
            End If
        End Set
    End Property

    Dim Or_Op As Boolean
    Public Property OrOp() As Boolean
        Get
            Return Or_Op
        End Get
        Set(value As Boolean)
            Or_Op = value
            OnPropertyChanged("OrOp")
            If value Then
                booleanOperator = "OR"
            End If
        End Set
    End Property

    Dim Search_Param_List As ObservableCollection(Of String)
    Public Property SearchParamList() As ObservableCollection(Of String)
        Get
            Return Search_Param_List
        End Get
        Set(value As ObservableCollection(Of String))
            Search_Param_List = value
            OnPropertyChanged("SearchParamList")
        End Set
    End Property

    Public Sub SelectedParameterChanged()

        ' If more than one comparison flag is true, the first true one in this order wins: Equal,
        ' GreaterThan, GreaterThanOrEqual, LessThan, LessThanOrEqual, NotEqual; if none is true,
        ' the previous operator is kept.
        If SelectedParameter.enuMyType = SearchParameter.enuParamType.Numeric Then
            NumericOperatorsEnabled = True
            StringOperatorsEnabled = False

            If Equal = True Then
                SelectedOperator = "="
            ElseIf GreaterThan = True Then
                SelectedOperator = ">"
            ElseIf GreaterThanOrEqual = True Then
                SelectedOperator = ">="
            ElseIf LessThan = True Then
                SelectedOperator = "<"
            ElseIf LessThanOrEqual = True Then
                SelectedOperator = "<="
            ElseIf NotEqual = True Then
                SelectedOperator = "<>"
            End If

        Else
            NumericOperatorsEnabled = False
            StringOperatorsEnabled = True
            ' Every non-numeric type is searched with LIKE, which lets AddParameter skip the
            ' numeric parse.
            SelectedOperator = "LIKE"

        End If

    End Sub

    ''' <summary>
    ''' Checks run in this order, and each failure shows an error box and adds nothing: a parameter
    ''' must be selected, the value must be non-null and non-empty, and for any operator other than
    ''' LIKE the value must parse as a Double.
    ''' </summary>
    Public Sub AddParameter()
        If SelectedParameter Is Nothing Then
            System.Windows.MessageBox.Show("A parameter must be selected in the list above.", "No Parameter selected", MessageBoxButton.OK, MessageBoxImage.Error)
            Return
        End If

        If ParameterValue Is Nothing Then
            System.Windows.MessageBox.Show("A parameter value must be given.", "No paramater value", MessageBoxButton.OK, MessageBoxImage.Error)
            Return
        End If

        If ParameterValue.Length = 0 Then
            System.Windows.MessageBox.Show("A parameter value must be given.", "No paramater value", MessageBoxButton.OK, MessageBoxImage.Error)
            Return
        End If

        Dim numericValue As Double
        ' Parsing uses the invariant culture with NumberStyles.Float, so 2.5 and 1e3 pass while
        ' 2,5 fails; the parsed number is discarded and the text is inserted as typed.
        If SelectedOperator <> "LIKE" AndAlso Not Double.TryParse(ParameterValue, NumberStyles.Float, CultureInfo.InvariantCulture, numericValue) Then
            System.Windows.MessageBox.Show("A numeric parameter value must be given.", "Invalid parameter value", MessageBoxButton.OK, MessageBoxImage.Error)
            Return
        End If

        ' The first entry has no joining word, and each later one starts with booleanOperator.
        If SearchParamList.Count = 0 Then
            SearchParamList.Add(SelectedParameter.ToString & " " & SelectedOperator & " " & ParameterValue)
        Else
            SearchParamList.Add(booleanOperator & " " & SelectedParameter.ToString() & " " & SelectedOperator & " " & ParameterValue)
        End If

        ' With query string Q, LIKE and value o'k, the first fragment is Q LIKE '%o''k%' with the
        ' quote doubled and the value wrapped in % wildcards; a later condition with AND, >= and
        ' value 3 gives AND Q >= 3 with no quotes.
        If RealSearchParamList.Count = 0 Then

            If SelectedOperator = "LIKE" Then
                RealSearchParamList.Add(SelectedParameter.strMyQueryString & " " & SelectedOperator & " " & "'%" & ParameterValue.Replace("'", "''") & "%' ")
            Else
                RealSearchParamList.Add(SelectedParameter.strMyQueryString & " " & SelectedOperator & " " & ParameterValue & " ")
            End If

        Else
            If SelectedOperator = "LIKE" Then
                RealSearchParamList.Add(booleanOperator & " " & SelectedParameter.strMyQueryString & " " & SelectedOperator & " " & "'%" & ParameterValue.Replace("'", "''") & "%' ")
            Else
                RealSearchParamList.Add(booleanOperator & " " & SelectedParameter.strMyQueryString & " " & SelectedOperator & " " & ParameterValue & " ")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both lists are emptied together, so on the next add each one takes the first-entry form
    ''' again.
    ''' </summary>
    Public Sub ClearSearchParameters()
        SearchParamList.Clear()
        RealSearchParamList.Clear()
    End Sub


End Class
