Imports System.IO
Imports System.Text.RegularExpressions
Imports WinPumperPal_DataAccessPkg
Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_bsDailySummary As System.Windows.Forms.BindingSource
    Friend WithEvents lblWater As System.Windows.Forms.Label
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents lblOil As System.Windows.Forms.Label
    Friend WithEvents lblValidation As System.Windows.Forms.Label
    Friend WithEvents [Type] As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CalcMethod As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Use As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TankStrap As System.Windows.Forms.DataGridViewButtonColumn

#Region "Calculations - CalcOilRunOrWaterHaul and Sales"

    ''' <summary>
    ''' Checks one oil run or water haul entry and works out its barrels. Gauges are in
    ''' Feet-Inch.Qtr form, so "5-3.2" is 5*12 + 3 + 2*0.25 = 63.5 inches. It returns True with
    ''' dBbls set only when every check passes. On any failure it returns False and sMsg receives
    ''' the text collected in sValidationMsgs.
    ''' </summary>
    Private Function prvCalcOilRunOrWaterHaul(ByVal iTankNo As Integer, _
                                              ByVal sTicketType As String, _
                                              ByVal sOpenGauge As String, _
                                              ByVal sCloseGauge As String, _
                                              ByRef dBbls As Double, _
                                              ByRef sMsg As String) As Boolean
        'Check for errors and calc bbls for oil run or water haul, however, the bbls 
        'can be negative, so after we figure out the U/D code we will need to check this column 
        'as there are cases where the bbls can be negative.
        'If check fails, we should not go on to use the bbls. 

        'assume error
        prvCalcOilRunOrWaterHaul = False

        Dim dOpenBbls As Double = 0 '2025
        Dim dCloseBbls As Double = 0 '2025
        Dim dHeight As Double
        Dim bTankError As Boolean = False
        Dim oTank As DSWinPumperPal.EquipmentTankRow
        Dim sTankStrap As String = ""

        'Reset the validation messages
        sValidationMsgs = ""
        dBbls = 0 '2025
        oTank = Nothing
        Dim sArray(), sArray2(), sArray3(), sArray4() As String 'Feet-Inch.Qtr form for closing gauge and opening gauge
        Dim dOpenFeet As Double = 0 'Feet
        Dim dOpenInchI As Double = 0 'Inch (Integer)
        Dim sOpenInchF As String
        Dim dOpenQtr As Double = 0
        Dim sCloseInchF As String
        Dim dCloseFeet As Double = 0
        Dim dCloseInchI As Double = 0
        Dim dCloseQtr As Double = 0
        Dim dOpengaugeINCHES As Double  '2025
        Dim dClosegaugeINCHES As Double '2025

        'test for missing tank number
        If iTankNo = 0 Then
            v(String.Format("Tank No is required", iTankNo))
            bTankError = True
        Else 'we have a tank
            oTank = prvGetTankRow(iTankNo)
            If IsNothing(oTank) Then
                v("Tank #" & iTankNo & " is not valid for this lease")
                bTankError = True
            Else 'check for none tank
                If oTank.Type = "<None>" Then
                    v("Tank #" & iTankNo & " is not valid for this lease")
                    bTankError = True
                End If
            End If
        End If

        'Test for missing opening gauge
        If IsNothing2(sOpenGauge) Then
            v("Opening gauge is required for tank #" & iTankNo & " to calculate Bbls")
            bTankError = True
        End If

        'Test for missing closing gauge
        If IsNothing2(sCloseGauge) Then
            v("Closing gauge is required for tank #" & iTankNo & " to calculate Bbls")
            bTankError = True
        End If

        ' This exit must come before the gauges are parsed, because Split cannot be called on a
        ' gauge string that is Nothing.
        If bTankError Then
            sMsg = sValidationMsgs
            Exit Function
        End If

        ' With no "-" the split gives one element, so the gauge counts as whole feet and the inch
        ' and quarter parts stay 0. Val reads only the leading number, so stray trailing text is
        ' dropped rather than rejected.
        sArray = sOpenGauge.Split("-")
        dOpenFeet = Val(sArray(0)) 'Feet
        If sArray.GetUpperBound(0) > 0 Then
            ' Val turns "3.2" into 3.2, and the string form of that is split on "." to separate
            ' inch 3 from quarter 2.
            sOpenInchF = Val(sArray(1))
            sArray2 = sOpenInchF.Split(".")
            dOpenInchI = Val(sArray2(0))
            If sArray2.GetUpperBound(0) > 0 Then
                dOpenQtr = Val(sArray2(1))
                ' Each quarter is 0.25 inch, so only 0 to 3 are valid; a quarter of 4 would be a
                ' full inch.
                If dOpenQtr > 3 Then
                    v("Qtr for opening gauge can not exceed 3 for tank #" & iTankNo)
                    bTankError = True
                End If
            Else
                dOpenQtr = 0
            End If
        Else
            dOpenInchI = 0
            dOpenQtr = 0
        End If
        sArray3 = sCloseGauge.Split("-")
        dCloseFeet = Val(sArray3(0)) 'Feet

        If sArray3.GetUpperBound(0) > 0 Then
            sCloseInchF = Val(sArray3(1))
            sArray4 = sCloseInchF.Split(".")
            dCloseInchI = Val(sArray4(0))
            If sArray4.GetUpperBound(0) > 0 Then
                dCloseQtr = Val(sArray4(1))
                If dCloseQtr > 3 Then
                    v("Qtr for closing gauge can not exceed 3 for tank #" & iTankNo)
                    bTankError = True
                End If
            Else
                dCloseQtr = 0
            End If

        Else
            dCloseInchI = 0 'Inch (Integer)
            dCloseQtr = 0
        End If

        ' On a quarter error both totals are zeroed and the direction checks are skipped. The tank
        ' checks below still run, so every message is collected before the exit.
        If bTankError Then
            dOpengaugeINCHES = 0
            dClosegaugeINCHES = 0
            bTankError = True
        Else
            dOpengaugeINCHES = dOpenFeet * 12 + dOpenInchI + (dOpenQtr * 0.25) 'This gives Total Inches
            dClosegaugeINCHES = dCloseFeet * 12 + dCloseInchI + (dCloseQtr * 0.25)
            ' These ticket types take fluid out, so the opening gauge must not be below the
            ' closing gauge. TON and TKI put fluid in, so the rule is reversed. Equal gauges pass
            ' both rules, and any other type skips this check.
            Select Case sTicketType
                Case "SA", "TOF", "FTS", "WD", "OGD", "KKA", "SP", "TLO", "WH", "MO", "SH"
                    'open gauge should be bigger than the close gauge
                    If dOpengaugeINCHES < dClosegaugeINCHES Then
                        v("Opening gauge must be greater than closing gauge for Tank #" & iTankNo)
                        bTankError = True
                    End If

                Case "TON", "TKI"
                    'opposit of the value above, closing gauge should be bigger
                    If dClosegaugeINCHES < dOpengaugeINCHES Then
                        v("Closing gauge must be greater than opening gauge for Tank #" & iTankNo)
                        bTankError = True
                    End If

                Case Else

            End Select
        End If

        'oTank may be missing if this tank number is not part of either the PP or Lease,
        'just bail out of the calc
        If Not IsNothing(oTank) Then 'tank on lease and/or pumper
            Select Case sTicketType
                ' An oil run is only accepted on a tank whose Use is OIL.
                Case "SA" 'sales type
                    If oTank.Use <> "OIL" Then   '2025
                        v("Tank #" & iTankNo & " type must be 'OIL' for an 'Oil Run'")
                        bTankError = True
                    End If


                Case Else
            End Select

            ' Height is stored in feet, so a 20 ft tank gives 240 inches. A gauge of "20-0.1" is
            ' 240.25 inches and is rejected. Tanks with any other method skip this limit.
            Select Case oTank.CalcMethod
                Case "WIDTH", "BBL/INCH", "STRAPPING"  '2025
                    dHeight = MNDbl(oTank.Height) * 12 'This is used for tank strapping of Standard tanks- Pumper Pal Bbl Table

                    'dHeight represents the physical tank height in inches.
                    'The gauging operations are performed from the bottom of the tank and calculations are based on incremental
                    'measurements from bottom to top of the tank in Inches x BBL per Inch corresponding with the tank size.
                    'The tank height field is converted to inches by dHeight = MNDbl(oTank.Height) * 12.

                    If dOpengaugeINCHES > dHeight Then
                        v("Opening gauge for tank #" & iTankNo & " can not exceed the tank height")
                        bTankError = True
                    End If
                    If dClosegaugeINCHES > dHeight Then
                        v("Closing gauge for tank #" & iTankNo & " can not exceed the tank height")
                        bTankError = True
                    End If

                Case Else

            End Select
            ' This exit comes before the barrel math, so dBbls stays 0 whenever a setup or gauge
            ' check has failed.
            If bTankError Then
                sMsg = sValidationMsgs
                Exit Function
            End If

            'Now can calculate bbls
            Select Case oTank.CalcMethod
                Case "<None>"
                    v("Tank #" & iTankNo & " is not setup")
                    bTankError = True

                ' Barrels are gauge inches times BblPerInch. For example, an opening of 63.5 in, a
                ' closing of 20 in and 1.67 bbl per inch give 106.045 - 33.4 = 72.645 bbls.
                Case "WIDTH", "BBL/INCH"
                    'Only time bbls is zero if tank is setup for WIDTH or BBL/INCH               
                    dOpenBbls = dOpengaugeINCHES * MNDbl(oTank.BblPerInch)  '2025
                    dCloseBbls = dClosegaugeINCHES * MNDbl(oTank.BblPerInch)  '2025
                    dBbls = dOpenBbls - dCloseBbls  '2025

                ' An empty strapping table still sets the error flag, so the final check below
                ' returns False and any dBbls from the strap lookup is not used.
                Case "STRAPPING"
                    'If strapping was entered use it, otherwise show as error
                    sTankStrap = MNStr(oTank.TankStrap)

                    If sTankStrap.Trim.Length = 0 Then
                        v("Tanks - " & "Strapping has not been entered for tank #" & oTank.TankNo)
                        bTankError = True
                    End If

                    TankDispFromStrap(sTankStrap, dOpengaugeINCHES, dClosegaugeINCHES, dBbls)

                Case Else
                    v("Tank #" & iTankNo & " is not setup")
                    bTankError = True
            End Select

            'dBbls represents the net gross barrels between the two gauge readings,
            'no minus in the output, minus is only for Tank U/D.
            dBbls = Math.Abs(dBbls)

        Else
            'This tank number is wrong
            v("Tank #" & iTankNo & " does not exist")
            bTankError = True
        End If

        ' This is the last gate; only an entry with no flagged error reaches the success return.
        If bTankError Then
            sMsg = sValidationMsgs
            Exit Function
        End If

        'assume success
        sMsg = ""
        Return True

    End Function 'prvCalcOilRunOrWaterHaul
#End Region 'Calculations - CalcOilRunOrWaterHaul and Sales

#Region "ValidationAndMessage"
    ''' <summary>
    ''' Reads the first Daily row for the property and date. It returns False with both stocks set
    ''' to 0 when there is no row. It also returns False when the row has both OilStock and
    ''' WaterStock null. It returns True if at least one of them holds a value.
    ''' </summary>
    Private Function prvGetTankStock(ByVal sPropertyNumber As String, _
                                      ByVal dtmDate As Date, _
                                      ByRef dOilStock As Double, _
                                      ByRef dWaterStock As Double) As Boolean

        Dim dt As New DSWinPumperPal.DailyDataTable
        Dim drDaily As DSWinPumperPal.DailyRow
        Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter

        ' The connection string is set before filling, so the adapter reads the database named in
        ' sConnString.
        ta.Connection.ConnectionString = sConnString
        ta.FillByID(dt, sPropertyNumber, dtmDate)

        If dt.Rows.Count = 0 Then
            dOilStock = 0
            dWaterStock = 0
            Return False
        End If

        drDaily = dt.Rows(0)

        dOilStock = MNDbl(drDaily.Item("OilStock"))
        dWaterStock = MNDbl(drDaily.Item("WaterStock"))

        'If both stock values are NULL, no stock was entered for the day
        If IsDBNull(drDaily.Item("OilStock")) And
           IsDBNull(drDaily.Item("WaterStock")) Then
            Return False
        End If

        Return True

    End Function 'prvGetTankStock

    ''' <summary>
    ''' An empty or blank message means the entry passed. The label then shows the check icon, and
    ''' the oil and water labels lose their highlight and tooltips. Otherwise the error icon and
    ''' message are shown, and the oil and water labels are left as they are. sMsg must not be
    ''' Nothing, because Trim is called on it.
    ''' </summary>
    Private Sub prvShowCalcAndValidationMessage(ByVal sMsg As String)
        lblValidation.Visible = True
        If sMsg.Trim.Length = 0 Then

            lblValidation.ImageKey = "check2.ico"
            ToolTipController1.SetToolTip(lblValidation, "validation successful")
            ToolTipController1.SetToolTipIconType(lblValidation, DevExpress.Utils.ToolTipIconType.WindLogo)
            sValidationMsg = "validation successful"
            lblOil.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
            ToolTipController1.SetToolTip(lblOil, "")
            ToolTipController1.SetToolTipIconType(lblOil, DevExpress.Utils.ToolTipIconType.WindLogo)

            lblWater.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
            ToolTipController1.SetToolTip(lblWater, "")
            ToolTipController1.SetToolTipIconType(lblWater, DevExpress.Utils.ToolTipIconType.WindLogo)
        Else
            'overwrite balloon with new message
            lblValidation.ImageKey = "error.ico"
            ToolTipController1.SetToolTip(lblValidation, sMsg)
            ToolTipController1.SetToolTipIconType(lblValidation, DevExpress.Utils.ToolTipIconType.Asterisk)
            sValidationMsg = sMsg
        End If
        ' sValidationMsg keeps the latest result. The floating message form is only updated while
        ' it is visible.
        If frmFloatingMessage.Visible Then
            frmFloatingMessage.Message = sValidationMsg
        End If

    End Sub 'prvShowCalcAndValidationMessage

    ''' <summary>
    ''' Does nothing when the daily summary has no current row.
    ''' </summary>
    Public Sub prvCheckForErrorAndShowMessage()
        If m_bsDailySummary.Current Is Nothing Then
            Exit Sub
        End If
        prvCalcAndValidate(sMsg, False, Nothing, Date.MinValue, False)

    End Sub

#End Region 'ValidationAndMessage

#Region "Backup Restore"

    ''' <summary>
    ''' Strips a +hh:mm or -hh:mm offset that sits directly before a closing "&lt;". For example,
    ''' "&lt;t&gt;12:00:00-05:00&lt;/t&gt;" becomes "&lt;t&gt;12:00:00&lt;/t&gt;". The "&lt;" taken
    ''' by the match is put back in the replacement.
    ''' </summary>
    Private Function RemoveUTCOffset(ByVal xmlData As String) As String
        Try
            Dim expression As String = "[+-]\d{2}:\d{2}[<]"
            Return Regex.Replace(xmlData, expression, "<")
        Catch ex As Exception
            RemoveUTCOffset = ""
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the whole XML file and writes the stripped text to the second path, deleting any
    ''' existing file there first. Any exception is shown to the user and gives False.
    ''' </summary>
    Public Function RemoveUTCOffset2(ByVal sXMLFileSpec As String, _
                                     ByVal sXMLFileSpecUTCOffsetRemoved As String) As Boolean

        Try
            Dim t As String
            Dim s As StreamReader = System.IO.File.OpenText(sXMLFileSpec)
            t = s.ReadToEnd
            s.Close()
            Dim sXMLData2 As String = RemoveUTCOffset(t)
            DeleteFile(sXMLFileSpecUTCOffsetRemoved)
            SaveTextToFile(sXMLData2, sXMLFileSpecUTCOffsetRemoved, True, "")
            Return True
        Catch ex As Exception
            Msg2.ErrMsg(ex.Message, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Backup run without prompts. The zip name is built from the database file name without its
    ''' extension: the prefix is all but the last 5 characters, and the suffix is the last 4
    ''' characters. For example, "Field-A-0001" gives "Field-A" and "0001", with the "-" between
    ''' them dropped, so the zip is "Field-A_yyMMdd_0001.zip". A name shorter than 5 characters
    ''' makes Mid throw, and that ends as an error message and False.
    ''' </summary>
    Public Function prvBackup(ByVal DatabaseFileSpec As String, _
                              ByVal BackupFolder As String, _
                              ByVal AddTime As Boolean, _
                              ByRef BackupFileSpec As String,
                              Optional BackupsToRetain As Integer = 0) As Boolean

        Dim sDatabaseFileSpec As String = ""
        Dim sDatabaseFileNameWithoutExtension As String = GetFileNameWithoutExtension(DatabaseFileSpec)
        Dim sDatabaseFileNameExtension As String = GetFileExtension(DatabaseFileSpec)
        Dim sMessage As String = ""
        Dim sDatabaseFileNameWithoutExtensionPrefix As String
        Dim sDatabaseFileNameWithoutExtensionSuffix As String
        Dim dlg As dfrmZip

        Try
            'Copy DB and overwrite any existing one
            If IsFileInUse(DatabaseFileSpec) Then 'the database may be open, so make a safe copy to zip
                'make copy of pp3 and name _Copy.pp3
                sDatabaseFileSpec = GetFolder(DatabaseFileSpec) & sDatabaseFileNameWithoutExtension & "_Copy." & sDatabaseFileNameExtension
                File.Copy(DatabaseFileSpec, sDatabaseFileSpec, True)
            Else
                sDatabaseFileSpec = DatabaseFileSpec
            End If

            sDatabaseFileNameWithoutExtensionPrefix = Mid(sDatabaseFileNameWithoutExtension, 1, sDatabaseFileNameWithoutExtension.Length - 5)
            sDatabaseFileNameWithoutExtensionSuffix = Mid(sDatabaseFileNameWithoutExtension, sDatabaseFileNameWithoutExtension.Length - 3)

            If Not FolderExists(BackupFolder) Then
                bResult = CreateFolder(BackupFolder)
            End If
            ' Without AddTime, a second backup on the same day replaces the first one, because the
            ' existing zip is deleted next.
            BackupFileSpec = BackupFolder & "\" & sDatabaseFileNameWithoutExtensionPrefix & Format(Now, "_yyMMdd_") & sDatabaseFileNameWithoutExtensionSuffix & IIf(AddTime, Format(Now, "_HHmmss"), "") & ".zip"
            If FileExists(BackupFileSpec) Then
                DeleteFile(BackupFileSpec)
            End If
            dlg = New dfrmZip
            dlg.ZipFileName = BackupFileSpec
            dlg.ZipFilePattern = sDatabaseFileSpec
            dlg.Action = ZipAction.Zip
            dlg.Title = "Creating Backup"
            r = dlg.ShowDialog
            If r = DialogResult.Yes Then
                ' Pruning runs only after a successful zip, and 0 keeps every backup. Names differ
                ' only in the _yyMMdd_ and _HHmmss stamps, so an ascending sort puts the oldest
                ' first. Deleting the first Length minus BackupsToRetain files keeps the newest
                ' ones.
                If BackupsToRetain > 0 Then
                    'Delete backups over number to keep
                    Dim files() As String = GetFiles(BackupFolder, sDatabaseFileNameWithoutExtensionPrefix & "*" & sDatabaseFileNameWithoutExtensionSuffix & "*" & ".zip")
                    Array.Sort(files)
                    Dim count As Integer = files.Length - BackupsToRetain
                    If count > 0 Then
                        For index = 0 To count - 1
                            DeleteFile(files(index))
                        Next
                    End If
                End If
                Return True
            Else
                ErrMsg("Backup failed - could not zip database", "")
                Return False
            End If

        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
            Return False
        Finally
            'clean up by deleting temp copy of database
            Try
                ' The _Copy path is rebuilt here because sDatabaseFileSpec may point at the real
                ' database. Errors from this cleanup are ignored, so they never change the result.
                sDatabaseFileSpec = GetFolder(DatabaseFileSpec) & sDatabaseFileNameWithoutExtension & "_Copy." & sDatabaseFileNameExtension
                DeleteFile(sDatabaseFileSpec)
            Catch ex As Exception
            End Try
        End Try

    End Function 'prvBackup for automate

    ''' <summary>
    ''' Backup started by the user. The folder dialog opens at the last saved backup folder when it
    ''' still exists. Cancelling it returns False. The zip has no time stamp, so a second backup on
    ''' the same day asks before overwriting, with No as the default.
    ''' </summary>
    Public Function prvBackup(ByVal DatabaseFileSpec As String) As Boolean

        'made copied file from original, then make zip with name 'database-creationdate.zip
        'Default to asking user for the folder to use in the first dialog. 
        'Save the folder in the ini as BackupFolderSpecified
        '------------------------------------------------------------------------------------------------------------
        ' Description: Verify that a folder is selected to back up the database and then assign the folder path to 
        ' the backup folder variable. 
        '------------------------------------------------------------------------------------------------------------

        Dim sDatabaseFileSpec As String
        Dim sBackupFileSpec As String
        Dim sBackupFolder As String = ""
        Dim sDatabaseFileNameWithoutExtension As String = GetFileNameWithoutExtension(DatabaseFileSpec)
        Dim sDatabaseFileNameExtension As String = GetFileExtension(DatabaseFileSpec)
        Dim dlg As dfrmZip
        Dim sMessage As String = ""
        Dim fd As New FolderBrowserDialog
        Dim sDatabaseFileNameWithoutExtensionPrefix As String
        Dim sDatabaseFileNameWithoutExtensionSuffix As String

        sDatabaseFileSpec = ""
        sBackupFileSpec = ""

        sBackupFolder = UserIni.GetString("Settings", "BackupFolderSpecified", "")
        If FolderExists(sBackupFolder) Then
            fd.SelectedPath = sBackupFolder
        Else
            fd.RootFolder = Environment.SpecialFolder.Desktop
        End If

        If fd.ShowDialog = DialogResult.OK Then

            sBackupFolder = fd.SelectedPath

            Try
                'Copy DB and overwrite any existing one
                If IsFileInUse(DatabaseFileSpec) Then 'the database may be open, so make a safe copy to zip
                    'make copy of pp3 and name _Copy.pp3
                    sDatabaseFileSpec = GetFolder(DatabaseFileSpec) & sDatabaseFileNameWithoutExtension & "_Copy." & sDatabaseFileNameExtension
                    File.Copy(DatabaseFileSpec, sDatabaseFileSpec, True)
                Else
                    sDatabaseFileSpec = DatabaseFileSpec
                End If

                sDatabaseFileNameWithoutExtensionPrefix = Mid(sDatabaseFileNameWithoutExtension, 1, sDatabaseFileNameWithoutExtension.Length - 5)
                sDatabaseFileNameWithoutExtensionSuffix = Mid(sDatabaseFileNameWithoutExtension, sDatabaseFileNameWithoutExtension.Length - 3)

                'see if backup folder exists, create it is it does not
                If Not FolderExists(sBackupFolder) Then
                    bResult = CreateFolder(sBackupFolder)
                End If

                sBackupFileSpec = AddBackSlash(sBackupFolder) & "\" & sDatabaseFileNameWithoutExtensionPrefix & Format(Now, "_yyMMdd_") & sDatabaseFileNameWithoutExtensionSuffix & ".zip"

                If FileExists(sBackupFileSpec) Then
                    Dim dr As DialogResult = YesNoWarningMsg("Want to overwrite existing backup?", "", MessageBoxDefaultButton.Button2)
                    If dr = Windows.Forms.DialogResult.Yes Then
                        DeleteFile(sBackupFileSpec)
                    Else
                        InfoMsg("Backup cancelled", "")
                        Return False
                    End If
                End If
                dlg = New dfrmZip
                dlg.ZipFileName = sBackupFileSpec
                dlg.ZipFilePattern = sDatabaseFileSpec
                dlg.Action = ZipAction.Zip
                dlg.Title = "Creating Backup"
                r = dlg.ShowDialog
                ' The folder is written to the ini only after a successful zip, so a failed backup
                ' does not change the remembered folder.
                If r = DialogResult.Yes Then
                    'Save new backup folder in ini file
                    UserIni.WriteString("Settings", "BackupFolderSpecified", sBackupFolder)
                    Return True
                Else
                    ErrMsg("Backup failed - could not zip database", "")
                    Return False
                End If

            Catch ex As Exception
                ErrMsg(ex.Message, sApp)
                Return False
            Finally
                'clean up by deleting temp copy of database
                Try
                    sDatabaseFileSpec = GetFolder(DatabaseFileSpec) & sDatabaseFileNameWithoutExtension & "_Copy." & sDatabaseFileNameExtension
                    DeleteFile(sDatabaseFileSpec)
                Catch ex As Exception
                End Try
            End Try
        End If

    End Function 'prvBackup

    ''' <summary>
    ''' Unzips the backup into sRestoreFolder. It returns True only when the zip dialog reports Yes.
    ''' A missing backup file returns False and leaves Message unchanged. Only exceptions put text
    ''' into Message.
    ''' </summary>
    Public Function prvRestore(ByVal BackupFileSpec As String,
                               ByVal sRestoreFolder As String,
                               ByRef Message As String) As Boolean
        Dim dlg As dfrmZip

        Try
            If FileExists(BackupFileSpec) Then
                dlg = New dfrmZip
                dlg.ZipFileName = BackupFileSpec
                dlg.UnzipFolder = sRestoreFolder
                dlg.Action = ZipAction.Unzip
                dlg.Title = "Restoring Backup"
                r = dlg.ShowDialog
                If r = DialogResult.Yes Then
                    Return True
                Else
                    Return False
                End If
            End If

        Catch ex As Exception
            Message = "Restore failed. " + ex.Message
            Return False
        End Try

    End Function 'prvRestore

#End Region

#Region "LoadDSTables"
    ''' <summary>
    ''' Each loader below creates its own adapter, points it at sConnString, and fills the table
    ''' passed in. The Where variants pass the caller's clause text to FillByWhere as given.
    ''' </summary>
    Public Sub prvLoadLeaseWhere(ByRef dt As DSWinPumperPal.LeaseDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.LeaseTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadLease2(ByRef dt As DSWinPumperPal.Lease2DataTable)
        Dim ta As New DSWinPumperPalTableAdapters.Lease2TableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.Fill(dt)
    End Sub

    Public Sub prvLoadPumper(ByRef dt As DSWinPumperPal.PumperDataTable)
        Dim ta As New DSWinPumperPalTableAdapters.PumperTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.Fill(dt)
    End Sub

    Public Sub prvLoadCompany(ByRef dt As DSWinPumperPal.CompanyDataTable)
        Dim ta As New DSWinPumperPalTableAdapters.CompanyTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.Fill(dt)
    End Sub

    Public Sub prvLoadContact(ByRef dt As DSWinPumperPal.ContactDataTable)
        Dim ta As New DSWinPumperPalTableAdapters.ContactTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.Fill(dt)
    End Sub

    Public Sub prvLoadLookup(ByRef dt As DSWinPumperPal.LookupDataTable)
        Dim ta As New DSWinPumperPalTableAdapters.LookupTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.Fill(dt)
    End Sub

    Public Sub prvLoadSettings(ByRef dt As DSWinPumperPal.SettingsDataTable)
        Dim ta As New DSWinPumperPalTableAdapters.SettingsTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.Fill(dt)
    End Sub

    Public Sub prvLoadDailyWhere(ByRef dt As DSWinPumperPal.DailyDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyTicketWhere(ByRef dt As DSWinPumperPal.DailyTicketDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyTicketTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyWelltestWhere(ByRef dt As DSWinPumperPal.DailyWellTestDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyWellTestTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyStatusWhere(ByRef dt As DSWinPumperPal.DailyStatusDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyStatusTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyPlungerWhere(ByRef dt As DSWinPumperPal.DailyPlungerDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyPlungerTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyCompressorWhere(ByRef dt As DSWinPumperPal.DailyCompressorDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyCompressorTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadMonthlyWhere(ByRef dt As DSWinPumperPal.MonthlyDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.MonthlyTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyDehydratorWhere(ByRef dt As DSWinPumperPal.DailyDehydratorDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyDehydratorTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

#End Region

End Class
