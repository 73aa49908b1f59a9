Imports Xunit

''' <summary>
''' Checks that clearing SelectedParameter keeps the operator availability set by the last numeric
''' parameter.
''' </summary>
Public Class SearchWindowTests

    <Fact>
    Public Sub DeselectingTheParameterKeepsTheOperatorsOfTheLastOne()
        Dim vm As New SearchWindowViewModel()
        vm.SelectedParameter = New SearchParameter("Molecular Weight", SearchParameter.enuParamType.Numeric, "Chemical.[Molecular Weight]")
        vm.SelectedParameter = Nothing
        Assert.True(vm.NumericOperatorsEnabled)
        Assert.False(vm.StringOperatorsEnabled)
    End Sub

End Class
