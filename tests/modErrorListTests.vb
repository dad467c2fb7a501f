''' <summary>
''' Checks that codes passed to Err.Raise come back unchanged in Err.Number for a Select Case to
''' match, and that the module's public Integer codes are numerous and distinct.
''' </summary>
Public Class modErrorListTests

    Private Shared Function RaiseAndRecognise(code As Integer) As String
        On Error GoTo Handler
        Err.Raise(code)
        Return "not raised"
Handler:
        Select Case Err.Number
            Case ERR_INVALID_PASSCODE
                ' A code shared by two constants would always stop at the first matching Case, so
                ' the second could never be told apart.
                Return "ERR_INVALID_PASSCODE " & Err.Number
            Case ERR_INVALID_CHECKSUM
                Return "ERR_INVALID_CHECKSUM " & Err.Number
            Case Else
                Return "unknown " & Err.Number
        End Select
    End Function

    <Fact>
    Public Sub RaisedErrorIsRecognisedByItsNumber()
        Assert.Equal("ERR_INVALID_PASSCODE -2147216504", RaiseAndRecognise(ERR_INVALID_PASSCODE))
        Assert.Equal("ERR_INVALID_CHECKSUM -2146971163", RaiseAndRecognise(ERR_INVALID_CHECKSUM))
    End Sub

    <Fact>
    Public Sub NoTwoIntegerCodesShareANumber()
        Dim codes = GetType(modErrorList).GetFields(BindingFlags.Public Or BindingFlags.Static).
            Where(Function(f) f.FieldType Is GetType(Integer)).ToList()
        ' Grouping by value and keeping groups larger than one names each collision, joined as "A
        ' = B", in the failure message.
        Dim duplicates = codes.GroupBy(Function(f) CInt(f.GetValue(Nothing))).Where(Function(g) g.Count() > 1).
            Select(Function(g) String.Join(" = ", g.Select(Function(f) f.Name)))
        ' Without this count, finding no fields would let the empty-duplicates check pass
        ' vacuously.
        Assert.True(codes.Count() > 200)
        Assert.Empty(duplicates)
    End Sub

End Class
