''' <summary>
''' The facts about this computer that the task panels show, each read when it is asked for.
''' </summary>
Public Module Info

    Public ReadOnly Property TimeCurrentTimeZone() As String
        Get
            Return TimeZone.CurrentTimeZone.StandardName
        End Get
    End Property

    ''' <summary>
    ''' The local offset from universal time now, in hours, with its fraction.
    ''' </summary>
    Public ReadOnly Property TimeUniversalTimeOffset() As Double
        Get
            Return TimeZone.CurrentTimeZone.GetUtcOffset(Date.Now).TotalHours
        End Get
    End Property

    Public ReadOnly Property TimeLocalDateTime() As Date
        Get
            Return Date.Now
        End Get
    End Property

    Public ReadOnly Property TimeUniversalDateTime() As Date
        Get
            Return Date.UtcNow
        End Get
    End Property

    ''' <summary>
    ''' When daylight saving time starts this year in the local zone; the Date and Time pair give
    ''' the same moment.
    ''' </summary>
    Public ReadOnly Property TimeLocalDaylightStartDate() As Date
        Get
            Return TimeZone.CurrentTimeZone.GetDaylightChanges(Date.Now.Year).Start
        End Get
    End Property

    Public ReadOnly Property TimeLocalDaylightStartTime() As Date
        Get
            Return TimeLocalDaylightStartDate
        End Get
    End Property

    ''' <summary>
    ''' When daylight saving time ends this year in the local zone.
    ''' </summary>
    Public ReadOnly Property TimeLocalDaylightEndDate() As Date
        Get
            Return TimeZone.CurrentTimeZone.GetDaylightChanges(Date.Now.Year).End
        End Get
    End Property

    Public ReadOnly Property TimeLocalDaylightEndTime() As Date
        Get
            Return TimeLocalDaylightEndDate
        End Get
    End Property

    Public ReadOnly Property TimeDaylightSavingsInEffect() As Boolean
        Get
            Return TimeZone.CurrentTimeZone.IsDaylightSavingTime(Date.Now)
        End Get
    End Property

End Module
