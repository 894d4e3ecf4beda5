''' <summary>
''' Provides the current date and time asynchronously, where Nothing means none could be obtained,
''' and can set the system clock to an expected value.
''' </summary>
Public Interface IDateTimeFunctions

    Function UpdateSystemTime(ExpectedDateTime As DateTime) As Boolean
    Function GetNowDateTimeAsync() As Task(Of DateTime?)

End Interface
