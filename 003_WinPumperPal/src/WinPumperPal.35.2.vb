Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Dated equipment records (Pumping Unit, Plunger, Compressor, Sub Pump, Well, Notes, Other)"

    ' Each sub-tab shows the lease's records up to the daily date (newest first) and its date list
    ' picks one. Notes are the Notes column of the Other records, so both sub-tabs share them.

    ''' <summary>
    ''' With no record on a dated sub-tab, only its date list and Add button stay enabled: there
    ''' is nothing to edit, save or delete. With records, the list shows the current one's date.
    ''' </summary>
    Private Sub prvEnableEquipmentRecord(ByVal ctlPage As Control, ByVal bs As BindingSource, ByVal cboDate As DevExpress.XtraEditors.LookUpEdit, ByVal btnAdd As Button)
        ' An empty binding source means no record for this lease up to the daily date, so every
        ' editing control of the page is switched off below.
        Dim bRecord As Boolean = (bs.Count > 0)
        For Each ctl As Control In ctlPage.Controls
            ' Only the page's direct children are switched; a disabled panel or group box also
            ' disables what it holds. Labels keep their normal look, and the date list and Add
            ' button stay usable so a first record can be added.
            If ctl IsNot cboDate AndAlso ctl IsNot btnAdd AndAlso Not TypeOf ctl Is Label Then ctl.Enabled = bRecord
        Next
        ' Setting the list to the current record's date raises its EditValueChanged handler, but
        ' prvFindEquipmentDate then returns -1, so nothing is saved or moved. With no record the
        ' list keeps whatever value it had.
        If bRecord Then cboDate.EditValue = bs.Current("Date")
    End Sub

    ''' <summary>
    ''' The position of the record whose date is chosen in cboDate, -1 when the choice is the
    ''' current record already or none.
    ''' </summary>
    Private Function prvFindEquipmentDate(ByVal bs As BindingSource, ByVal cboDate As DevExpress.XtraEditors.LookUpEdit) As Integer
        ' An empty date list gives -1, so the handlers do nothing.
        If IsNothing2(cboDate.EditValue) Then Return -1
        ' Find gives -1 when no record has that date. With an empty source Position is also -1, so
        ' the next test returns -1 as well.
        Dim i As Integer = bs.Find("Date", cboDate.EditValue)
        ' Example: records at positions 0, 1 and 2 with position 0 shown; choosing the date of
        ' position 2 returns 2, while choosing the shown date returns -1. Without this test, a
        ' list set by code to the current date would start a needless save.
        If i = bs.Position Then Return -1
        Return i
    End Function

    ''' <summary>
    ''' The code's Yes/No question before the shown record is deleted.
    ''' </summary>
    Private Function prvDeleteEquipmentQuestion(ByVal sEquipment As String, ByVal bs As BindingSource) As Boolean
        ' With no current record, the delete handlers treat the question as declined and remove
        ' nothing.
        If bs.Current Is Nothing Then Return False
        ' Button2 (No) is the default, so pressing Enter does not delete. The record's date is
        ' formatted by Sd inside the question, and only a Yes answer returns True.
        Return YesNoWarningMsg("Are you sure you want to delete the " & sEquipment & " of '" & Sd(CDate(bs.Current("Date"))) & "'?", sApp, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes
    End Function

    '--- Pumping Unit ---------------------------------------------------------------------------

    Private Sub prvEquipmentPumpingUnitSelected()
        ' The records are loaded while the selected flag is still False. Any date-list change
        ' raised during the load is therefore ignored by
        ' cboEquipmentPumpingUnitDate_EditValueChanged.
        prvLoadEquipmentPumpingUnit()
        m_bIsEquipmentPumpingUnitSelected = True
        ' Called after the load, so the enabling reflects the records just read.
        prvEnableEquipmentRecord(tpEquipPumpingUnit, m_bsEquipmentPumpingUnit, cboEquipmentPumpingUnitDate, btnAddPumpingUnit)
        ' The driver fields are set up only when a record is shown; with none they stay disabled
        ' by the call above. The driver routine can type defaults into the fields, which would
        ' have no record to go to.
        If m_bsEquipmentPumpingUnit.Count > 0 Then prvEnableEquipPumpingUnitDriverControls()
    End Sub

    Private Sub prvEquipmentPumpingUnitDeselected()
        ' Pending edits are saved while the flag still marks the sub-tab as in use, and only then
        ' is the flag cleared.
        prvSaveEquipmentPumpingUnit(True)
        m_bIsEquipmentPumpingUnitSelected = False
    End Sub

    Private Sub btnAddPumpingUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPumpingUnit.Click
        Dim dtmEquipDate As Date
        Try
            ' The shown record's edits are saved first, because the position moves to the new
            ' record below.
            prvSaveEquipmentPumpingUnit(True)
            ' The date dialog refuses dates after today and dates the lease already has in
            ' EquipmentPumpingUnit; a refusal or a cancel adds nothing.
            If prvGetNewEquipmentDate("EquipmentPumpingUnit", dtmEquipDate) Then
                prvAddCloneEquipmentPumpingUnit(m_sPropertyNumber, dtmEquipDate)
                ' The new record is found by its date and made current, so the date list and
                ' fields show it.
                m_bsEquipmentPumpingUnit.Position = m_bsEquipmentPumpingUnit.Find("Date", dtmEquipDate)
                ' Enabling runs again because the page may have been disabled when the lease had
                ' no record before.
                prvEnableEquipmentRecord(tpEquipPumpingUnit, m_bsEquipmentPumpingUnit, cboEquipmentPumpingUnitDate, btnAddPumpingUnit)
                prvEnableEquipPumpingUnitDriverControls()
            End If
        Catch ex As Exception
            ' Errors are shown to the user here instead of leaving the click handler.
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSavePumpingUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePumpingUnit.Click
        Try
            ' Unlike leaving the sub-tab or adding, the button passes False to the save routine.
            prvSaveEquipmentPumpingUnit(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnDeletePumpingUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeletePumpingUnit.Click
        Try
            If prvDeleteEquipmentQuestion("Pumping Unit", m_bsEquipmentPumpingUnit) Then
                ' RemoveCurrent takes the shown record out of the source; the save that follows
                ' writes the removal.
                m_bsEquipmentPumpingUnit.RemoveCurrent()
                prvSaveEquipmentPumpingUnit(False)
                ' Selecting again reloads the records and re-enables the page. If the last record
                ' was removed, this disables it.
                prvEquipmentPumpingUnitSelected()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub cboEquipmentPumpingUnitDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipmentPumpingUnitDate.EditValueChanged
        ' The handler acts only while the sub-tab is in use and the chosen date belongs to another
        ' record. Changes raised while loading, or made by prvEnableEquipmentRecord, stop here.
        If Not m_bIsEquipmentPumpingUnitSelected OrElse prvFindEquipmentDate(m_bsEquipmentPumpingUnit, cboEquipmentPumpingUnitDate) < 0 Then Exit Sub
        Try
            ' The record being left is saved before the position moves, so its edits go with it.
            prvSaveEquipmentPumpingUnit(True)
            m_bsEquipmentPumpingUnit.Position = m_bsEquipmentPumpingUnit.Find("Date", cboEquipmentPumpingUnitDate.EditValue)
            ' The driver fields are set up again for the newly shown record's driver type.
            prvEnableEquipPumpingUnitDriverControls()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    '--- Plunger --------------------------------------------------------------------------------

    Private Sub prvEquipmentPlungerSelected()
        ' Same load, flag and enable order as the Pumping Unit sub-tab. Here the page passed on is
        ' pnlEquipmentPlunger, so only that panel's controls are switched.
        prvLoadEquipmentPlunger()
        m_bIsEquipmentPlungerSelected = True
        ' The Plunger sub-tab has no extra field setup after enabling.
        prvEnableEquipmentRecord(pnlEquipmentPlunger, m_bsEquipmentPlunger, cboEquipmentPlungerDate, btnAddPlunger)
    End Sub

    Private Sub prvEquipmentPlungerDeselected()
        ' The Plunger records are saved before the sub-tab is marked as no longer in use.
        prvSaveEquipmentPlunger(True)
        m_bIsEquipmentPlungerSelected = False
    End Sub

    Private Sub btnAddPlunger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPlunger.Click
        Dim dtmEquipDate As Date
        Try
            ' The shown Plunger record is saved before a new date is asked for.
            prvSaveEquipmentPlunger(True)
            ' The new date is checked against the EquipmentPlunger records of the lease.
            If prvGetNewEquipmentDate("EquipmentPlunger", dtmEquipDate) Then
                prvAddCloneEquipmentPlunger(m_sPropertyNumber, dtmEquipDate)
                m_bsEquipmentPlunger.Position = m_bsEquipmentPlunger.Find("Date", dtmEquipDate)
                prvEnableEquipmentRecord(pnlEquipmentPlunger, m_bsEquipmentPlunger, cboEquipmentPlungerDate, btnAddPlunger)
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSavePlunger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePlunger.Click
        Try
            prvSaveEquipmentPlunger(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnDeletePlunger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeletePlunger.Click
        Try
            If prvDeleteEquipmentQuestion("Plunger", m_bsEquipmentPlunger) Then
                m_bsEquipmentPlunger.RemoveCurrent()
                prvSaveEquipmentPlunger(False)
                ' Reloads and re-enables the Plunger panel after the removal.
                prvEquipmentPlungerSelected()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub cboEquipmentPlungerDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipmentPlungerDate.EditValueChanged
        ' The same guards as the Pumping Unit date list, with the Plunger flag and source.
        If Not m_bIsEquipmentPlungerSelected OrElse prvFindEquipmentDate(m_bsEquipmentPlunger, cboEquipmentPlungerDate) < 0 Then Exit Sub
        Try
            prvSaveEquipmentPlunger(True)
            m_bsEquipmentPlunger.Position = m_bsEquipmentPlunger.Find("Date", cboEquipmentPlungerDate.EditValue)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    '--- Compressor -----------------------------------------------------------------------------

    Private Sub prvEquipmentCompressorSelected()
        ' Load, then flag, then enable: the same order as the other dated sub-tabs.
        prvLoadEquipmentCompressor()
        m_bIsEquipmentCompressorSelected = True
        prvEnableEquipmentRecord(tpEquipCompressor, m_bsEquipmentCompressor, cboEquipmentCompressorDate, btnAddCompressor)
        ' With a record, both the compressor fields and its driver fields are set up for the
        ' values shown.
        If m_bsEquipmentCompressor.Count > 0 Then
            prvEnableEquipCompressorControls()
            prvEnableEquipCompressorDriverControls()
        End If
    End Sub

    Private Sub prvEquipmentCompressorDeselected()
        prvSaveEquipmentCompressor(True)
        m_bIsEquipmentCompressorSelected = False
    End Sub

    Private Sub btnAddCompressor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCompressor.Click
        Dim dtmEquipDate As Date
        Try
            ' The shown Compressor record is saved before a new date is asked for.
            prvSaveEquipmentCompressor(True)
            If prvGetNewEquipmentDate("EquipmentCompressor", dtmEquipDate) Then
                prvAddCloneEquipmentCompressor(m_sPropertyNumber, dtmEquipDate)
                m_bsEquipmentCompressor.Position = m_bsEquipmentCompressor.Find("Date", dtmEquipDate)
                prvEnableEquipmentRecord(tpEquipCompressor, m_bsEquipmentCompressor, cboEquipmentCompressorDate, btnAddCompressor)
                ' Both setups run for the new record, which the Add clone fills.
                prvEnableEquipCompressorControls()
                prvEnableEquipCompressorDriverControls()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSaveCompressor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCompressor.Click
        Try
            prvSaveEquipmentCompressor(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnDeleteCompressor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCompressor.Click
        Try
            If prvDeleteEquipmentQuestion("Compressor", m_bsEquipmentCompressor) Then
                m_bsEquipmentCompressor.RemoveCurrent()
                ' The save writes the removal before the sub-tab is reloaded.
                prvSaveEquipmentCompressor(False)
                prvEquipmentCompressorSelected()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub cboEquipmentCompressorDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipmentCompressorDate.EditValueChanged
        If Not m_bIsEquipmentCompressorSelected OrElse prvFindEquipmentDate(m_bsEquipmentCompressor, cboEquipmentCompressorDate) < 0 Then Exit Sub
        Try
            ' The record being left is saved before the position moves.
            prvSaveEquipmentCompressor(True)
            m_bsEquipmentCompressor.Position = m_bsEquipmentCompressor.Find("Date", cboEquipmentCompressorDate.EditValue)
            ' The compressor and driver fields are set up again for the record now shown.
            prvEnableEquipCompressorControls()
            prvEnableEquipCompressorDriverControls()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    '--- Sub Pump -------------------------------------------------------------------------------

    Private Sub prvEquipmentSubPumpSelected()
        ' The Sub Pump records are loaded before the flag is set.
        prvLoadEquipmentSubPump()
        m_bIsEquipmentSubPumpSelected = True
        ' pnlEquipSubPump is the page whose controls are switched.
        prvEnableEquipmentRecord(pnlEquipSubPump, m_bsEquipmentSubPump, cboEquipmentSubPumpDate, btnAddSubPump)
    End Sub

    Private Sub prvEquipmentSubPumpDeselected()
        prvSaveEquipmentSubPump(True)
        m_bIsEquipmentSubPumpSelected = False
    End Sub

    Private Sub btnAddSubPump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSubPump.Click
        Dim dtmEquipDate As Date
        Try
            ' The shown Sub Pump record is saved before a new date is asked for.
            prvSaveEquipmentSubPump(True)
            If prvGetNewEquipmentDate("EquipmentSubPump", dtmEquipDate) Then
                prvAddCloneEquipmentSubPump(m_sPropertyNumber, dtmEquipDate)
                m_bsEquipmentSubPump.Position = m_bsEquipmentSubPump.Find("Date", dtmEquipDate)
                prvEnableEquipmentRecord(pnlEquipSubPump, m_bsEquipmentSubPump, cboEquipmentSubPumpDate, btnAddSubPump)
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSaveSubPump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveSubPump.Click
        Try
            prvSaveEquipmentSubPump(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnDeleteSubPump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteSubPump.Click
        Try
            If prvDeleteEquipmentQuestion("Sub Pump", m_bsEquipmentSubPump) Then
                m_bsEquipmentSubPump.RemoveCurrent()
                ' The removal is saved, then the panel is reloaded.
                prvSaveEquipmentSubPump(False)
                prvEquipmentSubPumpSelected()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub cboEquipmentSubPumpDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipmentSubPumpDate.EditValueChanged
        ' The same guards with the Sub Pump flag and source.
        If Not m_bIsEquipmentSubPumpSelected OrElse prvFindEquipmentDate(m_bsEquipmentSubPump, cboEquipmentSubPumpDate) < 0 Then Exit Sub
        Try
            prvSaveEquipmentSubPump(True)
            m_bsEquipmentSubPump.Position = m_bsEquipmentSubPump.Find("Date", cboEquipmentSubPumpDate.EditValue)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    '--- Well -----------------------------------------------------------------------------------

    Private Sub prvEquipmentWellSelected()
        ' The Well records are loaded before the flag is set.
        prvLoadEquipmentWell()
        m_bIsEquipmentWellSelected = True
        ' For Well the whole tab page tpEquipWell is switched, not a panel.
        prvEnableEquipmentRecord(tpEquipWell, m_bsEquipmentWell, cboEquipmentWellDate, btnAddEquipWell)
    End Sub

    Private Sub prvEquipmentWellDeselected()
        prvSaveEquipmentWell(True)
        m_bIsEquipmentWellSelected = False
    End Sub

    Private Sub btnAddEquipWell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddEquipWell.Click
        Dim dtmEquipDate As Date
        Try
            prvSaveEquipmentWell(True)
            ' The new date is checked against the lease's EquipmentWell records.
            If prvGetNewEquipmentDate("EquipmentWell", dtmEquipDate) Then
                prvAddCloneEquipmentWell(m_sPropertyNumber, dtmEquipDate)
                m_bsEquipmentWell.Position = m_bsEquipmentWell.Find("Date", dtmEquipDate)
                prvEnableEquipmentRecord(tpEquipWell, m_bsEquipmentWell, cboEquipmentWellDate, btnAddEquipWell)
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSaveEquipWell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveEquipWell.Click
        Try
            prvSaveEquipmentWell(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnDeleteEquipWell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteEquipWell.Click
        Try
            If prvDeleteEquipmentQuestion("Well", m_bsEquipmentWell) Then
                m_bsEquipmentWell.RemoveCurrent()
                prvSaveEquipmentWell(False)
                ' The sub-tab is reloaded so that it shows the record now current.
                prvEquipmentWellSelected()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub cboEquipmentWellDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipmentWellDate.EditValueChanged
        ' The same guards with the Well flag and source.
        If Not m_bIsEquipmentWellSelected OrElse prvFindEquipmentDate(m_bsEquipmentWell, cboEquipmentWellDate) < 0 Then Exit Sub
        Try
            prvSaveEquipmentWell(True)
            m_bsEquipmentWell.Position = m_bsEquipmentWell.Find("Date", cboEquipmentWellDate.EditValue)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    '--- Notes (the Notes column of the Other records) ------------------------------------------

    Private Sub prvEquipmentNotesSelected()
        ' Notes have no table of their own. Loading the Other records fills m_bsEquipmentOther,
        ' which both sub-tabs are bound to.
        prvLoadEquipmentOther()
        m_bIsEquipmentNotesSelected = True
        ' Only pnlEquipNotes and the Notes date list are switched, although the records are the
        ' Other ones.
        prvEnableEquipmentRecord(pnlEquipNotes, m_bsEquipmentOther, cboEquipmentNotesDate, btnAddEquipNotes)
    End Sub

    Private Sub prvEquipmentNotesDeselected()
        ' Leaving Notes saves the Other records, since the notes are stored in them.
        prvSaveEquipmentOther(True)
        m_bIsEquipmentNotesSelected = False
    End Sub

    '--- Other and Notes: one record by date ----------------------------------------------------

    Private Sub btnAddEquipOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddEquipOther.Click, btnAddEquipNotes.Click
        ' One handler serves both Add buttons, so a new date adds one Other record that carries
        ' both the notes and the other equipment.
        Dim dtmEquipDate As Date
        Try
            prvSaveEquipmentOther(True)
            If prvGetNewEquipmentDate("EquipmentOther", dtmEquipDate) Then
                prvAddCloneEquipmentOther(m_sPropertyNumber, dtmEquipDate)
                m_bsEquipmentOther.Position = m_bsEquipmentOther.Find("Date", dtmEquipDate)
                ' The sub-tab to enable is chosen from the Notes flag, because either button can
                ' lead here.
                prvEnableEquipmentOtherRecord()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSaveEquipOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveEquipOther.Click, btnSaveEquipNotes.Click
        Try
            ' Either Save button saves the same Other records.
            prvSaveEquipmentOther(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnDeleteEquipOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteEquipOther.Click, btnDeleteEquipNotes.Click
        Try
            ' The question names both notes and other equipment, since removing the record removes
            ' both.
            If prvDeleteEquipmentQuestion("notes and other equipment", m_bsEquipmentOther) Then
                m_bsEquipmentOther.RemoveCurrent()
                prvSaveEquipmentOther(False)
                ' The sub-tab in use is reloaded. When Notes is not flagged, the Other sub-tab is
                ' reloaded.
                If m_bIsEquipmentNotesSelected Then prvEquipmentNotesSelected() Else prvEquipmentOtherSelected()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub cboEquipmentOtherDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipmentOtherDate.EditValueChanged, cboEquipmentNotesDate.EditValueChanged
        ' Both date lists raise this handler, so the sender decides which list's value is read.
        Dim cboDate As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
        ' Each list acts only while its own sub-tab is in use, because both move the one binding
        ' source m_bsEquipmentOther.
        If Not ((cboDate Is cboEquipmentOtherDate And m_bIsEquipmentOtherSelected) Or (cboDate Is cboEquipmentNotesDate And m_bIsEquipmentNotesSelected)) Then Exit Sub
        ' Dates that are empty, unknown or already shown leave the record as it is.
        If prvFindEquipmentDate(m_bsEquipmentOther, cboDate) < 0 Then Exit Sub
        Try
            ' The Other record being left is saved before the position moves.
            prvSaveEquipmentOther(True)
            m_bsEquipmentOther.Position = m_bsEquipmentOther.Find("Date", cboDate.EditValue)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Enables the Other or the Notes sub-tab, whichever is in use, for its current record.
    ''' </summary>
    Private Sub prvEnableEquipmentOtherRecord()
        ' While Notes is flagged its panel and date list are used; otherwise those of Other are
        ' used.
        If m_bIsEquipmentNotesSelected Then
            prvEnableEquipmentRecord(pnlEquipNotes, m_bsEquipmentOther, cboEquipmentNotesDate, btnAddEquipNotes)
        Else
            prvEnableEquipmentRecord(pnlEquipOther, m_bsEquipmentOther, cboEquipmentOtherDate, btnAddEquipOther)
        End If
    End Sub

#End Region

End Class
