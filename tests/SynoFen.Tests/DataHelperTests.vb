Imports SelvoNia.Structures
Imports Xunit

Public Class DataHelperTests

    <Fact>
    Public Sub APrebookingGoesIntoADataTableAndBackIntoAStructure()
        ' BasicDetails is flattened into columns prefixed with its type name, such as
        ' "BasicPreBookedDetails.FirstName", while the ActivityDetails list becomes a child
        ' DataTable held in one cell.
        Dim booking As New ExtendedPrebookDetails With {
            .BasicDetails = New BasicPreBookedDetails With {.FirstName = "Ann", .Surname = "Lee", .Expected = #2024-05-01 09:30#},
            .ActivityDetails = New List(Of VisitorActivity) From {New VisitorActivity With {.ActivityID = 7, .Location = "Front desk", .Recognised = True}},
            .QuestionAnswers = New List(Of CustomAnswers)}

        Dim table = DataHelper.ConvertExtendedStructureToDataTable(Nothing, {booking}, "Prebooked")
        Dim row = Assert.Single(table.Rows.Cast(Of DataRow))
        Assert.Equal("Ann", row("BasicPreBookedDetails.FirstName"))
        Assert.Equal(1, CType(row("ActivityDetails"), DataTable).Rows.Count)

        ' DataRowToStructure rebuilds the nested object and the activity list from the child
        ' table, and the empty answers list comes back as an empty list, not Nothing.
        Dim back = CType(DataHelper.DataRowToStructure(row, GetType(ExtendedPrebookDetails)), ExtendedPrebookDetails)

        Assert.Equal(("Ann", "Lee", #2024-05-01 09:30#), (back.BasicDetails.FirstName, back.BasicDetails.Surname, back.BasicDetails.Expected))
        Dim activity = Assert.Single(back.ActivityDetails)
        Assert.Equal((7, "Front desk", True), (activity.ActivityID, activity.Location, activity.Recognised))
        Assert.Empty(back.QuestionAnswers)

        ' A Structure shape comes back with its values as a Class shape does.
        Dim visitors = DataHelper.ConvertToDataTable(Nothing, {New CRVisitorDetails With {.VisitorID = "V12", .VisitorName = "Ann Lee", .DateSignedIn = #2024-05-01#}}, "Visitors")
        Dim visitor = CType(DataHelper.DataRowToStructure(visitors.Rows(0), GetType(CRVisitorDetails)), CRVisitorDetails)
        Assert.Equal(("V12", "Ann Lee", #2024-05-01#), (visitor.VisitorID, visitor.VisitorName, visitor.DateSignedIn))
    End Sub

    <Fact>
    Public Sub EmptyValuesTravelAsDBNullAndComeBackAsTheTypesDefault()
        ' Only ActivityID is set, so Location is Nothing and its cell holds DBNull.Value.
        Dim visits = DataHelper.ConvertToDataTable(Nothing, {New VisitorActivity With {.ActivityID = 8}}, "Visits")
        Assert.Equal(DBNull.Value, visits.Rows(0)("Location"))
        Dim booking = DataHelper.ConvertExtendedStructureToDataTable(Nothing, {New ExtendedPrebookDetails With {
            .BasicDetails = New BasicPreBookedDetails, .ActivityDetails = New List(Of VisitorActivity), .QuestionAnswers = New List(Of CustomAnswers)}}, "Prebooked")
        ' Zero, False, an empty text and an unset date count as Nothing too.
        Assert.Equal(DBNull.Value, booking.Rows(0)("BasicPreBookedDetails.Expected"))
        Assert.Equal(DBNull.Value, booking.Rows(0)("BasicPreBookedDetails.SendInvite"))

        Dim back = CType(DataHelper.DataRowToStructure(booking.Rows(0), GetType(ExtendedPrebookDetails)), ExtendedPrebookDetails)
        ' Read back from DBNull, the date becomes Date.MinValue and the Boolean becomes False, so
        ' unset values return as the type's default.
        Assert.Equal((Date.MinValue, False), (back.BasicDetails.Expected, back.BasicDetails.SendInvite))

        ' The Safe and Check helpers turn DBNull into False, 0, "" and Date.MinValue, matching the
        ' defaults used when rows are rebuilt.
        Assert.Equal((False, 0, ""), (DataHelper.SafeBoolean(DBNull.Value), DataHelper.SafeInteger(DBNull.Value), DataHelper.SafeString(DBNull.Value)))
        Assert.Equal((0, "", Date.MinValue), (DataHelper.CheckInt32DBNull(DBNull.Value), DataHelper.CheckStringDBNull(DBNull.Value), DataHelper.CheckDateDBNull(DBNull.Value)))
        Assert.Equal(False, DataHelper.CheckDBNull(DBNull.Value, GetType(Boolean)))
        Assert.Equal(0, DataHelper.CheckDBNull(DBNull.Value, GetType(Integer)))
        ' For a type outside the handled ones, such as Byte(), DBNull.Value is handed back
        ' unchanged.
        Assert.Equal(DBNull.Value, DataHelper.CheckDBNull(DBNull.Value, GetType(Byte())))
        ' Each numeric type gets a zero boxed as that same type, so Equal compares Short, Long,
        ' Decimal, Single and Double values exactly.
        Assert.Equal(New Object() {CShort(0), 0L, 0D, 0F, 0R},
                     {GetType(Short), GetType(Long), GetType(Decimal), GetType(Single), GetType(Double)}.Select(Function(t) DataHelper.CheckDBNull(DBNull.Value, t)))
        ' A Nothing source gives Nothing rather than an empty table.
        Assert.Null(DataHelper.ConvertToDataTable(Of VisitorActivity)(Nothing, Nothing, "Visits"))
    End Sub

    ''' <summary>
    ''' Note has a property, Title, and a public field, Text, while the table below has a column
    ''' only for Text.
    ''' </summary>
    Public Class Note
        Public Property Title As String
        Public Text As String
    End Class

    <Fact>
    Public Sub ARowFillsTheFieldsOfAClassThatHasATextProperty()
        Dim notes As New DataTable
        notes.Columns.Add("Text", GetType(String))
        notes.Rows.Add("Call back")

        Dim note = CType(DataHelper.DataRowToClass(notes.Rows(0), GetType(Note)), Note)

        ' The Text column fills the field of the same name; Title has no column and stays Nothing.
        Assert.Equal(("Call back", Nothing), (note.Text, note.Title))
    End Sub

    <Fact>
    Public Sub ValuesConvertOnlyWhenTheyParseAsTheWantedType()
        ' "yes" is not a Boolean and "many" is not an integer, so both give the default, while the
        ' number 2.5 gives 2.
        Assert.Equal((False, 0, 2), (DataHelper.SafeBoolean("yes"), DataHelper.SafeInteger("many"), DataHelper.SafeInteger(2.5)))
        ' "12.5" does not parse as an Int32 and gives 0, and the number 5 comes back as the text
        ' "5".
        Assert.Equal((12, 0, "5"), (DataHelper.CheckInt32DBNull("12"), DataHelper.CheckInt32DBNull("12.5"), DataHelper.CheckStringDBNull(5)))
        Assert.Equal(True, DataHelper.CheckDBNull("true", GetType(Boolean)))
        ' Only a Boolean literal parses: "true" gives True, while "1" gives False.
        Assert.Equal(False, DataHelper.CheckDBNull("1", GetType(Boolean)))
        Assert.Equal(CShort(42), DataHelper.CheckDBNull("42", GetType(Short)))
        Assert.Equal(0L, DataHelper.CheckDBNull("4x", GetType(Long)))
        ' A Guid target is not converted, so the test expects the integer 7 back as the string
        ' "7".
        Assert.Equal("7", DataHelper.CheckDBNull(7, GetType(Guid)))
    End Sub

End Class
