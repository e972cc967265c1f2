''' <summary>
''' Holds the fixed display strings for the data-sending choices and the report types. Each constant
''' pairs a name used in code with the exact text shown to or matched against the user, so code
''' should refer to these names and not repeat the literal strings.
''' </summary>
Public Class Constants
    Public Const DATA_VIEWER_DAILY As String = "Daily - Send"
    Public Const DATA_VIEWER_MONTHLY As String = "Monthly - Send"
    Public Const SEND_TESTS_AND_STATUS As String = "Tests and Status - Send"
    Public Const SEND_EQUIPMENT As String = "Equipment - Send"

    Public Const SINGLE_DAY_REPORT_LEASE As String = "Single Day - Leases"
    Public Const SINGLE_DAY_REPORT_WELLS As String = "Single Day - Wells"
    Public Const MULTIPLE_DAY_REPORT_LEASE As String = "Multiple Day - Leases"
    Public Const MULTIPLE_DAY_REPORT_WELLS As String = "Multiple Day - Wells"
    Public Const MONTHLY_GAUGE_SHEET As String = "Monthly Gauge Sheet"
    Public Const MONTHLY_ONE_LINE_SUMMARY_REPORT As String = "Monthly One Line Summary"
    Public Const COMPRESSOR_REPORT As String = "Compressor"
    Public Const DEHYDRATOR_REPORT As String = "Dehydrator"
    Public Const WELLTEST_REPORT As String = "Welltests"
    Public Const RUN_TICKET_REPORT As String = "Run Tickets"

End Class
