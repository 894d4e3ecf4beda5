''' <summary>
''' Holds a blackout window as two times of day.
''' </summary>
Public Interface IBlackoutMode
    Property StartTime As TimeSpan
    Property EndTime As TimeSpan
End Interface
