Imports PrinterManagement
Imports Xunit

' Database fields become plain values; what cannot be converted becomes 0, "" or False.
Public Class SafeFieldChecksTests

    <Fact>
    Public Sub FieldsConvertToIntegersTextAndFlags()
        Assert.Equal(42, SafeFieldChecks.SafeIntegerValue("42"))
        Assert.Equal("7", SafeFieldChecks.SafeStringValue(7))
        Assert.True(SafeFieldChecks.SafeBooleanValue("true"))
    End Sub

    <Fact>
    Public Sub IntegersRoundToEvenAndBadInputGivesZero()
        ' Halves round to the even neighbour: 12.5 gives 12 and 13.5 gives 14.
        Assert.Equal(12, SafeFieldChecks.SafeIntegerValue(12.5))
        Assert.Equal(14, SafeFieldChecks.SafeIntegerValue(13.5))
        ' The text "12.5" gives 0, although the number 12.5 gives 12; Long.MaxValue overflows
        ' Integer and also gives 0.
        For Each bad In New Object() {DBNull.Value, Nothing, "", "12.5", "twelve", Long.MaxValue}
            Assert.Equal(0, SafeFieldChecks.SafeIntegerValue(bad))
        Next
    End Sub

    <Fact>
    Public Sub MissingTextIsEmpty()
        Assert.Equal("", SafeFieldChecks.SafeStringValue(DBNull.Value))
        Assert.Equal("", SafeFieldChecks.SafeStringValue(Nothing))
    End Sub

    <Fact>
    Public Sub FlagsComeFromTrueFalseTextOrNumbers()
        Assert.False(SafeFieldChecks.SafeBooleanValue("False"))
        ' Any nonzero number counts as True.
        Assert.True(SafeFieldChecks.SafeBooleanValue(2))
        Assert.False(SafeFieldChecks.SafeBooleanValue(0))
        ' Only true/false text is read as a flag, so "1" and "yes" give False.
        For Each bad In New Object() {DBNull.Value, Nothing, "", "1", "yes"}
            Assert.False(SafeFieldChecks.SafeBooleanValue(bad))
        Next
    End Sub

End Class
