Imports ContamLink
Imports Xunit

''' <summary>
''' Checks Utils name handling: "Lead, total dissolved" becomes 15 characters, with the comma and
''' spaces turned into underscores. A 16-character name, a name with a space and a blank name are
''' each reported.
''' </summary>
Public Class UtilsTests

    <Fact>
    Public Sub DatabaseNamesBecomeValidElementNames()
        Dim name = Utils.AnyNameToElementName("Lead, total dissolved")
        Assert.Equal("Lead__total_dis", name)
        Assert.Equal(Utils.ElementNameError.Ok, Utils.ValidateElementName(name))
        ' Items are counted from 1, so item 2 is the middle field.
        Assert.Equal("b", New Utils().GetItemFromTabLine("a" & vbTab & "b" & vbTab & "c", 2))
    End Sub

    <Fact>
    Public Sub InvalidElementNamesAreReported()
        Assert.Equal(Utils.ElementNameError.Too_Long, Utils.ValidateElementName(New String("x"c, 16)))
        Assert.Equal(Utils.ElementNameError.Contains_Space, Utils.ValidateElementName("a b"))
        Assert.Equal(Utils.ElementNameError.Empty_String, Utils.ValidateElementName(vbTab))
    End Sub

End Class
