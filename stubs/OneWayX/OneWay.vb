' Stand-in for the OneWayX licence store (OneWay, TxAppStatus). It keeps one record per application id
' in the user's own file <ApplicationData>/OneWayX/OneWayX.dat, one line each:
'   id <TAB> status <TAB> first day (yyyy-MM-dd) <TAB> days <TAB> last day seen (yyyy-MM-dd)
' SetData starts a trial only, and only for an id that has no record; ApplySerial accepts no key, so
' nothing here makes a registered record. A trial ends when its days are gone, or at once when the
' clock is found set back before the last day the record was read.

Public Enum TxAppStatus
    txNoData
    txTrial
    txTrailExpired
    txRegistered
    txRegisteredExpired
    txRegisteredTimeLimited
    txCustomA
    txCustomB
End Enum

Public Class OneWay
    Private Const DateFormat As String = "yyyy-MM-dd"
    Private m_AppStatus As TxAppStatus = TxAppStatus.txNoData
    Private m_AppDaysLeft As Integer

    ''' <summary>The status that the last GetData read, or that SetData wrote.</summary>
    Public ReadOnly Property AppStatus As TxAppStatus
        Get
            Return m_AppStatus
        End Get
    End Property

    ''' <summary>Whole days left of the trial, counting today; 0 once it has ended.</summary>
    Public ReadOnly Property AppDaysLeft As Integer
        Get
            Return m_AppDaysLeft
        End Get
    End Property

    ''' <summary>
    ''' Reads the record of appId: AppStatus is txNoData when there is none. False when the store
    ''' cannot be read or its record is damaged.
    ''' </summary>
    Public Function GetData(ByVal appId As String) As Boolean
        Try
            Dim records As Dictionary(Of String, String()) = ReadStore()
            Dim rec As String() = Nothing
            m_AppDaysLeft = 0
            If Not records.TryGetValue(appId, rec) Then
                m_AppStatus = TxAppStatus.txNoData
                Return True
            End If
            Dim status As TxAppStatus = CType([Enum].Parse(GetType(TxAppStatus), rec(1)), TxAppStatus)
            Dim dtmFirst As Date = Date.ParseExact(rec(2), DateFormat, CultureInfo.InvariantCulture)
            Dim iDays As Integer = Integer.Parse(rec(3), CultureInfo.InvariantCulture)
            Dim dtmLastSeen As Date = Date.ParseExact(rec(4), DateFormat, CultureInfo.InvariantCulture)
            Dim dtmToday As Date = Date.Today
            If dtmToday < dtmLastSeen Then
                ' The clock was set back: the trial ends here.
                status = TxAppStatus.txTrailExpired
            Else
                m_AppDaysLeft = Math.Max(0, iDays - CInt((dtmToday - dtmFirst).TotalDays))
                If status = TxAppStatus.txTrial AndAlso m_AppDaysLeft = 0 Then status = TxAppStatus.txTrailExpired
                rec(4) = dtmToday.ToString(DateFormat, CultureInfo.InvariantCulture)
            End If
            rec(1) = status.ToString()
            WriteStore(records)
            m_AppStatus = status
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Starts a trial of the given days from today for an id that has no record yet. Any other
    ''' status, or an id already on record, is refused (False).
    ''' </summary>
    Public Function SetData(ByVal appId As String, ByVal status As TxAppStatus, ByVal days As Integer) As Boolean
        If status <> TxAppStatus.txTrial OrElse days <= 0 Then Return False
        Try
            Dim records As Dictionary(Of String, String()) = ReadStore()
            If records.ContainsKey(appId) Then Return False
            Dim sToday As String = Date.Today.ToString(DateFormat, CultureInfo.InvariantCulture)
            records(appId) = {appId, status.ToString(), sToday, days.ToString(CultureInfo.InvariantCulture), sToday}
            WriteStore(records)
            m_AppStatus = status
            m_AppDaysLeft = days
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>No key is accepted: every serial is refused and nothing is stored.</summary>
    Public Function ApplySerial(ByVal appId As String, ByVal serial As String) As Boolean
        Return False
    End Function

    Private Shared Function StorePath() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "OneWayX", "OneWayX.dat")
    End Function

    Private Shared Function ReadStore() As Dictionary(Of String, String())
        Dim records As New Dictionary(Of String, String())
        Dim sFile As String = StorePath()
        If File.Exists(sFile) Then
            For Each sLine As String In File.ReadAllLines(sFile)
                If sLine.Length = 0 Then Continue For
                Dim rec As String() = sLine.Split(ControlChars.Tab)
                If rec.Length <> 5 Then Throw New InvalidDataException("Damaged licence record: " & sLine)
                records(rec(0)) = rec
            Next
        End If
        Return records
    End Function

    Private Shared Sub WriteStore(ByVal records As Dictionary(Of String, String()))
        Dim sFile As String = StorePath()
        Directory.CreateDirectory(Path.GetDirectoryName(sFile))
        Dim lines As New List(Of String)
        For Each rec As String() In records.Values
            lines.Add(String.Join(ControlChars.Tab, rec))
        Next
        File.WriteAllLines(sFile, lines)
    End Sub
End Class
