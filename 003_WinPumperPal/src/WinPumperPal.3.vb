' Validates and fills one day's DailyRow for a well before a daily report is built.
' prvValidateWellHead checks wellhead readings, status, downtime and shut-in fields against fixed
' rules and rebuilds the Comments column. prvCalcAndValidateWelltestAndStatus takes the latest
' welltest and, when the wellhead screen is not collected, the latest status entry, copies them
' into the row and prorates oil, water and gas by hours produced. prvCalcAndValidateWaterMeter
' optionally recalculates and saves the water meter from the form. Failed rules pass their message
' to v and set bError, so several problems can be reported in one pass before False is returned.
' The methods share form-level flags such as bProd, sDowntimeType and bAutofillComments.
Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With bNoUI the row's existing water meter values are kept as they are. Otherwise, and only
    ''' when the daily water meter is selected on the form, the meter is recalculated first and then
    ''' saved. drDaily itself is not read here.
    ''' </summary>
    Public Function prvCalcAndValidateWaterMeter(ByRef drDaily As DSWinPumperPal.DailyRow, ByVal bNoUI As Boolean) As Boolean

        Dim bError As Boolean

        If bNoUI = True Then
            'just use the current value; no need to recalculate
        Else
            If m_bIsDailyWaterMeterSelected Then
                prvCalcWaterMeter()
                prvSaveDailyWaterMeter()
            End If
        End If

        If bError = True Then prvCalcAndValidateWaterMeter = False : Exit Function

        prvCalcAndValidateWaterMeter = True
    End Function

    ''' <summary>
    ''' bNoUI decides whether production is judged from the row itself or from the form state
    ''' through IsProd. The row is changed as well as checked: a missing HoursProduced becomes 24,
    ''' Reason2 is cleared under a blank category, and Comments is rebuilt whatever the validation
    ''' result.
    ''' </summary>
    Public Function prvValidateWellHead(ByVal drDaily As DSWinPumperPal.DailyRow, ByVal bNoUI As Boolean, ByVal sOilSalesInfo As String, _
                                        ByVal sPlungerInfo As String) As Boolean 'sOilSalesInfo and sPlungerInfo are passed here for new comments format
        Dim Downtime As Double
        Dim bError As Boolean
        Dim bFacility As Boolean = False
        Dim sDTComments As String
        Dim sReason1Comment As String
        Dim sReason2Comment As String

        Dim sAllComments As String

        Dim sReason1 As String
        Dim sReason2 As String
        Dim sStatus As String

        sStatus = MNStr(drDaily("Status"))

        bFacility = IsFacility(MNStr(drDaily("ProducingMethod")))

        If bNoUI = True Then
            ' bProd is a form-level field that is set here and then read by the status and
            ' downtime rules below.
            bProd = IsProd(drDaily)
        Else
            bProd = IsProd()
        End If


        ' A blank HoursProduced is treated as a full producing day and written back to the row, so
        ' Downtime below works out to 0.
        If IsDBNull(drDaily("HoursProduced")) Then
            drDaily("HoursProduced") = 24
        End If

        ' Downtime is derived from hours produced; for example, HoursProduced 18 gives a Downtime
        ' of 6. All later downtime rules use this value, not the DownTimeHours column.
        Downtime = 24 - drDaily("HoursProduced")

        If sStatus = "PR" Then
            If Downtime = 24.0# Then
                v("Wellhead - Downtime can not be 24 Hr is Status is PR")
                bError = True
            End If
        End If


        ' Facility wells may leave tubing, casing and choke blank. Any value that is entered is
        ' still range-checked.
        If Not IsNumeric(drDaily("TubingPressure")) Then
            If bFacility = False Then
                v("Wellhead - Tubing pressure is required")
                bError = True
            End If
        Else
            ' The bounds are inclusive, so -30 and 20000 both pass.
            If (drDaily("TubingPressure") < -30) Or (drDaily("TubingPressure") > 20000) Then
                v("Wellhead - Tubing Pressure must be between -30 and 20000")
                bError = True
            End If
        End If


        If Not IsNumeric(drDaily("CasingPressure")) Then
            If bFacility = False Then
                v("Wellhead - Casing Pressure is required")
                bError = True
            End If
        Else
            If (drDaily("CasingPressure") < -30) Or (drDaily("CasingPressure") > 20000) Then
                v("Wellhead - Casing Pressure must be between -30 and 20000")
                bError = True
            End If
        End If


        If Not IsNumeric(drDaily("ChokeSize")) Then
            If bFacility = False Then
                v("Wellhead - Choke Size is required")
                bError = True
            End If
        Else
            ' Only the upper bound is checked for choke size, and 64 itself passes.
            If drDaily("ChokeSize") > 64 Then
                v("Wellhead - Choke Size can not exceed 64")
                bError = True
            End If
        End If
        ' Status must agree with bProd. A producing day must be PR. A non-producing, non-facility
        ' day must be SI unless the form flag bAllowPRStatusIfZeroProd or bCalcDisplacPrev is set.
        If IsNothing3(drDaily("Status")) Then
            v("Wellhead - Status is required")
            bError = True
        Else
            If bProd = True Then
                If sStatus <> "PR" Then
                    v("Wellhead - Status must be PR if production is greater than 0")
                    bError = True
                End If
            Else
                If (sStatus <> "SI") And (bFacility = False) And (bAllowPRStatusIfZeroProd = False) And (bCalcDisplacPrev = False) Then
                    v("Wellhead - Status must be SI if production is 0")
                    bError = True
                End If
                ' An SI day with no production must be fully down. For example, HoursProduced 20
                ' gives Downtime 4, and the check fails.
                If sStatus = "SI" Then
                    If Downtime <> 24.0# Then
                        v("Wellhead - Downtime must be 24 hours if Status is SI and production is 0")
                        bError = True
                    End If
                End If
            End If
        End If

        ' Out-of-range downtime, from HoursProduced above 24 or below 0, skips the reason checks.
        ' The shut-in checks further down still run.
        If (Downtime < 0 Or Downtime > 24.0#) Then
            v("Wellhead - Downtime must be between 0 and 24 hours")
            bError = True
        Else
            'an error is caused if production is occurring on the entire day but downtime is > 0; unless category is mechanical and there is no second reason
            If bProd = True Then 'if there is production
                If Downtime = 24.0# Then
                    v("Wellhead - Downtime can not be 24 hours if production is greater than 0")
                    bError = True
                End If
            Else  'if there is no production
                'do nothing here
            End If

            ' When sDowntimeType is "C", Reason1 holds the category and Reason2 the reason, so
            ' both are required. Otherwise only Reason1 is required.
            If Downtime > 0 Then
                If IsNothing3(drDaily("Reason1")) Then
                    If sDowntimeType = "C" Then
                        v("Wellhead - Category is required if Downtime is greater than 0 hours")
                    Else
                        v("Wellhead - Reason is required if Downtime is greater than 0 hours")
                    End If
                    bError = True
                End If
                If sDowntimeType = "C" Then
                    If IsNothing3(drDaily("Reason2")) Then
                        v("Wellhead - Reason is required if Downtime is greater than 0 hours")
                        bError = True
                    End If
                End If
            Else
                ' With zero downtime, an SI status fails here whether or not there is production.
                If sStatus = "SI" Then
                    v("Wellhead - Downtime must be > 0 if Status is SI")
                    bError = True
                End If
            End If
        End If

        ' This runs even when validation has already failed, so the row never keeps a reason under
        ' a blank category.
        If sDowntimeType = "C" Then
            If IsNothing3(drDaily("Reason1")) Then
                drDaily("Reason2") = "" 'if the category is blank, then make certain the reason is blank - 12/13/2010
            End If
        End If

        If IsNothing3(drDaily("ProducingMethod")) Then
            v("Wellhead - Producing method is required")
            bError = True
        End If

        ' Shut-in pressure and hours follow the downtime extremes. Both must be blank at 0 hours
        ' and both present at 24 hours; partial downtime accepts either.
        If Downtime = 0.0# Then
            If Not IsDBNull(drDaily("ShutInPressure")) Then
                v("Wellhead - SI Pressure must be blank if downtime is 0 hours")
                bError = True
            End If
        End If


        If Downtime = 24.0# Then
            If IsDBNull(drDaily("ShutInPressure")) Then
                v("Wellhead - SI Pressure is required if Downtime is 24 hours")
                bError = True
            End If
        End If

        If Downtime = 0.0# Then
            If Not IsDBNull(drDaily("ShutInHours")) Then
                v("Wellhead - SI Hours must be blank if downtime is 0 hours")
                bError = True
            End If
        End If

        If Downtime = 24.0# Then
            If IsDBNull(drDaily("ShutInHours")) Then
                v("Wellhead - SI Hours is required if Downtime is 24 hours")
                bError = True
            End If

            ' The SI Hours limit is only checked on 24-hour downtime days.
            If MNDbl(drDaily("ShutInHours")) > 24 Then
                v("Wellhead - SI Hours can not exceed 24 hours")
                bError = True
            End If

        End If


        ' Comments are rebuilt from the current reasons and the passed oil sales and plunger text
        ' before the result is decided, so the row changes even when False is returned.
        sAllComments = MNStr(drDaily("Comments"))
        sReason1 = MNStr(drDaily("Reason1"))
        sReason2 = MNStr(drDaily("Reason2"))

        'now, add the oil sales into to comments if they do not exist
        'here, we need to pass in oil sales info in case it existed before this new format came about
        drDaily("Comments") = prvAddCommentInfo(sAllComments, sReason1, sReason2, sOilSalesInfo, sPlungerInfo)


        If bError = True Then prvValidateWellHead = False : Exit Function

        prvValidateWellHead = True
    End Function

    ''' <summary>
    ''' Fills drDaily from the most recent welltest on or before dtmDate and, unless wellhead data
    ''' is collected, from the most recent status entry. It then prorates the test rates by hours
    ''' produced. The Equip flags decide which volumes come from the test; a volume measured by
    ''' tanks, run tickets or meters is left untouched. bCheckMeter keeps CheckMeterGasProduction
    ''' from being overwritten.
    ''' </summary>
    Public Function prvCalcAndValidateWelltestAndStatus(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal drEquipDataCollected As DSWinPumperPal.EquipmentDataCollectedRow, ByRef drDaily As DSWinPumperPal.DailyRow, _
                                            ByVal bCheckMeter As Boolean) As Boolean

        Dim bError As Boolean
        Dim sMsg As String
        Dim HoursProduced As Double
        Dim OilProduction As Double = 0.0#
        Dim WaterProduction As Double = 0.0#
        Dim GasProduction As Double = 0.0#
        Dim dr As DSWinPumperPal.DailyWellTestRow
        Dim drDailyStatus As DSWinPumperPal.DailyStatusRow
        Dim sDailyStatusStatus As String = "" 'the most recent status, can be PR or SI - or prvNoStatus; raise an error else
        Dim sCommentsDailyStatus As String = "" 'no initial comments
        Dim sReason1 As String = ""
        Dim sReason2 As String = ""

        dr = prvGetMostRecentWelltest(sPropertyNumber, dtmDate)
        drDailyStatus = Nothing

        ' When EquipDatWellhead is set, the status, hours and pressures are already on drDaily, so
        ' no status lookup is done and drDailyStatus stays Nothing.
        If MNBln(drEquipDataCollected("EquipDatWellhead")) = True Then
            'the status comes from the wellhead screen
        Else
            drDailyStatus = prvGetMostRecentStatus(sPropertyNumber, dtmDate)

            If drDailyStatus Is Nothing Then
                sMsg = String.Format("Welltest - Status is required. A Status must be entered on or prior to {0:MM/d/yy}", dtmDate)
                v(sMsg)
                bError = True
            Else
                sDailyStatusStatus = MNStr(drDailyStatus("Status"))
            End If
        End If

        ' Both lookups are checked before returning, so a missing status and a missing welltest
        ' are reported together.
        If dr Is Nothing Then
            sMsg = String.Format("Welltest - Welltest is required. A Welltest must be entered on or prior to {0:MM/d/yy}", dtmDate)
            v(sMsg)
            bError = True
        Else
            drDaily("TestDate") = dr("Date")
        End If

        ' This early return is required because the later steps read fields of dr, and of
        ' drDailyStatus on the status path, without a null check.
        If bError = True Then prvCalcAndValidateWelltestAndStatus = False : Exit Function

        If MNBln(drEquipDataCollected("EquipDatWellhead")) = True Then  'we get this info from the wellhead screen
            If IsDBNull(drDaily("Status")) Then
                'this should never happen, but we will check for it just in case we missed a situation
                v("Welltest - Wellhead info is required to generate daily on this well.")
                prvCalcAndValidateWelltestAndStatus = False : Exit Function
            End If
            ' On the wellhead path, the row's own HoursProduced drives the proration below.
            HoursProduced = MNDbl(drDaily("HoursProduced"))

        Else
            ' Downtime is taken only from a status entered on dtmDate itself. An older status
            ' carries its state forward with a full day for PR (24 hours) or no production for SI
            ' (0 hours).
            Select Case sDailyStatusStatus 'we get this info from the status screen; this is especially helpful when wellheads have the test info manually imported from welltests and it will be fewer screens that a pumper has to go to to generate reports

                Case "PR"
                    ' With bAutofillComments, a same-day PR entry without numeric downtime also
                    ' drops its comments. Without the flag, those comments are kept.
                    If bAutofillComments = True Then
                        If drDailyStatus("Date") = dtmDate Then
                            sCommentsDailyStatus = MNStr(drDailyStatus("Comments"))
                            If IsNumeric(drDailyStatus("Downtime")) Then
                                HoursProduced = 24 - drDailyStatus("Downtime")
                                sReason1 = MNStr(drDailyStatus("Reason1"))
                                sReason2 = MNStr(drDailyStatus("Reason2"))
                            Else
                                HoursProduced = 24.0 - 0.0
                                sCommentsDailyStatus = ""
                                sReason1 = ""
                                sReason2 = ""
                            End If

                        Else 'the status has not been entered for today or tomorrow
                            HoursProduced = 24.0 - 0.0
                            sCommentsDailyStatus = ""
                            sReason1 = ""
                            sReason2 = ""


                        End If
                    Else
                        If drDailyStatus("Date") = dtmDate Then
                            sCommentsDailyStatus = MNStr(drDailyStatus("Comments"))
                            If IsNumeric(drDailyStatus("Downtime")) Then
                                HoursProduced = 24 - drDailyStatus("Downtime")
                                sReason1 = MNStr(drDailyStatus("Reason1"))
                                sReason2 = MNStr(drDailyStatus("Reason2"))
                            Else
                                HoursProduced = 24.0 - 0.0
                                sReason1 = ""
                                sReason2 = ""
                            End If
                        Else 'the status has not been entered for today or tomorrow
                            HoursProduced = 24.0 - 0.0
                            sCommentsDailyStatus = ""
                            sReason1 = ""
                            sReason2 = ""
                        End If
                    End If

                Case "SI"
                    ' With bAutofillComments, an SI status keeps its comments and reasons even
                    ' when it was entered on an earlier date. Only HoursProduced depends on the
                    ' date.
                    If bAutofillComments = True Then
                        If drDailyStatus("Date") = dtmDate Then
                            If IsNumeric(drDailyStatus("Downtime")) Then
                                HoursProduced = 24 - drDailyStatus("Downtime")
                            Else
                                HoursProduced = 0.0
                            End If
                        Else 'the status has not been entered for today or tomorrow
                            HoursProduced = 0.0
                        End If
                        sCommentsDailyStatus = MNStr(drDailyStatus("Comments"))
                        sReason1 = MNStr(drDailyStatus("Reason1"))
                        sReason2 = MNStr(drDailyStatus("Reason2"))

                    Else
                        If drDailyStatus("Date") = dtmDate Then
                            sCommentsDailyStatus = MNStr(drDailyStatus("Comments"))
                            sReason1 = MNStr(drDailyStatus("Reason1"))
                            sReason2 = MNStr(drDailyStatus("Reason2"))
                            If IsNumeric(drDailyStatus("Downtime")) Then
                                HoursProduced = 24 - drDailyStatus("Downtime")
                            Else
                                HoursProduced = 0.0
                            End If
                        Else 'the status has not been entered for today or tomorrow
                            HoursProduced = 0.0
                            sCommentsDailyStatus = ""
                            sReason1 = ""
                            sReason2 = ""
                        End If
                    End If

                ' Any status other than PR or SI ends the method at once. By this point drDaily
                ' has only had TestDate written.
                Case Else
                    sMsg = String.Format("Welltest - Status is required. Status must be PR or SI for the status entered on {0:MM/d/yy}", drDailyStatus("Date"))
                    v(sMsg)
                    prvCalcAndValidateWelltestAndStatus = False : Exit Function

            End Select

            'enter the more general data; however, with comments, we have this old comment plus the welltest-related comments plus the other comments
            drDaily("StatusDate") = drDailyStatus("Date")
            drDaily("Status") = MNStr(drDailyStatus("Status"))
            drDaily("ProducingMethod") = MNStr(drDailyStatus("ProducingMethod"))
            drDaily("TubingPressure") = drDailyStatus("TbgPressure")
            drDaily("CasingPressure") = drDailyStatus("CsgPressure")
            drDaily("ChokeSize") = drDailyStatus("Choke")
            ' A same-day status copies its Downtime value as is. Otherwise downtime is derived;
            ' for example, an older SI status gives 24 - 0 = 24.
            If drDailyStatus("Date") = dtmDate Then
                drDaily("DownTimeHours") = drDailyStatus("Downtime")
            Else
                drDaily("DownTimeHours") = 24.0 - HoursProduced
            End If
            drDaily("BHP") = drDailyStatus("BHP")

            ' Shut-in values compare against the row's own Date, not dtmDate. When the dates
            ' differ, the existing shut-in values stay.
            If drDailyStatus("Date") = drDaily("Date") Then
                drDaily("ShutInPressure") = drDailyStatus("ShutInPressure")
                drDaily("ShutInHours") = drDailyStatus("ShutInHours")
            End If

            drDaily("Reason1") = sReason1
            drDaily("Reason2") = sReason2
            ' Comments are rebuilt from the status text and reasons only; empty strings are passed
            ' for oil sales and plunger info.
            drDaily("Comments") = prvAddCommentInfo(sCommentsDailyStatus, sReason1, sReason2, "", "") 'there is no plunger or oil sales info here
            drDaily("HoursProduced") = HoursProduced
        End If

        ' A missing required test rate is flagged, but the proration below still writes the row
        ' before the final return.
        If MNBln(drEquipDataCollected("WelltestOilReq")) = True Then

            If Not IsNumeric(dr("Bopd")) Then
                v(String.Format("Welltest - Oil test is required for test on {0:MM/d/yy}", dr("Date")))
                bError = True
            End If
        End If

        ' Oil is prorated from the test only when neither tanks nor run tickets are collected. For
        ' example, Bopd 40 with HoursProduced 18 gives 40 * 18 / 24 = 30. CheckOilProduction
        ' receives the same value.
        If Not (MNBln(drEquipDataCollected("EquipDatTanks")) Or MNBln(drEquipDataCollected("EquipDatRunTickets"))) Then
            OilProduction = MNDbl(dr("Bopd")) * HoursProduced / 24.0
            drDaily("CheckOilProduction") = OilProduction
            drDaily("OilProduction") = OilProduction
        End If

        If MNBln(drEquipDataCollected("WelltestWaterReq")) = True Then

            If Not IsNumeric(dr("Bwpd")) Then
                v(String.Format("Welltest - Water test is required for test on {0:MM/d/yy}", dr("Date")))
                bError = True
            End If

        End If

        ' Water follows the same rule, but uses tanks or the water meter to decide. For example,
        ' Bwpd 12 with HoursProduced 6 gives 3.
        If Not (MNBln(drEquipDataCollected("EquipDatTanks")) Or MNBln(drEquipDataCollected("EquipDatWaterMeter"))) Then
            WaterProduction = MNDbl(dr("Bwpd")) * HoursProduced / 24.0
            drDaily("CheckWaterProduction") = WaterProduction
            drDaily("WaterProduction") = WaterProduction
            ' An injection well defaults WaterDisposition to the whole prorated water volume. This
            ' applies only where drDailyStatus was loaded, which is the status-screen path.
            If Not drDailyStatus Is Nothing Then
                If MNStr(drDailyStatus("ProducingMethod")) = "INJECTION" Then
                    If Not (MNBln(drEquipDataCollected("EquipDatWellhead")) Or MNBln(drEquipDataCollected("EquipDatTanks")) Or MNBln(drEquipDataCollected("EquipDatWaterMeter"))) Then
                        drDaily("WaterDisposition") = WaterProduction 'always default to disposing of all of the water

                    End If
                End If
            End If
        End If

        ' The gas test is required only when no gas meter is collected. Oil and water tests are
        ' required regardless of measuring equipment.
        If MNBln(drEquipDataCollected("WelltestGasReq")) = True And Not MNBln(drEquipDataCollected("EquipDatGasMeter")) Then

            If Not IsNumeric(dr("Mcfd")) Then
                v(String.Format("Welltest - Gas test is required for test on {0:MM/d/yy}", dr("Date")))
                bError = True
            End If

        End If

        If Not (MNBln(drEquipDataCollected("EquipDatGasMeter"))) Then
            GasProduction = MNDbl(dr("Mcfd")) * HoursProduced / 24.0
            ' With bCheckMeter, the existing CheckMeterGasProduction is kept while GasProduction
            ' is still replaced.
            If bCheckMeter = False Then
                drDaily("CheckMeterGasProduction") = GasProduction
            End If
            drDaily("GasProduction") = GasProduction
        End If

        ' False is returned here only after all prorated volumes have been written to the row.
        If bError = True Then prvCalcAndValidateWelltestAndStatus = False : Exit Function


        prvCalcAndValidateWelltestAndStatus = True
    End Function


End Class
