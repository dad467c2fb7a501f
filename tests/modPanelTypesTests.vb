''' <summary>
''' Checks that pnlB5512 is 74 and prod5512 is 164, and that neither enum gives one number to two
''' members.
''' </summary>
Public Class modPanelTypesTests

    <Fact>
    Public Sub PanelTypesAndProductIDsAreNumberedSeparatelyAndUniquely()
        Assert.Equal(74, CInt(ePanelType.pnlB5512))
        Assert.Equal(164, CInt(eProductID.prod5512))
        For Each enumType In {GetType(ePanelType), GetType(eProductID)}
            Dim values = [Enum].GetValues(enumType).Cast(Of Integer)()
            Assert.Equal(values.Count(), values.Distinct().Count())
        Next
    End Sub

End Class
