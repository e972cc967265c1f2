' Starts the desktop application and holds the state that the rest of the program shares through
' public module fields. Main sets up the per-machine user folder, opens the application and user
' INI files and the loggers, acts on restart arguments, checks the licence, copies settings into
' the fields, and then checks the route database before running the main window's message loop.
' The fields are filled in Main's order of steps, so a field read before its step still holds its
' initial value. Database readiness goes through CheckLookup, which can reload the Lookup tables
' from the newest versioned CSV template. CheckMonthsDataToRetain can roll off old daily rows
' after a backup, and failures open a support email through SendEmail.
Option Explicit On 

Imports Microsoft.VisualBasic
Imports WinPumperPal_DataAccessPkg

Public Module modMain
    ''' <summary>
    ''' In VB.NET all three names in this declaration are String. sAppFolder is filled from AppPath
    ''' and is the base for the Templates, Help and Reports paths.
    ''' </summary>
    Public sAppFolder, sAppFileSpec, sAppUpdateFolder As String
    Public AppIni As IniFile
    Public sUserFolder As String
    Public UserIni As IniFile
    Public bResult As Boolean
    ''' <summary>
    ''' Read from the AutoUpdateURL key of the application INI, both by the CheckForUpdates argument
    ''' and again later in Main, so it is set on either path.
    ''' </summary>
    Public sAutoUpdateURL As String = ""
    Public sTemp As String
    ''' <summary>
    ''' DebugLogger writes to PumperPalDebug.log in the user folder, and ValidateLogger writes to
    ''' Validate.txt there.
    ''' </summary>
    Public DebugLogger, ValidateLogger As FileLogger
    Public sLogFileSpec As String
    ''' <summary>
    ''' Created when the module is first used. Main shows it only when neither SkipSplash is passed
    ''' nor the code runs in the IDE, and the route-options path closes it.
    ''' </summary>
    Public Splash As frmSplash = New frmSplash
    ''' <summary>
    ''' Started at the same moment the splash is shown.
    ''' </summary>
    Public sw As Stopwatch = New Stopwatch
    Public bLoaded As Object = False
    Public sApp As String = "PumperPal"
    Public sHelpFileSpec As String
    Public r As DialogResult
    Public dtmDate1, dtmDate2, dtmDate3 As Date
    Public sConnString As String
    Public sDataFileSpec As String = ""
    Public sLicenseStatus As String = ""
    Public sTestDate As String
    Public sValidateLogFileSpec As String
    Public sMsg As String
    Public bSkipValidation As Boolean
    Public bOilRunCalcBbls As Boolean
    Public bOilRunRequireDetails As Boolean
    Public bOilRunCalcBblsWithAdj As Boolean
    Public bShowValidationMsg As Boolean
    Public sLastRoute As String
    Public sValidationMsgs As String = ""
    Public et As TimeSpan
    Public sDataFolder As String
    Public sFTPHostname As String
    Public sFTPUsername As String
    Public sFTPPassword As String
    Public sFTPInitialFolder As String
    Public iFTPPort As Integer
    Public bFTPPassive As Boolean
    Public bFTPSecure As Boolean
    Public sIniSection As String
    Public sFTPFolder, sReportFolder, sFTPSupportFolder, sFTPDataFolder As String
    Public sRetrieveRouteFileSpec As String
    Public sRouteFileSpec As String
    Public sWhereClause As String
    Public dtmNow As Date
    Public sErrorOrNoData As String = "(ProcessingStatus='E' OR ProcessingStatus='N')" ' do not recalc records that are (E)rror or (N)o Data
    ''' <summary>
    ''' Initialised to the current time when the module is first used, not when validation actually
    ''' runs.
    ''' </summary>
    Public dtmValidatedTime As Date = Now
    Public sValidationMsg As String
    Public bFTPBackup As Boolean
    Public iFTPBackupEveryNoDays As Integer
    Public sFTPBackupLast As String
    Public iBackupsToRetain As Integer
    Public sBackupFolder As String
    ''' <summary>
    ''' bIDE is set from IsIDE in Main. When it is True, the splash is skipped.
    ''' </summary>
    Public bIDE, bProd As Boolean
    Public sErrLine As String = "**************************************************"
    ''' <summary>
    ''' dtmBegDate, dtmEndDate and dtmReportMonth are Dates. dtmLastCalcTime starts at the time the
    ''' module is loaded, and sLastCalcPropertyNumber starts empty.
    ''' </summary>
    Public dtmBegDate, dtmEndDate, dtmReportMonth As Date, dtmLastCalcTime As Date = Now, sLastCalcPropertyNumber As String = ""
    Public bDebug, bDB As Boolean
    ''' <summary>
    ''' Set by the route-options dialog and read by ShowRouteOptions and by the end of Main, which
    ''' keeps the message loop running only for Create.
    ''' </summary>
    Public RouteLoadOption As RouteLoadOptions
    Public bTest As Boolean
    Public iMonthsDataToRetain As Integer
    Public sMonthsDataDateChecked As String
    Public bDBUpdate As Boolean
    Public bAutofillComments As Boolean = True
    Public bGridTotal As Boolean
    Public bTreatWithLeaseOilDailyNegative As Boolean
    Public sLicenseName, sLicenseKey As String
    Public sOS As String
    Public sAllUsersDocumentsFolder As String
    Public bShowBHPForSubPump
    Public sDowntimeType As String
    Public bCalcDisplacPrev, bCalcDisplacAvg As Boolean
    Public iCalcDisplacDaysPrev As Integer
    Public iDBVersion, iLookupVersion As Integer
    Public iEndDateOffset As Integer = 0
    Public bEquipSaveDatePrompt As Boolean
    Public dtmEquipDatePrev As Date
    Public bRequireValidation As Boolean
    Public bCalcMonthlyUsingEndingStock As Boolean
    Public sRequireValidationDate As String
    Public iGaugeSheetStartDay As Integer
    Public dtmWellPreviewDate As Date
    Public bOilRunRequireTransporter As Boolean
    Public bValidated As Boolean
    Public bPromptForReportSend As Boolean
    Public bUseOperatorForCompany As Boolean
    Public bReportAdvancedLeaseSelection As Boolean
    Public bCompressorAllowAutofill As Boolean
    Public bAllowPRStatusIfZeroProd As Boolean
    Public sBackupFileSpec As String
    Public dtmLastCalcDate As Date
    Public bSuppressDatePrompt As Boolean
    Public dtmPriorWaterMeterDate As Date
    Public bAllowCalcAvgWtrInjRate As Boolean
    Public bSuppressOilSalesInfo As Boolean

    ''' <summary>
    ''' Runs the startup sequence in a fixed order: folders and INI files, then loggers, then
    ''' command-line actions, then the single-instance check, then the licence, then settings and
    ''' dates, then auto-update and splash, then the database checks, and finally the message loop.
    ''' Each stage relies on fields that earlier stages filled. For example, sIniSection comes from
    ''' LastRoute and selects the per-company FTP and report keys.
    ''' </summary>
    Sub Main()
        Dim bAutoUpdate As Boolean
        Dim sDemoFileSpec As String
        Dim sCompany As String = ""
        Dim bSkipSplash As Boolean
        Dim i, iRows As Integer
        Dim alKeys, alValues As ArrayList
        Dim sKey, sAutoUpdateLastCheck As String

        ' Registers the extra DevExpress skins before any form is created, so forms can use them.
        DevExpress.UserSkins.BonusSkins.Register()

        sAutoUpdateLastCheck = ""
        sAppFolder = AppPath() ' application (EXE) path
        sAppFileSpec = Application.ExecutablePath

        ' All Users Documents Path (on Vista and greater)
        ' - C:\Users\Public\Documents\PumperPal
        Dim sAllUsersDocumentsPath As String = Util.AddBackSlash(AllUsersDocumentsPath)
        ' The user folder is built from this path and is the root for the Data, FTP and Backup
        ' subfolders, the INI files and the logs.
        sAllUsersDocumentsFolder = sAllUsersDocumentsPath & "PumperPal"

        ' Common App Data folder will not be writeable if not running under the Administrator role.. we need something that is.
        ' We will use the All Users Documents folder instead.
        sUserFolder = Util.AddBackSlash(sAllUsersDocumentsFolder)

        ' If user folder does not exist create it and copy the starter database to it.
        If Not FolderExists(sUserFolder) Then
            ' Runs only when the user folder is missing, so an existing install never gets the
            ' starter database copied over its data.
            bResult = CreateFolder(sUserFolder)
            bResult = CreateFolder(sUserFolder & "Data")
            bResult = CreateFolder(sUserFolder & "FTP")
            bResult = CreateFolder(sUserFolder & "Backup")

            ' copy founding database to the new user data folder
            sDemoFileSpec = sAppFolder & "Templates\DEMO_0001.sdf"
            ' When the starter database is missing from Templates, the folders are still created
            ' and the copy is skipped.
            If FileExists(sDemoFileSpec) Then
                CopyFile(sDemoFileSpec, sUserFolder & "Data\DEMO_0001.sdf", True, "")
            End If
        End If

        ' Copy PumperPal.ini to user folder if present in PumperPal 3 folder and PumperPal.ini not present.  This handles the
        ' scenario where the user only upgrades to PumperPal 4 and skips PumperPal 3.
        Dim sIniFileSpecPP4 As String = sUserFolder & "PumperPal.ini"
        ' Migration from an older install is tried only when no application INI exists yet. The
        ' two older locations are checked in order, and the first one found is copied.
        If Not FileExists(sIniFileSpecPP4) Then
            Dim sIniFileSpecPP3 As String = "c:\program files\pumperpal 3\PumperPal.ini"
            If FileExists(sIniFileSpecPP3) Then
                FileCopy(sIniFileSpecPP3, sIniFileSpecPP4)
            Else
                sIniFileSpecPP3 = "c:\program files (x86)\pumperpal 3\PumperPal.ini"
                If FileExists(sIniFileSpecPP3) Then
                    FileCopy(sIniFileSpecPP3, sIniFileSpecPP4)
                End If
            End If

        End If

        ' If no INI file was found or copied, the IniFile is still created on the new path, and
        ' the later reads then use their default values.
        AppIni = New IniFile(sIniFileSpecPP4)

        UserIni = New IniFile(sUserFolder & "PumperPalUser.ini")

        ' The debug log is deleted on every start, so it holds only the current run.
        sTemp = sUserFolder & "PumperPalDebug.log"
        DeleteFile(sTemp)
        DebugLogger = New FileLogger(sTemp)

        sValidateLogFileSpec = sUserFolder & "Validate.txt"
        ValidateLogger = New FileLogger(sValidateLogFileSpec)

        sHelpFileSpec = sAppFolder & "Help\WinPumperPal.chm"

        ' Check the command line for action parameters
        i = 0

        ' Each argument is split at its first '=' into a key and a value, and an argument without
        ' '=' gets an empty value. For example, RouteFileSpec=D:\r\a.sdf gives key RouteFileSpec
        ' and value D:\r\a.sdf, and a value may itself contain further '=' characters.
        alKeys = New ArrayList
        alValues = New ArrayList
        For Each sKey In My.Application.CommandLineArgs
            Dim iPos As Integer = sKey.IndexOf("=")
            If iPos < 0 Then
                alKeys.Add(sKey)
                alValues.Add("")
            Else
                alKeys.Add(sKey.Substring(0, iPos))
                alValues.Add(sKey.Substring(iPos + 1))
            End If
            i += 1
        Next
        ' The keys are handled in the order given on the command line. This matters because
        ' RouteFileSpec copies from sRetrieveRouteFileSpec, so RetrieveRouteFileSpec has to come
        ' earlier on the same command line.
        For i = 0 To alKeys.Count - 1
            Select Case alKeys(i).Trim
                ' Runs the updater with CheckForUpdate set before any other setting is loaded.
                Case "CheckForUpdates" ' used to update EXE and launch PumperPal
                    sAutoUpdateURL = AppIni.GetString("Settings", "AutoUpdateURL")
                    prvCheckForUpdates()
                Case "ChangeRoute"
                    WaitToClose()
                ' Waits for the other instance to exit and then renames the file named in
                ' LastRoute. RenameFile takes only the new file name, so LastRoute is rewritten as
                ' the old folder plus the new name.
                Case "ChangeRouteName"
                    WaitToClose()
                    Try
                        Dim sNewRouteName As String = CStr(alValues(i))
                        sLastRoute = UserIni.GetString("Settings", "LastRoute")
                        My.Computer.FileSystem.RenameFile(sLastRoute, sNewRouteName)
                        UserIni.WriteString("Settings", "LastRoute", GetFolder(sLastRoute) & sNewRouteName)
                    Catch ex As Exception
                        ErrMsg(ex.Message, sApp)
                    End Try

                Case "RetrieveRouteFileSpec" ' used to update attachment file spec
                    sRetrieveRouteFileSpec = CStr(alValues(i))

                ' Waits for the running instance to close so the route file is free, then copies
                ' the downloaded route over the target. LastRoute is updated only if that copy
                ' succeeds.
                Case "RouteFileSpec" ' used to update LastRoute value in PumperPalUser.ini
                    WaitToClose()
                    sRouteFileSpec = CStr(alValues(i))
                    ' Writes only when bDebug is set, and Main reads that setting from the INI
                    ' later, after the arguments have been handled.
                    d(sRetrieveRouteFileSpec)
                    d(sRouteFileSpec)
                    Dim sMsg As String = ""
                    bResult = CopyFile(sRetrieveRouteFileSpec, sRouteFileSpec, True, sMsg)
                    If Not bResult Then
                        ErrMsg("Retrieve Route failed.  Copy of downloaded route failed." & vbNewLine & sMsg, sApp)
                    Else
                        UserIni.WriteString("Settings", "LastRoute", sRouteFileSpec)
                    End If

                ' SkipSplash also turns off the single-instance check below and the auto-update
                ' check.
                Case "SkipSplash" ' used to not display splash
                    bSkipSplash = True

                Case Else
            End Select
        Next

        ' End terminates the process at once, without running any further startup code.
        If AlreadyRunning() And Not bSkipSplash And Not bTest Then
            ErrMsg("PumperPal is already running.  Only one instance of this application is allowed.", sApp)
            End
        End If

        ' The licence is checked on every start, restarts with arguments too, before any setting
        ' is read or window shown: the name and key that Register saved are checked again, and an
        ' exit chosen in the check ends the start here. The check runs on the dialog's default
        ' instance, which Change Registration shows.
        sLicenseName = UserIni.GetString("Settings", "LicenseName")
        sLicenseKey = UserIni.GetString("Settings", "LicenseKey")
        Dim dfrmRegister As Register_Trial = My.Forms.Register_Trial
        dfrmRegister.CheckRegistration()
        If dfrmRegister.bExit Then Exit Sub

        sAutoUpdateURL = AppIni.GetString("Settings", "AutoUpdateURL")

        ' iRows here holds the auto-update interval in days, with a default of 7, and is handed to
        ' the updater below.
        iRows = AppIni.GetInteger("Settings", "AutoUpdateEveryNoDays", 7)
        bAutoUpdate = AppIni.GetBoolean("Settings", "AutoUpdate")
        bOilRunCalcBbls = AppIni.GetBoolean("Settings", "OilRunCalcBbls")
        bOilRunRequireDetails = AppIni.GetBoolean("Settings", "OilRunRequireDetails")
        bOilRunCalcBblsWithAdj = AppIni.GetBoolean("Settings", "OilRunCalcBblsWithAdj", True)
        bShowValidationMsg = AppIni.GetBoolean("Settings", "ShowValidationMsg", True)
        bFTPBackup = AppIni.GetBoolean("Settings", "FTPBackup", True)
        iFTPBackupEveryNoDays = AppIni.GetInteger("Settings", "FTPBackupEveryNoDays", 7)
        iBackupsToRetain = AppIni.GetInteger("Settings", "BackupsToRetain", 30)
        bDebug = AppIni.GetBoolean("Settings", "Debug")
        bPromptForReportSend = AppIni.GetBoolean("Settings", "PromptForReportSend")
        bTreatWithLeaseOilDailyNegative = AppIni.GetBoolean("Settings", "TreatWithLeaseOilDailyNegative", True)
        iMonthsDataToRetain = AppIni.GetInteger("Settings", "MonthsDataToRetain", 12)
        sDowntimeType = AppIni.GetString("Settings", "DowntimeType")
        ' Only the first character of DowntimeType is kept, in upper case. For example, "hours"
        ' becomes "H".
        If sDowntimeType.Length > 0 Then
            sDowntimeType = UCase(Microsoft.VisualBasic.Left(sDowntimeType, 1))
        End If
        bEquipSaveDatePrompt = AppIni.GetBoolean("Settings", "EquipSaveDatePrompt")
        sRequireValidationDate = AppIni.GetString("Settings", "RequireValidationDate")
        bCalcMonthlyUsingEndingStock = AppIni.GetBoolean("Settings", "CalcMonthlyUsingEndingStock")
        iGaugeSheetStartDay = AppIni.GetInteger("Settings", "GaugeSheetStartDay", 1)
        bOilRunRequireTransporter = AppIni.GetBoolean("Settings", "OilRunRequireTransporter", False)
        bCompressorAllowAutofill = AppIni.GetBoolean("Settings", "CompressorAllowAutofill", False)
        bAllowPRStatusIfZeroProd = AppIni.GetBoolean("Settings", "AllowPRStatusIfZeroProd", False)
        bCalcDisplacPrev = AppIni.GetBoolean("Settings", "CalcDisplacPrev", False)
        bCalcDisplacAvg = AppIni.GetBoolean("Settings", "CalcDisplacAvg", False)
        iCalcDisplacDaysPrev = AppIni.GetInteger("Settings", "CalcDisplacDaysPrev", 10)
        iEndDateOffset = AppIni.GetInteger("Settings", "EndDateOffset", 0)

        sTestDate = UserIni.GetString("Settings", "TestDate")
        sLastRoute = UserIni.GetString("Settings", "LastRoute")
        ' The company section name is the route file name without its extension, minus the last
        ' five characters, in upper case. For example, DEMO_0001.sdf gives section DEMO. The FTP
        ' and report keys below are read from that section.
        sIniSection = UCase(GetCompanyName(sLastRoute))

        sFTPHostname = UserIni.GetString(sIniSection, "FTPHostName")
        sFTPUsername = UserIni.GetString(sIniSection, "FTPUsername")
        sFTPPassword = UserIni.GetString(sIniSection, "FTPPassword")
        sFTPDataFolder = UserIni.GetString(sIniSection, "FTPDataFolder")
        sFTPSupportFolder = UserIni.GetString(sIniSection, "FTPSupportFolder")
        ' When the key is missing, the FTP port falls back to 21.
        iFTPPort = UserIni.GetInteger(sIniSection, "FTPPort", 21)
        bFTPPassive = UserIni.GetBoolean(sIniSection, "FTPPassive")
        bFTPSecure = UserIni.GetBoolean(sIniSection, "FTPSecure")

        sAutoUpdateLastCheck = UserIni.GetString("Settings", "AutoUpdateLastCheck")
        sFTPBackupLast = UserIni.GetString("Settings", "FTPBackupLast")
        ' The default is a fixed past date, so the first monthly retention check runs when the key
        ' is missing.
        sMonthsDataDateChecked = UserIni.GetString("Settings", "MonthsDataDateChecked", "12/1/2009")
        bGridTotal = UserIni.GetBoolean("Settings", "GridTotal", True)
        bShowBHPForSubPump = UserIni.GetBoolean("Settings", "ShowBHPForSubPump", False)

        ' provide the ability to change the field used for Company in reports.  Default is the first 7-8 chars of the current DB name.
        ' Locate by Operator instead.
        bUseOperatorForCompany = UserIni.GetBoolean(sIniSection, "UseOperatorForCompany", False)
        bReportAdvancedLeaseSelection = UserIni.GetBoolean(sIniSection, "ReportAdvancedLeaseSelection", False)
        bAllowCalcAvgWtrInjRate = UserIni.GetBoolean(sIniSection, "AllowCalcAvgWtrInjRate", False)
        bSuppressOilSalesInfo = UserIni.GetBoolean(sIniSection, "SuppressOilSalesInfo", False)

        ' Reports are read from the program folder, while the FTP, data and backup folders sit
        ' under the writable user folder.
        sReportFolder = sAppFolder & "Reports\"
        sFTPFolder = sUserFolder & "FTP\"
        sDataFolder = sUserFolder & "Data\"
        sBackupFolder = sUserFolder & "Backup\"

        ' With no saved route, the user is offered the demo database. If they decline, sLastRoute
        ' stays empty and the database checks below lead to the route-options dialog.
        If sLastRoute.Trim = "" Then
            r = YesNoQuestionMsg("Want to load Demo database?", "")
            If r = Windows.Forms.DialogResult.Yes Then
                sLastRoute = sDataFolder & "DEMO_0001.sdf"
                UserIni.WriteString("Settings", "LastRoute", sLastRoute)
                InfoMsg("The current day for the Demo database has been set to '8/5/09' for data viewing", sApp)
            End If
        End If
        ' Any route whose file name is the demo database gets the fixed demo test date, whatever
        ' TestDate holds in the user INI.
        If GetFileName(sLastRoute) = "DEMO_0001.sdf" Then
            sTestDate = "8/5/09"
        End If

        ' A parsable TestDate replaces today's date in dtmNow for the whole run. Otherwise dtmNow
        ' is today's date with no time part.
        If IsDate(sTestDate) Then
            dtmNow = CDate(sTestDate)
        Else
            dtmNow = Now.Date
        End If

        ' The offset is made positive and then subtracted. For example, an EndDateOffset of -3 or
        ' 3 both move dtmNow back three days.
        If iEndDateOffset < 0 Then iEndDateOffset = -iEndDateOffset
        If iEndDateOffset > 0 Then dtmNow = DateAdd(DateInterval.Day, -iEndDateOffset, dtmNow)

        bIDE = IsIDE()
        If Not bSkipSplash Then
            ' The startup update check receives the interval in days and the last check date taken
            ' from the user INI.
            If bAutoUpdate Then
                Dim upd As New AppUpdate()
                upd.Title = "Updating PumperPal"
                upd.URL = sAutoUpdateURL
                upd.UpdateEveryNoDays = iRows
                upd.UpdateLastCheck = sAutoUpdateLastCheck
                upd.Check()
            End If
            If Not bIDE Then
                Splash.Title = "PumperPal"
                Splash.SubTitle1 = "Field Data Collection and Reporting System"
                Splash.SubTitle2 = "Application for the management and reporting of production operations"
                Splash.Copyright_ = "Sample Software Co. Copyright @ 1997-2020"
                Splash.Show()
                sw.Start()
            End If
        End If

        ' One company section turns off comment autofill. Every other section keeps the True
        ' default.
        sCompany = sIniSection
        Select Case sCompany
            Case "ALDATO"
                bAutofillComments = False
        End Select

        ' Under Option Strict Off, a non-zero length converts to True, so bDB means that a route
        ' path is set.
        If sLastRoute.Length Then
            bDB = True
        End If
        
        ' Validation is required when no date is set or the date does not parse. It is waived only
        ' while dtmNow is before a valid RequireValidationDate.
        If sRequireValidationDate = "" Then
            bRequireValidation = True
        ElseIf IsDate(sRequireValidationDate) Then
            dtmDate3 = CDate(sRequireValidationDate)
            If dtmNow < dtmDate3 Then
                bRequireValidation = False
            Else
                bRequireValidation = True
            End If
        Else
            bRequireValidation = True
        End If

        ' check database for required updates
        sConnString = "Data Source=" & sLastRoute
        sDataFileSpec = sLastRoute
        d(sConnString)
        ' CheckLookup runs only after CheckDB succeeds. When either check fails, the route-options
        ' branch below is taken instead of the normal start.
        bResult = CheckDB(sConnString)
        If bResult Then
            bResult = CheckLookup(sConnString)
        End If
        If bResult Then
            ' The retention check is skipped when no route path is set, because the connection
            ' string is then just "Data Source=".
            If sConnString <> "Data Source=" Then CheckMonthsDataToRetain(False)
            Try
                ' Application.Run is given no form, so the loop keeps running after the main
                ' window closes and ends only when Application.Exit is called.
                WinPumperPal.Show()
                Application.Run()
            Catch ex As Exception
                ' An exception that escapes the message loop is handled by taking a backup of the
                ' current data file and attaching it to a support email.
                ErrMsg("An Unhandled Exception occurred in PumperPal. An email will be created with a backup of the data file.  Please send the email and contact technical support for further assistance. Sorry for the inconvenience.")
                sMsg = FormatException("Unhandled Exception occurred in PumperPal", ex)
                WinPumperPal.prvBackup(sDataFileSpec, sBackupFolder, True, sBackupFileSpec, iBackupsToRetain)
                SendEmail("Unhandled Exception occurred in PumperPal", sMsg, sBackupFileSpec)
            End Try
        Else
            ' open startup dialog to choose an action
            Splash.Close()
            ' ShowRouteOptions may run Change Route or Retrieve Route before the main window is
            ' shown.
            ShowRouteOptions()
            WinPumperPal.Show()
            ' A route that Create Route made in the window's Load is worked in at once; any
            ' other choice ends this start.
            If RouteLoadOption = RouteLoadOptions.Create AndAlso FileExists(sLastRoute) Then
                Application.Run()
            Else
                Application.Exit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Offers to delete daily rows older than the retention period, at most once per calendar month
    ''' of dtmNow unless bRollOff forces it. The database is backed up before anything is removed,
    ''' and the date of the check is stored in the user INI. If the roll-off fails, the log and the
    ''' backup are emailed and the backup is restored.
    ''' </summary>
    Sub CheckMonthsDataToRetain(ByVal bRollOff As Object)
        Try
            Dim dtmDateChecked As Date
            Dim sErrMsg As String = ""
            Dim iMonth, iMonthPrev As Integer

            ' Only the month numbers of dtmNow and the last check date are compared. An unparsable
            ' stored date gives 0, which never matches a real month, so the check runs.
            iMonth = Month(dtmNow)
            If IsDate(sMonthsDataDateChecked) Then
                dtmDateChecked = CDate(sMonthsDataDateChecked)
                iMonthPrev = Month(dtmDateChecked)
            Else
                iMonthPrev = 0
            End If
            ' The cutoff is taken from the last day of the previous month, moved back by months
            ' times 30.5 plus months days, and then moved to the end of that month. For example,
            ' 12 months gives 366 + 12 = 378 days back. Rows with a Date before that cutoff are
            ' the ones to roll off.
            If iMonth <> iMonthPrev Or bRollOff Then
                ' ask user to roll off date from database
                Dim dtmDateDataToKeep As Date = Util.GetEndOfMonth(DateAdd(DateInterval.Day, -iMonthsDataToRetain * 30.5 - iMonthsDataToRetain, Util.GetPrevDay(Util.GetBeginOfMonth(dtmNow))))

                ' look for rows to delete.  if none exist then do not prompt
                Dim sdb As New SqlDBCE(sConnString)
                ' With ThrowErrors set, a failed query reaches the outer Catch and no user prompt
                ' is shown.
                sdb.ThrowErrors = True
                sdb.OpenConnection()
                Dim dt As DataTable = sdb.ExecuteDt("Select * from Daily where [Date]<" & Util.Sd2(dtmDateDataToKeep))
                sdb.CloseConnection()

                ' If no rows are older than the cutoff, the month is recorded without prompting
                ' the user, so the check does not repeat until the month changes.
                If dt.Rows.Count > 0 Then
                    InfoMsg("Preparing to roll off data prior to " & Util.Sd(dtmDateDataToKeep) & " to reduce the size of the database")
                    Dim sBackupFileSpec As String = ""

                    ' backup database prior to roll off
                    Dim sdbFile As String = ""
                    ' The database path is taken as the text after the first '=' in the connection
                    ' string.
                    Dim aParts() As String = sConnString.Split("="c)
                    sdbFile = aParts(1).Trim
                    ' This local sBackupFileSpec hides the module field of the same name. It is
                    ' the value handed to prvBackup, and later it is both the email attachment and
                    ' the source for the restore.
                    bResult = WinPumperPal.prvBackup(sdbFile, sBackupFolder, True, sBackupFileSpec, iBackupsToRetain)
                    If bResult Then
                        Dim dfrm As New dfrmRollOffData
                        dfrm.m_dtmDateDataToKeep = dtmDateDataToKeep
                        dfrm.m_sDataFileSpec = sdbFile
                        ' The dialog performs the deletion itself and reports success through
                        ' m_bResult.
                        dfrm.ShowDialog()
                        If dfrm.m_bResult Then
                            ' if successful, update IniFile
                            InfoMsg("Data rolled off successfully")
                            UserIni.WriteString("Settings", "MonthsDataDateChecked", Util.Sd(dtmNow))
                        Else
                            ' if failed, send log file contents in email with the backup attached; restore data db
                            ErrMsg("The data roll off routine failed. An email will be created.  Please send the email and contact technical support for further assistance. The original database will be restored for you to continue working.")
                            ' The roll-off dialog's log in the user folder becomes the email body.
                            ' After that, sErrMsg is reused to receive any message from the
                            ' restore.
                            Dim sLogFileSpec As String = sUserFolder & "RollOffData.log"
                            sErrMsg = GetFileContents(sLogFileSpec, "")
                            SendEmail("PumperPal database roll off failed", sErrMsg, sBackupFileSpec)
                            ' This local bResult hides the module field. An empty Then branch
                            ' means nothing more happens after a successful restore.
                            Dim bResult As Boolean = WinPumperPal.prvRestore(sBackupFileSpec, sDataFolder, sErrMsg)
                            If bResult Then
                            Else
                                ' if restore fails, display to user and send in email.
                                ErrMsg(sErrMsg)
                                SendEmail("PumperPal database restore failed after roll off failed", sErrMsg, "")
                            End If
                        End If
                    Else
                        ErrMsg("CheckMonthsDataToRetain failed. Database could not be backed up prior to roll off")
                    End If
                Else
                    ' no data found to roll off; update IniFile to indicate that check performed
                    UserIni.WriteString("Settings", "MonthsDataDateChecked", Util.Sd(dtmNow))
                End If
            End If
        Catch ex As Exception
            ErrMsg("CheckMonthsDataToRetain failed. " & ex.Message)
        End Try
    End Sub
    
    ''' <summary>
    ''' Opens a pre-addressed support message for the user to send, rather than sending it silently.
    ''' Errors in building or showing the message are reported and not rethrown.
    ''' </summary>
    Sub SendEmail(ByVal Subject As String, ByVal Body As String, ByVal AttachmentFileSpec As String)
        Try
            Dim mm As New SendFileTo.MAPI()
            mm.AddRecipientTo("support@vendor.example")
            ' An empty or all-blank path means no attachment is added.
            If AttachmentFileSpec.Trim.Length > 0 Then mm.AddAttachment(AttachmentFileSpec)
            ' An empty body is replaced with text that points to the attachment.
            If Body.Trim.Length = 0 Then Body = "see attachment"
            mm.SendMailPopup(Subject, Body)
        Catch ex As Exception
            ErrMsg("SendEmail failed. " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the route database can be used: it exists, it opens, and its Lookup tables
    ''' are at least as new as the newest LookupV&lt;n&gt;.csv template. A missing database hands
    ''' control to ShowRouteOptions and returns that dialog's result. A newer template causes a
    ''' backup and a full reload of Lookup and Lookup2, and the new version is then stored in
    ''' Settings.
    ''' </summary>
    Function CheckLookup(ByVal sConnString As String) As Boolean
        Dim sdb As New SqlDBCE(sConnString)
        Dim sSql, sMsg As String
        Dim sSqlDB, sRoutePrev, sMsgPrev As String
        Dim bArchiveAndClear As Boolean
        Dim j As Integer
        Dim sBackupFileSpec As String
        sMsgPrev = ""
        sRoutePrev = ""
        bArchiveAndClear = False
        j = 0
        sBackupFileSpec = ""
        Try
            Dim bDBExists As Boolean
            ' The path is taken as the text after the first '='. For example, "Data
            ' Source=D:\a.sdf" gives D:\a.sdf, and "Data Source=" gives an empty path, which
            ' counts as no database without showing an error.
            Dim aParts() As String = sConnString.Split("="c)
            sSqlDB = ""
            If aParts.Length > 1 Then
                sSqlDB = aParts(1).Trim
                If sSqlDB.Trim <> "" Then
                    bDBExists = FileExists(aParts(1))
                Else
                    bDBExists = False
                End If
            Else
                bDBExists = False
            End If
            If Not bDBExists Then
                If sSqlDB <> "" Then
                    ErrMsg("The database '" & sSqlDB & "' does not exist.")
                End If
                Return ShowRouteOptions()
            End If
            sdb.OpenConnection()
            ' When Settings has no rows, iDBVersion and iLookupVersion keep their current values,
            ' which are 0 at startup, so any template counts as newer.
            Dim dtSettings As DataTable = sdb.ExecuteDt("Select * from Settings")
            If dtSettings Is Nothing Then
                iDBVersion = 0
            ElseIf dtSettings.Rows.Count > 0 Then
                iDBVersion = MNInt(dtSettings.Rows(0).Item("DatabaseVersion"))
                Try
                    ' A database without a LookupVersion column is treated as version 0.
                    iLookupVersion = MNInt(dtSettings.Rows(0).Item("LookupVersion"))
                Catch ex As Exception
                    iLookupVersion = 0
                End Try
            End If

            ' compare LookupCSV file with Lookup table.  If Lookup table is an older version then update from CSV file
            sMsg = ""
            Dim vbErr As Boolean = False
            Dim sLookupFile As String
            Dim aFiles() As String = Util.GetFiles(sAppFolder & "Templates\", "LookupV*.csv")
            Dim iVersion As Integer
            If aFiles.Length > 0 Then
                ' Sorted by version number, so LookupV10 comes after LookupV9.
                Array.Sort(aFiles.Select(Function(f) CInt(Util.GetFileNameWithoutExtension(f).Substring(7))).ToArray, aFiles)
                ' The seven characters of "LookupV" are skipped and the rest is read as the
                ' version number. For example, LookupV9.csv and LookupV10.csv give keys 9 and 10,
                ' so LookupV10 ends up last and is chosen.
                sLookupFile = aFiles(aFiles.Length - 1)
                iVersion = CInt(Util.GetFileNameWithoutExtension(sLookupFile).Substring(7))
                ' Nothing is changed when the stored version is equal to or newer than the newest
                ' template.
                If iVersion > iLookupVersion Then
                    Try
                        InfoMsg("A new lookup table is going to be loaded to update the database. Press enter to continue.")
                        ' The backup is taken before the tables are cleared, so it becomes the
                        ' attachment if the update fails.
                        WinPumperPal.prvBackup(sSqlDB, sBackupFolder, True, sBackupFileSpec, iBackupsToRetain)
                        Dim csvr As New CSVReader(sLookupFile)
                        Dim dtLookup As DataTable = csvr.ReadFile("Lookup", sMsg)

                        ' file has been read in without errors; update Lookup and Lookup2 tables with new info
                        If sMsg.Trim.Length > 0 Then
                            ' Any message from the CSV reader stops the update before either table
                            ' is cleared.
                            sMsgPrev = "Error loading Lookup CSV file '" & sLookupFile & "'. " & sMsg
                            ErrMsg(sMsgPrev)
                            vbErr = True
                        End If
                        If vbErr = False Then
                            ' Both tables are emptied first, so the reload replaces their contents
                            ' instead of merging with them. Lookup2 is cleared only when that
                            ' table exists.
                            Try
                                ' delete entire Lookup table in database and read in from CSV file
                                sdb.ExecuteNonQuery("DELETE FROM Lookup", True)
                                If sdb.TableExists("Lookup2") Then
                                    sdb.ExecuteNonQuery("DELETE FROM Lookup2", True)
                                End If
                                ' A False result here leaves the tables cleared and unfilled. The
                                ' error path below then emails the backup and returns False.
                                bArchiveAndClear = UpdateLookupTable(dtLookup, sMsgPrev)
                                If bArchiveAndClear Then
                                    InfoMsg("Lookup table successfully updated to version " & iVersion.ToString.Trim)
                                    ' update iLookupVersion after successful update
                                    sSql = "SELECT COUNT(*) FROM Settings"
                                    ' When Settings has no row, a new row is inserted that holds
                                    ' only LookupVersion. Otherwise every Settings row gets the
                                    ' new version.
                                    Dim iRows As Integer = MNInt(sdb.ExecuteScalar(sSql))
                                    If iRows = 0 Then
                                        sdb.ExecuteNonQuery("INSERT INTO [Settings] (LookupVersion) VALUES (" & iVersion.ToString.Trim & ");", True)
                                    Else
                                        sdb.ExecuteNonQuery("UPDATE Settings SET LookupVersion = " & iVersion.ToString.Trim, True)
                                    End If
                                Else
                                    vbErr = True
                                End If
                            Catch ex As Exception
                                sMsgPrev = ex.Message
                                ErrMsg(sMsgPrev)
                                vbErr = True
                            End Try
                        End If
                        sdb.CloseConnection()
                        ' Returning False makes Main show the route options instead of the main
                        ' window, so the user cannot continue with a half-updated table.
                        If vbErr Then
                            ErrMsg("The lookup table update failed.  An email will be created.  Please send the email and contact technical support for further assistance.  You will not be able to continue until the update is successful.")
                            SendEmail("PumperPal lookup table update failed", sMsgPrev, sBackupFileSpec)
                            Return False
                        End If
                    Catch ex As Exception
                        ErrMsg("Error loading Lookup CSV file '" & sLookupFile & "'.", ex.Message)
                        Return False
                    End Try
                End If
            End If
        Catch ex As SqlServerCe.SqlCeException
            ' A SQL CE error raised when opening or reading the database lands here. If the user
            ' agrees, the data file is backed up and emailed.
            ErrMsg(sdb.FormatSqlCEException("Could not connect to database", ex))
            r = YesNoQuestionMsg("Want to send email to technical support?", "")
            If r = DialogResult.Yes Then
                WinPumperPal.prvBackup(sDataFileSpec, sBackupFolder, True, sBackupFileSpec, iBackupsToRetain)
                SendEmail("Could not connect to database", "", sBackupFileSpec)
            End If
            Return False
        Catch ex As Exception
            ErrMsg("CheckLookup failed. " & ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Shows the route-options dialog and carries out the chosen action. It returns True for OK
    ''' with a known option, False for OK with an unknown option or for Cancel, and the default
    ''' False for any other dialog result.
    ''' </summary>
    Function ShowRouteOptions() As Boolean
        Dim dfrm As New dfrmRouteOptions
        r = dfrm.ShowDialog()
        Select Case r
            Case Windows.Forms.DialogResult.OK
                ' Change Route
                Select Case RouteLoadOption
                    Case RouteLoadOptions.Change
                        ChangeRoute()
                    Case RouteLoadOptions.Retrieve
                        RetrieveRoute()
                    ' Skipping the route still counts as success. Create is done by the main
                    ' window's Load (prvCreateRoute).
                    Case RouteLoadOptions.Normal, RouteLoadOptions.Create
                    Case Else
                        Return False
                End Select
                Return True
            Case Windows.Forms.DialogResult.Cancel
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Splits the rows read from the CSV between the Lookup and Lookup2 tables and writes them
    ''' through typed table adapters that use the current sConnString. The first row whose
    ''' LookupCode is LOOKUP2, ignoring case and spaces, acts as a divider and is itself dropped.
    ''' For example, rows A, B, LOOKUP2, C, D put A and B into Lookup and C and D into Lookup2. The
    ''' method returns False with the message in sErrMsg on any error.
    ''' </summary>
    Function UpdateLookupTable(ByVal dt As DataTable, ByRef sErrMsg As String) As Boolean
        Try
            Dim drLookup As DSWinPumperPal.LookupRow
            Dim drLookup2 As DSWinPumperPal.Lookup2Row
            Dim dt1 As DSWinPumperPal.LookupDataTable = New DSWinPumperPal.LookupDataTable
            Dim dt1a As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.LookupTableAdapter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.LookupTableAdapter
            Dim dt2 As DSWinPumperPal.Lookup2DataTable = New DSWinPumperPal.Lookup2DataTable
            Dim dt2a As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.Lookup2TableAdapter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.Lookup2TableAdapter
            ' Both adapters are pointed at the module-level sConnString, not at a parameter, so
            ' the tables that get written are those of the current route.
            dt1a.Connection.ConnectionString = sConnString
            dt2a.Connection.ConnectionString = sConnString

            Dim sTable As String = "Lookup"
            Dim bSkipRow As Boolean = True
            For Each dr As DataRow In dt.Rows
                ' Once the divider is seen, sTable stays Lookup2 for every later row. A later row
                ' that also has the code LOOKUP2 is added to Lookup2 as data.
                If UCase(Trim(Util.MNStr(dr.Item("LookupCode")))) = "LOOKUP2" Then
                    sTable = "Lookup2"
                End If
                Select Case sTable
                    Case "Lookup"
                        drLookup = dt1.NewLookupRow
                        drLookup.Item("LookupCode") = dr.Item("LookupCode")
                        drLookup.Item("LookupType") = dr.Item("LookupType")
                        drLookup.Item("Description") = dr.Item("Description")
                        drLookup.Item("LookupOrder") = dr.Item("LookupOrder")
                        drLookup.Item("IsActive") = dr.Item("IsActive")
                        dt1.AddLookupRow(drLookup)
                    Case "Lookup2"
                        If bSkipRow Then
                            bSkipRow = False
                        Else
                            drLookup2 = dt2.NewLookup2Row
                            drLookup2.Item("LookupCode") = dr.Item("LookupCode")
                            drLookup2.Item("LookupType") = dr.Item("LookupType")
                            drLookup2.Item("Description") = dr.Item("Description")
                            drLookup2.Item("LookupOrder") = dr.Item("LookupOrder")
                            drLookup2.Item("IsActive") = dr.Item("IsActive")
                            dt2.AddLookup2Row(drLookup2)
                        End If
                End Select
            Next
            ' Lookup is written first. If writing Lookup2 then fails, Lookup keeps its new rows
            ' while the method returns False.
            dt1a.Update(dt1)
            ' Lookup2 is written only when the CSV contained the divider row.
            If sTable = "Lookup2" Then
                dt2a.Update(dt2)
            End If
            Return True
        Catch ex As Exception
            ErrMsg(ex.Message)
            sErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Gives another running instance time to exit before a restart action touches the route file.
    ''' It checks up to five times with Sleep(2000) between checks and warns the user if the
    ''' instance is still running after that, but the caller continues either way.
    ''' </summary>
    Sub WaitToClose()
        If AlreadyRunning() Then
            Dim bNoLongerRunning As Boolean
            Dim j As Integer = 0
            Do
                Sleep(2000)
                j += 1
                bNoLongerRunning = Not AlreadyRunning()
                If bNoLongerRunning Then Exit Do
            Loop Until j = 5
            If Not bNoLongerRunning Then
                ErrMsg("PumperPal is required to shut down in order to complete the operation. If this message persists it is recommended that the computer be rebooted.", sApp)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the extension and then the last five characters, which is the route suffix. For
    ''' example, DEMO_0001 gives DEMO. A name of five characters or fewer gives an empty string.
    ''' </summary>
    Function GetCompanyName(ByVal FileSpec As String) As String
        FileSpec = GetFileNameWithoutExtension(FileSpec)
        If Len(FileSpec) > 5 Then
            Return Mid(FileSpec, 1, Len(FileSpec) - 5)
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Writes to the debug log only when bDebug is set, so calls made before Main reads the Debug
    ''' setting write nothing.
    ''' </summary>
    Sub d(ByVal msg As String)
        If bDebug Then
            DebugLogger.AddText(msg)
        End If
    End Sub

    ''' <summary>
    ''' Writes to the debugger's output whatever the Debug setting is.
    ''' </summary>
    Sub d2(ByVal msg As String)
        Debug.Print(msg)
    End Sub

    Sub v(ByVal msg As String)
        ' Messages accumulate in sValidationMsgs for the whole run and are never cleared here.
        sValidationMsgs += msg & vbNewLine
    End Sub

    ''' <summary>
    ''' Sends the current route by FTP when enough days have passed, then trims the local zip
    ''' backups for this route to BackupsToRetain. The company part is the route name minus its last
    ''' five characters, and the database part is its last four characters. For example, DEMO_0001
    ''' gives the pattern DEMO*0001*.zip. The method returns False only if a step inside the Try
    ''' fails.
    ''' </summary>
    Function FTPBackup(Optional ByVal BackupsToRetain As Integer = 0) As Boolean
        Dim sCompanyAndDB As String = GetFileNameWithoutExtension(sLastRoute)
        Dim sCompany As String = Mid(sCompanyAndDB, 1, sCompanyAndDB.Length - 5)
        Dim sDB As String = Mid(sCompanyAndDB, sCompanyAndDB.Length - 3)
        Try
            d(iFTPBackupEveryNoDays.ToString)
            sFTPBackupLast = UserIni.GetString("Settings", "FTPBackupLast")
            Dim datFTPBackupLast As Date
            Dim iNewDays As Integer
            ' The elapsed days are measured from dtmNow, which may be the test date or a date
            ' moved back by the end date offset.
            If (Date.TryParse(sFTPBackupLast, datFTPBackupLast)) Then
                Dim dtp As TimeSpan = dtmNow.Subtract(datFTPBackupLast)
                iNewDays = dtp.Days
            Else
                iNewDays = 90 ' if ini file does not contain a value then initiate an FTP backup (if backups are being performed)
            End If
            ' An interval of 0 sends on every call. For example, with an interval of 7 days, a
            ' last backup 5 days ago gives 5, so nothing is sent.
            If iNewDays >= iFTPBackupEveryNoDays Or iFTPBackupEveryNoDays = 0 Then
                bResult = WinPumperPal.prvSendRoute()
                If bResult Then
                    ' The last-backup date is stored from the real clock, not from dtmNow, and
                    ' only after a successful send.
                    UserIni.WriteString("Settings", "FTPBackupLast", Now.ToString("MM/dd/yyyy"))
                End If
            End If
            ' The default of 0 skips the trimming altogether.
            If BackupsToRetain > 0 Then
                Dim aFiles() As String = Util.GetFiles(sBackupFolder, sCompany & "*" & sDB & "*.zip")
                If aFiles.Length > 0 Then
                    ' After sorting, the first names in sort order are deleted until
                    ' BackupsToRetain remain. For example, 33 files with 30 to keep deletes the
                    ' first 3.
                    Array.Sort(aFiles)
                    Dim iRowsToDelete As Integer = aFiles.Length - BackupsToRetain
                    If iRowsToDelete > 0 Then
                        For i As Integer = 0 To iRowsToDelete - 1
                            Util.DeleteFile(aFiles(i))
                        Next
                    End If
                End If
            End If

            Return True
        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns True when the table has at least one row for the given property number on the given
    ''' date. The table name has ']' doubled and the property number has quotes doubled before they
    ''' are put into the SQL, and the date is written as MM/dd/yyyy.
    ''' </summary>
    Function prvCheckExisting(ByVal sTable As String, ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal sConnString As String) As Boolean
        Dim iRows As Integer
        Dim sdb As SqlDBCE
        Dim sSql As String
        Try
            sdb = New SqlDBCE(sConnString)
            sSql = "SELECT COUNT(*) FROM [" & Replace(sTable, "]", "]]") & "] WHERE (PropertyNumber='" & Replace(sPropertyNumber, "'", "''") & "' AND [Date]='" & dtmDate.ToString("MM/dd/yyyy") & "')"
            iRows = MNInt(sdb.ExecuteScalar(sSql))
            If iRows > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
        End Try
    End Function

    Private Sub ChangeRoute()
        Dim dfrm As New dfrmChangeRoute
        ' The dialog opens in the folder of the current database, or in the user Data folder when
        ' no database is set.
        If String.IsNullOrEmpty(sDataFileSpec) Then
            dfrm.DatabaseFolder = sDataFolder
        Else
            dfrm.DatabaseFolder = IO.Path.GetDirectoryName(sDataFileSpec)
        End If
        dfrm.CurrentDatabase = sDataFileSpec
        dfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The dialog is given the current database path so the retrieved route can be related to it.
    ''' </summary>
    Sub RetrieveRoute()
        Dim dfrm As New dfrmRetrieveRoute
        dfrm.DatabaseFileSpec = sDataFileSpec
        dfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs the updater with CheckForUpdate set. Unlike the startup check, it passes no interval
    ''' and no last-check date.
    ''' </summary>
    Sub prvCheckForUpdates()
        Dim upd As New AppUpdate()
        upd.Title = "Updating PumperPal"
        upd.CheckForUpdate = True
        upd.URL = sAutoUpdateURL
        upd.Check()
    End Sub
End Module
