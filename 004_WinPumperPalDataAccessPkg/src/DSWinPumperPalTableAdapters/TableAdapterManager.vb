Option Strict Off
Option Explicit On

Namespace DSWinPumperPalTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Saves every pending insert, update and delete in the dataset through the managed
        ''' adapters, on one connection and inside one transaction. Returns the sum of the counts
        ''' reported by the insert, update and delete steps. A dataset with no changes returns 0
        ''' without touching the database. On any failure the transaction is rolled back, the
        ''' dataset is restored as far as BackupDataSetBeforeUpdate allows, and the exception is
        ''' raised again to the caller. On both success and failure, every adapter gets its original
        ''' connection back and its transaction cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DSWinPumperPal) As Integer
            ' A null dataset is rejected before any connection or adapter is touched.
            If (dataSet Is Nothing) Then
                ' The exception names the parameter "dataSet". At this point no connection,
                ' transaction or backup exists yet, so nothing has to be undone.
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With nothing pending, the method returns before checking adapters, opening a
            ' connection or beginning a transaction. An empty save therefore costs no database
            ' work.
            If (dataSet.HasChanges = false) Then
                ' HasChanges with no argument reports whether any table holds an Added, Modified
                ' or Deleted row. This return comes before every configuration check, so an
                ' unchanged dataset returns 0 even when an adapter's connection does not match or
                ' no connection is set. Those errors only show up once there is something to save.
                Return 0
            End If
            ' Every adapter that is set must pass MatchTableAdapterConnection before anything is
            ' opened. A mismatch throws here with no SQL sent and no adapter changed. Adapters
            ' left as Nothing are skipped in this check and in every later step. The checks run in
            ' field order, so the first failing adapter decides which one is reported.
            If ((Not (Me._leaseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._leaseTableAdapter.Connection) = false)) Then
                ' Every check raises the same message text, so the exception does not say which
                ' adapter failed, and it carries no parameter name. Only the fixed order of the
                ' checks, with lease first, tells a maintainer which field was being tested. Each
                ' check reads the adapter's own Connection, before any swap happens further down.
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            ' This runs only when the lease check passed. A company adapter with a mismatched
            ' connection is therefore reported only when lease is Nothing or matches, and each
            ' later check depends on all the checks before it in the same way.
            If ((Not (Me._companyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._companyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._contactTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._contactTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentGasMeterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentGasMeterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentDataCollectedTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentDataCollectedTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentOtherTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentOtherTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pumperTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pumperTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._producingMethodLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._producingMethodLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._leaseStatusLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._leaseStatusLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tapTypeLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tapTypeLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tankTypeLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tankTypeLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tankUseLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tankUseLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._calcMethodLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._calcMethodLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gasMeterTypeLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gasMeterTypeLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentTankTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentTankTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ticketTypeLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ticketTypeLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._statusLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._statusLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._reasonLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reasonLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cylinderTypeLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cylinderTypeLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyCompressorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyCompressorTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyPlungerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyPlungerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyDehydratorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyDehydratorTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyWellTestTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyWellTestTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyStatusTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyStatusTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyOtherDailyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyOtherDailyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyOtherMonthlyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyOtherMonthlyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyRunTicketTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyRunTicketTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyWaterHaulsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyWaterHaulsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._mechReasonLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mechReasonLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyPlungerPreviousOneDayTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyPlungerPreviousOneDayTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyPlungerPreviousTwoDayTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyPlungerPreviousTwoDayTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyLACTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyLACTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyWaterMeterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyWaterMeterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dispositionCodeLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dispositionCodeLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyTicketTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyTicketTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._monthlyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._monthlyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._settingsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._settingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentCompressorTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentCompressorTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentPlungerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentPlungerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentPumpingUnitTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentPumpingUnitTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentSubPumpTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentSubPumpTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._equipmentWellTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._equipmentWellTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._condReasonLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._condReasonLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pumpingUnitReasonLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pumpingUnitReasonLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            ' _lease2TableAdapter is a field of its own and is checked here like any other. If it
            ' held the same instance as _leaseTableAdapter, both checks would pass, and the
            ' duplicate would only surface later, when the second revertConnections.Add uses the
            ' same key.
            If ((Not (Me._lease2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lease2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            ' _lookup2TableAdapter is tested on its own, independently of _lookupTableAdapter. The
            ' two fields are never compared with each other here.
            If ((Not (Me._lookup2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lookup2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyOilMeterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyOilMeterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._groupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._groupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            ' This is the last of the checks. When it passes, every adapter field that is set has
            ' matched. The same adapters appear in the same order in the check, preparation and
            ' restore sections.
            If ((Not (Me._transporterLookupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._transporterLookupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            ' All adapters are moved onto this one connection below. If it is Nothing, the method
            ' stops here, before any connection is opened or transaction begun.
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            ' Me.Connection is read once and kept in workConnection. The cast for each adapter,
            ' BeginTransaction and the Close in Finally all use this one object, even if the
            ' property would later return something else.
            If (workConnection Is Nothing) Then
                ' This is an ApplicationException, not an ArgumentException, so a caller that
                ' catches only the mismatch error above will not catch this one. Like those
                ' checks, it fires only after HasChanges was true and before any connection is
                ' opened.
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            ' The flag starts as False and becomes True only after Open returns below. If Open
            ' throws, the flag stays False, but that exception leaves the method before the Try
            ' block, so the Finally never runs for it.
            Dim workConnOpened As Boolean = false
            ' State is a flag set, so Broken is tested with And. Closing a broken connection puts
            ' it back in the Closed state, so the check on the next line reopens it instead of
            ' starting a transaction on a dead link.
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                ' Worked case: the caller opened the connection and it later broke. Close moves it
                ' to Closed, the next check reopens it and sets workConnOpened to True, and the
                ' Finally block then closes it. The caller gets the connection back closed, not
                ' open.
                workConnection.Close
            End If
            ' The connection is opened only if it is closed. workConnOpened records that this
            ' method owns the open, so the Finally block closes only a connection opened here. A
            ' connection the caller opened beforehand is left open for the caller.
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                ' Open runs outside the Try block. If it throws, no adapter has been rewired and
                ' no transaction exists, so the exception reaches the caller directly with nothing
                ' to restore.
                workConnection.Open
                ' This is the only place the flag becomes True, and it happens only after Open has
                ' returned normally.
                workConnOpened = true
            End If
            ' This single transaction is handed to every adapter below, so all inserts, updates
            ' and deletes across all tables commit or roll back together.
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            ' A Nothing transaction stops the save before any adapter is touched or any SQL is
            ' sent.
            If (workTransaction Is Nothing) Then
                ' This exception is also raised outside the Try block, so no rollback and no
                ' adapter restore run for it. At this point every adapter still holds its own
                ' connection and transaction, because none has been touched yet.
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            ' allChangedRows and allAddedRows start empty. Nothing in this method adds to them
            ' except the three Update calls, so after a failure they hold only the rows reached
            ' before the exception. allChangedRows is shared by the update and delete steps, and
            ' allAddedRows by the insert step and, for bookkeeping, the update step.
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            ' Both lists are reference objects passed to the helpers, so rows the helpers record
            ' land in these same instances. They are declared before the Try because the Catch and
            ' Finally blocks are separate scopes in VB. The accept loops after Commit and the
            ' repair loop in Catch read them there.
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            ' Records which adapters had AcceptChangesDuringUpdate turned off here, so the Finally
            ' block restores exactly that set and no other.
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            ' Maps each adapter to the connection it had before the swap, so the Finally block can
            ' hand it back. Add throws on a duplicate key, so assigning the same adapter instance
            ' to two properties raises an ArgumentException inside the Try block. That exception
            ' is rolled back like any other failure.
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            ' Running total of the counts returned by the three update steps. It starts at 0 and
            ' is returned only on success.
            Dim result As Integer = 0
            ' This stays Nothing unless BackupDataSetBeforeUpdate is True, and the Catch block
            ' reads it only inside a test of that same property. It is declared outside the Try so
            ' the Catch can see it.
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            ' The backup is a full copy of the dataset, including row states and original values,
            ' so it roughly doubles memory for the length of the call. Without it, restoring after
            ' a failure is limited to resetting the added rows.
            If Me.BackupDataSetBeforeUpdate Then
                ' The copy is a plain DataSet, not a DSWinPumperPal. It needs no typed members,
                ' because its only use is being merged back into the typed dataset in the Catch
                ' block.
                backupDataSet = New Global.System.Data.DataSet
                ' Merging into an empty DataSet brings over the tables and columns along with
                ' every row. Each row keeps its RowState and its original values, so a Modified or
                ' Deleted row comes back in that same state on restore.
                backupDataSet.Merge(dataSet)
            End If
            ' By here, workConnection and workTransaction are both known not to be Nothing. The
            ' Catch and Finally blocks rely on that when they call Rollback and Close without
            ' testing either one.
            Try 
                '---- Prepare for update -----------
                If (Not (Me._leaseTableAdapter) Is Nothing) Then
                    ' The adapter's own connection is stored before it is replaced, so the Finally
                    ' block can put it back even when the save fails.
                    revertConnections.Add(Me._leaseTableAdapter, Me._leaseTableAdapter.Connection)
                    ' The shared connection and transaction are cast to the SQL Server Compact
                    ' types. A connection of any other type throws InvalidCastException here,
                    ' inside the Try block, and is handled like any other failure. The same cast
                    ' is repeated for every adapter below.
                    Me._leaseTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    ' Setting the transaction makes this adapter's commands run inside the shared
                    ' transaction, so its changes commit or roll back together with every other
                    ' table's.
                    Me._leaseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    ' AcceptChangesDuringUpdate is switched off so that rows keep their Added,
                    ' Modified or Deleted state after this adapter's Update call returns. If a
                    ' later step fails and the transaction is rolled back, the dataset still shows
                    ' every row as pending instead of claiming changes the database no longer
                    ' holds. Rows are accepted only after Commit succeeds. Only adapters that had
                    ' the flag on are recorded, so the Finally block turns it back on for those
                    ' alone. An adapter whose flag was already off keeps it off.
                    If Me._leaseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        ' The flag is cleared on the inner data adapter reached through Adapter,
                        ' not on the table adapter. AcceptChangesDuringUpdate is a property of the
                        ' DataAdapter that performs the Update calls.
                        Me._leaseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        ' The adapter object itself is stored, and the Finally block sets its flag
                        ' back to true from this list.
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._leaseTableAdapter.Adapter)
                    End If
                End If
                ' This block runs only after the whole lease block has finished. If an exception
                ' left the lease block early, this block and every later one are skipped, and
                ' those adapters keep their own connection, transaction and flag.
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    ' The dictionary key is the table adapter object itself, while the flag list
                    ' below stores its inner Adapter. The two collections track different objects
                    ' for the same table.
                    revertConnections.Add(Me._companyTableAdapter, Me._companyTableAdapter.Connection)
                    ' SqlCeConnection.BeginTransaction returns an SqlCeTransaction. So whenever
                    ' this connection cast succeeds, the transaction cast on the next line
                    ' succeeds as well.
                    Me._companyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._companyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        ' The list gets one entry per table whose flag was on. With the lease and
                        ' company flags both on, it holds two inner adapters at this point.
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._contactTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._contactTableAdapter, Me._contactTableAdapter.Connection)
                    Me._contactTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._contactTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._contactTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._contactTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._contactTableAdapter.Adapter)
                    End If
                End If
                ' If the three adapters before this one are all set, revertConnections holds 3
                ' entries here and 4 after this Add. An adapter left as Nothing adds no entry.
                If (Not (Me._equipmentGasMeterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentGasMeterTableAdapter, Me._equipmentGasMeterTableAdapter.Connection)
                    Me._equipmentGasMeterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentGasMeterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentGasMeterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentGasMeterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentGasMeterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentDataCollectedTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentDataCollectedTableAdapter, Me._equipmentDataCollectedTableAdapter.Connection)
                    Me._equipmentDataCollectedTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentDataCollectedTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentDataCollectedTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentDataCollectedTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentDataCollectedTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentOtherTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentOtherTableAdapter, Me._equipmentOtherTableAdapter.Connection)
                    Me._equipmentOtherTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentOtherTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentOtherTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentOtherTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentOtherTableAdapter.Adapter)
                    End If
                End If
                ' When _pumperTableAdapter is Nothing, this whole block is skipped: no dictionary
                ' entry, no transaction, no flag change. The matching block in Finally skips it by
                ' the same test.
                If (Not (Me._pumperTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pumperTableAdapter, Me._pumperTableAdapter.Connection)
                    Me._pumperTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pumperTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._pumperTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pumperTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pumperTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._producingMethodLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._producingMethodLookupTableAdapter, Me._producingMethodLookupTableAdapter.Connection)
                    Me._producingMethodLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._producingMethodLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._producingMethodLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._producingMethodLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._producingMethodLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._leaseStatusLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._leaseStatusLookupTableAdapter, Me._leaseStatusLookupTableAdapter.Connection)
                    Me._leaseStatusLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leaseStatusLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._leaseStatusLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._leaseStatusLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._leaseStatusLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tapTypeLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tapTypeLookupTableAdapter, Me._tapTypeLookupTableAdapter.Connection)
                    Me._tapTypeLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tapTypeLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tapTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tapTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tapTypeLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tankTypeLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tankTypeLookupTableAdapter, Me._tankTypeLookupTableAdapter.Connection)
                    Me._tankTypeLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tankTypeLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tankTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tankTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tankTypeLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tankUseLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tankUseLookupTableAdapter, Me._tankUseLookupTableAdapter.Connection)
                    Me._tankUseLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tankUseLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tankUseLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tankUseLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tankUseLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._calcMethodLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._calcMethodLookupTableAdapter, Me._calcMethodLookupTableAdapter.Connection)
                    Me._calcMethodLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._calcMethodLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._calcMethodLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._calcMethodLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._calcMethodLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gasMeterTypeLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gasMeterTypeLookupTableAdapter, Me._gasMeterTypeLookupTableAdapter.Connection)
                    Me._gasMeterTypeLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._gasMeterTypeLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._gasMeterTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gasMeterTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gasMeterTypeLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentTankTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentTankTableAdapter, Me._equipmentTankTableAdapter.Connection)
                    Me._equipmentTankTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentTankTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentTankTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentTankTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentTankTableAdapter.Adapter)
                    End If
                End If
                ' Worked count: _dailyTableAdapter is sixteenth in order. With every earlier
                ' adapter set, this Add makes the sixteenth dictionary entry.
                If (Not (Me._dailyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyTableAdapter, Me._dailyTableAdapter.Connection)
                    Me._dailyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ticketTypeLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ticketTypeLookupTableAdapter, Me._ticketTypeLookupTableAdapter.Connection)
                    Me._ticketTypeLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ticketTypeLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ticketTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ticketTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ticketTypeLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._statusLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._statusLookupTableAdapter, Me._statusLookupTableAdapter.Connection)
                    Me._statusLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._statusLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._statusLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._statusLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._statusLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reasonLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reasonLookupTableAdapter, Me._reasonLookupTableAdapter.Connection)
                    Me._reasonLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._reasonLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._reasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reasonLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cylinderTypeLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cylinderTypeLookupTableAdapter, Me._cylinderTypeLookupTableAdapter.Connection)
                    Me._cylinderTypeLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._cylinderTypeLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._cylinderTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cylinderTypeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cylinderTypeLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyCompressorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyCompressorTableAdapter, Me._dailyCompressorTableAdapter.Connection)
                    Me._dailyCompressorTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyCompressorTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyCompressorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyCompressorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyCompressorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyPlungerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyPlungerTableAdapter, Me._dailyPlungerTableAdapter.Connection)
                    Me._dailyPlungerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyPlungerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyPlungerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyPlungerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyPlungerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyDehydratorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyDehydratorTableAdapter, Me._dailyDehydratorTableAdapter.Connection)
                    Me._dailyDehydratorTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyDehydratorTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyDehydratorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyDehydratorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyDehydratorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyWellTestTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyWellTestTableAdapter, Me._dailyWellTestTableAdapter.Connection)
                    Me._dailyWellTestTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyWellTestTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyWellTestTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyWellTestTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyWellTestTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyStatusTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyStatusTableAdapter, Me._dailyStatusTableAdapter.Connection)
                    Me._dailyStatusTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyStatusTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyStatusTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyStatusTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyStatusTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyOtherDailyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyOtherDailyTableAdapter, Me._dailyOtherDailyTableAdapter.Connection)
                    Me._dailyOtherDailyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyOtherDailyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyOtherDailyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyOtherDailyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyOtherDailyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyOtherMonthlyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyOtherMonthlyTableAdapter, Me._dailyOtherMonthlyTableAdapter.Connection)
                    Me._dailyOtherMonthlyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyOtherMonthlyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyOtherMonthlyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyOtherMonthlyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyOtherMonthlyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyRunTicketTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyRunTicketTableAdapter, Me._dailyRunTicketTableAdapter.Connection)
                    Me._dailyRunTicketTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyRunTicketTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyRunTicketTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyRunTicketTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyRunTicketTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyWaterHaulsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyWaterHaulsTableAdapter, Me._dailyWaterHaulsTableAdapter.Connection)
                    Me._dailyWaterHaulsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyWaterHaulsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyWaterHaulsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyWaterHaulsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyWaterHaulsTableAdapter.Adapter)
                    End If
                End If
                ' If a cast or a duplicate Add throws at this point, the adapters before this one
                ' already run on the shared connection and transaction. This one and all later
                ' ones still hold their own, and control goes straight to the Catch block.
                If (Not (Me._mechReasonLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mechReasonLookupTableAdapter, Me._mechReasonLookupTableAdapter.Connection)
                    Me._mechReasonLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._mechReasonLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._mechReasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mechReasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mechReasonLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyPlungerPreviousOneDayTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyPlungerPreviousOneDayTableAdapter, Me._dailyPlungerPreviousOneDayTableAdapter.Connection)
                    Me._dailyPlungerPreviousOneDayTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyPlungerPreviousOneDayTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyPlungerPreviousOneDayTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyPlungerPreviousOneDayTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyPlungerPreviousOneDayTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyPlungerPreviousTwoDayTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyPlungerPreviousTwoDayTableAdapter, Me._dailyPlungerPreviousTwoDayTableAdapter.Connection)
                    Me._dailyPlungerPreviousTwoDayTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyPlungerPreviousTwoDayTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyPlungerPreviousTwoDayTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyPlungerPreviousTwoDayTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyPlungerPreviousTwoDayTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyLACTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyLACTTableAdapter, Me._dailyLACTTableAdapter.Connection)
                    Me._dailyLACTTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyLACTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyLACTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyLACTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyLACTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyWaterMeterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyWaterMeterTableAdapter, Me._dailyWaterMeterTableAdapter.Connection)
                    Me._dailyWaterMeterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyWaterMeterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyWaterMeterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyWaterMeterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyWaterMeterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dispositionCodeLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dispositionCodeLookupTableAdapter, Me._dispositionCodeLookupTableAdapter.Connection)
                    Me._dispositionCodeLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dispositionCodeLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dispositionCodeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dispositionCodeLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dispositionCodeLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyTicketTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyTicketTableAdapter, Me._dailyTicketTableAdapter.Connection)
                    Me._dailyTicketTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyTicketTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyTicketTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyTicketTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyTicketTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._monthlyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._monthlyTableAdapter, Me._monthlyTableAdapter.Connection)
                    Me._monthlyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._monthlyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._monthlyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._monthlyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._monthlyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._settingsTableAdapter, Me._settingsTableAdapter.Connection)
                    Me._settingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._settingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._settingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentCompressorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentCompressorTableAdapter, Me._equipmentCompressorTableAdapter.Connection)
                    Me._equipmentCompressorTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentCompressorTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentCompressorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentCompressorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentCompressorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentPlungerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentPlungerTableAdapter, Me._equipmentPlungerTableAdapter.Connection)
                    Me._equipmentPlungerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentPlungerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentPlungerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentPlungerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentPlungerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentPumpingUnitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentPumpingUnitTableAdapter, Me._equipmentPumpingUnitTableAdapter.Connection)
                    Me._equipmentPumpingUnitTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentPumpingUnitTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentPumpingUnitTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentPumpingUnitTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentPumpingUnitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentSubPumpTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentSubPumpTableAdapter, Me._equipmentSubPumpTableAdapter.Connection)
                    Me._equipmentSubPumpTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentSubPumpTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentSubPumpTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentSubPumpTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentSubPumpTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentWellTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentWellTableAdapter, Me._equipmentWellTableAdapter.Connection)
                    Me._equipmentWellTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentWellTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._equipmentWellTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._equipmentWellTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentWellTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._condReasonLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._condReasonLookupTableAdapter, Me._condReasonLookupTableAdapter.Connection)
                    Me._condReasonLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._condReasonLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._condReasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._condReasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._condReasonLookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lookupTableAdapter, Me._lookupTableAdapter.Connection)
                    Me._lookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._lookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._lookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lookupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pumpingUnitReasonLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pumpingUnitReasonLookupTableAdapter, Me._pumpingUnitReasonLookupTableAdapter.Connection)
                    Me._pumpingUnitReasonLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pumpingUnitReasonLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._pumpingUnitReasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pumpingUnitReasonLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pumpingUnitReasonLookupTableAdapter.Adapter)
                    End If
                End If
                ' If _lease2TableAdapter were the same object as _leaseTableAdapter, this Add is
                ' where the duplicate key is detected, because the lease entry was stored first.
                If (Not (Me._lease2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lease2TableAdapter, Me._lease2TableAdapter.Connection)
                    Me._lease2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._lease2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._lease2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lease2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lease2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lookup2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lookup2TableAdapter, Me._lookup2TableAdapter.Connection)
                    Me._lookup2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._lookup2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._lookup2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lookup2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lookup2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyOilMeterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyOilMeterTableAdapter, Me._dailyOilMeterTableAdapter.Connection)
                    Me._dailyOilMeterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyOilMeterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dailyOilMeterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyOilMeterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyOilMeterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._groupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._groupTableAdapter, Me._groupTableAdapter.Connection)
                    Me._groupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._groupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._groupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._groupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._groupTableAdapter.Adapter)
                    End If
                End If
                ' _transporterLookupTableAdapter is last in order. With every adapter set,
                ' revertConnections holds one entry per adapter field handled here once this Add
                ' returns.
                If (Not (Me._transporterLookupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transporterLookupTableAdapter, Me._transporterLookupTableAdapter.Connection)
                    Me._transporterLookupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._transporterLookupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._transporterLookupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transporterLookupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        ' With every adapter set and every flag on, the list now holds as many
                        ' inner adapters as the dictionary holds entries. With every flag already
                        ' off, it stays empty, and the restore loop in Finally is skipped.
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transporterLookupTableAdapter.Adapter)
                    End If
                End If
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    ' In this order, modified rows go before new rows. Each helper's count is
                    ' added to the running total.
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    ' In this branch inserts run second. A modified row that refers to a row added
                    ' in the same save is therefore sent before that row exists in the database.
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    ' The default branch sends new rows before modified ones, so updated rows that
                    ' point at newly added rows can find them.
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    ' Any UpdateOrder value other than UpdateInsertDelete takes this branch. The
                    ' update helper gets the same allAddedRows instance that the insert helper has
                    ' just been given.
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                ' Deleted rows are collected into allChangedRows with the updated ones, so the
                ' same accept loop after the commit handles both.
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Commit updates -----------
                workTransaction.Commit
                ' Inserted rows are accepted only after the commit, which moves them from Added to
                ' Unchanged so the next UpdateAll does not insert them a second time. The guard
                ' skips the copy when nothing was inserted. The loop walks a snapshot array of the
                ' list rather than the list itself.
                If (0 < allAddedRows.Count) Then
                    ' The array is sized Count minus one because VB array bounds are inclusive. A
                    ' list of 3 rows gives an array indexed 0 to 2.
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    ' CopyTo fills the array in list order, so rows are accepted in the order the
                    ' insert step recorded them.
                    allAddedRows.CopyTo(rows)
                    ' The counter is declared inside this If block. That lets each of the later
                    ' loops declare its own rows and i without clashing with this one.
                    Dim i As Integer = 0
                    ' rows.Length equals allAddedRows.Count at the moment of the copy. With 3 rows
                    ' the loop body runs for i = 0, 1 and 2 and stops when i reaches 3.
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        ' Sets the row to Unchanged. Without this call, the row would still look
                        ' new on the next save.
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                ' allChangedRows holds both updated and deleted rows. AcceptChanges on a Deleted
                ' row detaches it from its table, so deleted rows leave the dataset only here,
                ' after the commit has succeeded. A Modified row becomes Unchanged, and its
                ' current values become its original values for the next concurrency check.
                If (0 < allChangedRows.Count) Then
                    ' Worked size: 4 updated rows plus 1 deleted row give a Count of 5, so the
                    ' array is indexed 0 to 4.
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    ' The accept calls work on this array copy, not on the list itself.
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    ' As in the loop above, this stops when i equals the array length.
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        ' A Deleted row is removed from its table here, and a Modified row becomes
                        ' Unchanged.
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                ' Rollback undoes every statement sent by every adapter in this call. The database
                ' is back where it was before the save started, and the dataset is repaired below
                ' to match.
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    ' The backup exists whenever BackupDataSetBeforeUpdate was true at the start
                    ' of the call. This assertion checks that only in debug builds.
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    ' Clear removes every row from every table of the typed dataset, including
                    ' rows the helpers already touched. After the merge below, the dataset holds
                    ' new DataRow objects copied from the backup. Any reference the caller kept to
                    ' a row from before the save now points at a row that is no longer in a table.
                    dataSet.Clear
                    ' The tables are empty after Clear, so Merge adds every backup row as a new
                    ' row, carrying its saved RowState and original values. The dataset returns to
                    ' the pending state it had when the call began.
                    dataSet.Merge(backupDataSet)
                Else
                    ' With no backup, only the added rows are repaired. AcceptChanges comes first
                    ' because SetAdded works only on a row in the Unchanged state and throws
                    ' otherwise. The pair forces each inserted row back to Added, whatever state
                    ' the insert step left it in, so a retry inserts it again. AcceptChanges also
                    ' makes the current values the original ones, so values written into the row
                    ' during the failed insert stay in place. Updated and deleted rows are left as
                    ' they are; they were never accepted because AcceptChangesDuringUpdate was
                    ' off.
                    If (0 < allAddedRows.Count) Then
                        ' This uses the same sizing as the success path: 2 added rows give an
                        ' array indexed 0 to 1.
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        ' The repair loop walks this array copy of the list.
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            ' Each entry is a row the insert step recorded before the failure.
                            ' Rows added to the dataset but not yet reached by that step are not
                            ' in the list and are left as they are.
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            ' SetAdded returns the row to Added so the next save inserts it again.
                            row.SetAdded
                            ' The loop ends when i reaches rows.Length, so each recorded row gets
                            ' exactly one AcceptChanges and SetAdded pair.
                            i = (i + 1)
                        Loop
                    End If
                End If
                ' The failure goes on to the caller after the dataset has been restored. The
                ' Finally block still runs first and returns every adapter to its original
                ' connection.
                Throw ex
            Finally
                ' Only a connection opened by this call is closed, and it is closed before the
                ' adapters are handed back their own connections. A connection the caller opened
                ' stays open.
                If workConnOpened Then
                    ' Close acts on the shared object. Any adapter whose original connection was
                    ' this same object gets it back closed in the restore below.
                    workConnection.Close
                End If
                ' The adapters are restored in the same order they were prepared, from lease first
                ' to transporterLookup last, and each lookup uses the same object that served as
                ' the key during preparation.
                If (Not (Me._leaseTableAdapter) Is Nothing) Then
                    ' Runs on both success and failure. The connection recorded during preparation
                    ' goes back to the adapter, even if that was Nothing, and the transaction is
                    ' cleared so later fills or saves do not run on a finished transaction. The
                    ' same restore is repeated for every adapter below.
                    Me._leaseTableAdapter.Connection = CType(revertConnections(Me._leaseTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leaseTableAdapter.Transaction = Nothing
                End If
                ' An adapter that began with a separate connection of its own gets that connection
                ' back, not the shared one. Its own connection is not opened or closed by this
                ' method.
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    ' Every stored value came from an adapter's Connection property of the SqlCe
                    ' type, so the cast back from IDbConnection holds the same object that was
                    ' saved.
                    Me._companyTableAdapter.Connection = CType(revertConnections(Me._companyTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._companyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._contactTableAdapter) Is Nothing) Then
                    Me._contactTableAdapter.Connection = CType(revertConnections(Me._contactTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._contactTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentGasMeterTableAdapter) Is Nothing) Then
                    Me._equipmentGasMeterTableAdapter.Connection = CType(revertConnections(Me._equipmentGasMeterTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentGasMeterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentDataCollectedTableAdapter) Is Nothing) Then
                    Me._equipmentDataCollectedTableAdapter.Connection = CType(revertConnections(Me._equipmentDataCollectedTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentDataCollectedTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentOtherTableAdapter) Is Nothing) Then
                    Me._equipmentOtherTableAdapter.Connection = CType(revertConnections(Me._equipmentOtherTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentOtherTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pumperTableAdapter) Is Nothing) Then
                    Me._pumperTableAdapter.Connection = CType(revertConnections(Me._pumperTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pumperTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._producingMethodLookupTableAdapter) Is Nothing) Then
                    Me._producingMethodLookupTableAdapter.Connection = CType(revertConnections(Me._producingMethodLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._producingMethodLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._leaseStatusLookupTableAdapter) Is Nothing) Then
                    Me._leaseStatusLookupTableAdapter.Connection = CType(revertConnections(Me._leaseStatusLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leaseStatusLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tapTypeLookupTableAdapter) Is Nothing) Then
                    Me._tapTypeLookupTableAdapter.Connection = CType(revertConnections(Me._tapTypeLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tapTypeLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tankTypeLookupTableAdapter) Is Nothing) Then
                    Me._tankTypeLookupTableAdapter.Connection = CType(revertConnections(Me._tankTypeLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tankTypeLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tankUseLookupTableAdapter) Is Nothing) Then
                    Me._tankUseLookupTableAdapter.Connection = CType(revertConnections(Me._tankUseLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tankUseLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._calcMethodLookupTableAdapter) Is Nothing) Then
                    Me._calcMethodLookupTableAdapter.Connection = CType(revertConnections(Me._calcMethodLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._calcMethodLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gasMeterTypeLookupTableAdapter) Is Nothing) Then
                    Me._gasMeterTypeLookupTableAdapter.Connection = CType(revertConnections(Me._gasMeterTypeLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._gasMeterTypeLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentTankTableAdapter) Is Nothing) Then
                    Me._equipmentTankTableAdapter.Connection = CType(revertConnections(Me._equipmentTankTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentTankTableAdapter.Transaction = Nothing
                End If
                ' The daily adapter, like every other, has its transaction cleared here after both
                ' Commit and Rollback. In both cases the transaction object cannot be used again.
                If (Not (Me._dailyTableAdapter) Is Nothing) Then
                    Me._dailyTableAdapter.Connection = CType(revertConnections(Me._dailyTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ticketTypeLookupTableAdapter) Is Nothing) Then
                    Me._ticketTypeLookupTableAdapter.Connection = CType(revertConnections(Me._ticketTypeLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ticketTypeLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._statusLookupTableAdapter) Is Nothing) Then
                    Me._statusLookupTableAdapter.Connection = CType(revertConnections(Me._statusLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._statusLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reasonLookupTableAdapter) Is Nothing) Then
                    Me._reasonLookupTableAdapter.Connection = CType(revertConnections(Me._reasonLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._reasonLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cylinderTypeLookupTableAdapter) Is Nothing) Then
                    Me._cylinderTypeLookupTableAdapter.Connection = CType(revertConnections(Me._cylinderTypeLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._cylinderTypeLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyCompressorTableAdapter) Is Nothing) Then
                    Me._dailyCompressorTableAdapter.Connection = CType(revertConnections(Me._dailyCompressorTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyCompressorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyPlungerTableAdapter) Is Nothing) Then
                    Me._dailyPlungerTableAdapter.Connection = CType(revertConnections(Me._dailyPlungerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyPlungerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyDehydratorTableAdapter) Is Nothing) Then
                    Me._dailyDehydratorTableAdapter.Connection = CType(revertConnections(Me._dailyDehydratorTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyDehydratorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyWellTestTableAdapter) Is Nothing) Then
                    Me._dailyWellTestTableAdapter.Connection = CType(revertConnections(Me._dailyWellTestTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyWellTestTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyStatusTableAdapter) Is Nothing) Then
                    Me._dailyStatusTableAdapter.Connection = CType(revertConnections(Me._dailyStatusTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyStatusTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyOtherDailyTableAdapter) Is Nothing) Then
                    Me._dailyOtherDailyTableAdapter.Connection = CType(revertConnections(Me._dailyOtherDailyTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyOtherDailyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyOtherMonthlyTableAdapter) Is Nothing) Then
                    Me._dailyOtherMonthlyTableAdapter.Connection = CType(revertConnections(Me._dailyOtherMonthlyTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyOtherMonthlyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyRunTicketTableAdapter) Is Nothing) Then
                    Me._dailyRunTicketTableAdapter.Connection = CType(revertConnections(Me._dailyRunTicketTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyRunTicketTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyWaterHaulsTableAdapter) Is Nothing) Then
                    Me._dailyWaterHaulsTableAdapter.Connection = CType(revertConnections(Me._dailyWaterHaulsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyWaterHaulsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mechReasonLookupTableAdapter) Is Nothing) Then
                    Me._mechReasonLookupTableAdapter.Connection = CType(revertConnections(Me._mechReasonLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._mechReasonLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyPlungerPreviousOneDayTableAdapter) Is Nothing) Then
                    Me._dailyPlungerPreviousOneDayTableAdapter.Connection = CType(revertConnections(Me._dailyPlungerPreviousOneDayTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyPlungerPreviousOneDayTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyPlungerPreviousTwoDayTableAdapter) Is Nothing) Then
                    Me._dailyPlungerPreviousTwoDayTableAdapter.Connection = CType(revertConnections(Me._dailyPlungerPreviousTwoDayTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyPlungerPreviousTwoDayTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyLACTTableAdapter) Is Nothing) Then
                    Me._dailyLACTTableAdapter.Connection = CType(revertConnections(Me._dailyLACTTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyLACTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyWaterMeterTableAdapter) Is Nothing) Then
                    Me._dailyWaterMeterTableAdapter.Connection = CType(revertConnections(Me._dailyWaterMeterTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyWaterMeterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dispositionCodeLookupTableAdapter) Is Nothing) Then
                    Me._dispositionCodeLookupTableAdapter.Connection = CType(revertConnections(Me._dispositionCodeLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dispositionCodeLookupTableAdapter.Transaction = Nothing
                End If
                ' Any adapter left as Nothing is skipped here, as it was in preparation, so no
                ' dictionary lookup is made for it.
                If (Not (Me._dailyTicketTableAdapter) Is Nothing) Then
                    Me._dailyTicketTableAdapter.Connection = CType(revertConnections(Me._dailyTicketTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyTicketTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._monthlyTableAdapter) Is Nothing) Then
                    Me._monthlyTableAdapter.Connection = CType(revertConnections(Me._monthlyTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._monthlyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    Me._settingsTableAdapter.Connection = CType(revertConnections(Me._settingsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._settingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentCompressorTableAdapter) Is Nothing) Then
                    Me._equipmentCompressorTableAdapter.Connection = CType(revertConnections(Me._equipmentCompressorTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentCompressorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentPlungerTableAdapter) Is Nothing) Then
                    Me._equipmentPlungerTableAdapter.Connection = CType(revertConnections(Me._equipmentPlungerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentPlungerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentPumpingUnitTableAdapter) Is Nothing) Then
                    Me._equipmentPumpingUnitTableAdapter.Connection = CType(revertConnections(Me._equipmentPumpingUnitTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentPumpingUnitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentSubPumpTableAdapter) Is Nothing) Then
                    Me._equipmentSubPumpTableAdapter.Connection = CType(revertConnections(Me._equipmentSubPumpTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentSubPumpTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentWellTableAdapter) Is Nothing) Then
                    Me._equipmentWellTableAdapter.Connection = CType(revertConnections(Me._equipmentWellTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._equipmentWellTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._condReasonLookupTableAdapter) Is Nothing) Then
                    Me._condReasonLookupTableAdapter.Connection = CType(revertConnections(Me._condReasonLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._condReasonLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lookupTableAdapter) Is Nothing) Then
                    Me._lookupTableAdapter.Connection = CType(revertConnections(Me._lookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._lookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pumpingUnitReasonLookupTableAdapter) Is Nothing) Then
                    Me._pumpingUnitReasonLookupTableAdapter.Connection = CType(revertConnections(Me._pumpingUnitReasonLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pumpingUnitReasonLookupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lease2TableAdapter) Is Nothing) Then
                    Me._lease2TableAdapter.Connection = CType(revertConnections(Me._lease2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._lease2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lookup2TableAdapter) Is Nothing) Then
                    Me._lookup2TableAdapter.Connection = CType(revertConnections(Me._lookup2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._lookup2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyOilMeterTableAdapter) Is Nothing) Then
                    Me._dailyOilMeterTableAdapter.Connection = CType(revertConnections(Me._dailyOilMeterTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dailyOilMeterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._groupTableAdapter) Is Nothing) Then
                    Me._groupTableAdapter.Connection = CType(revertConnections(Me._groupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._groupTableAdapter.Transaction = Nothing
                End If
                ' This is the last connection restore. Only after it does the Finally move on to
                ' the flag list, so every adapter has its connection back before any
                ' AcceptChangesDuringUpdate flag is turned on again.
                If (Not (Me._transporterLookupTableAdapter) Is Nothing) Then
                    Me._transporterLookupTableAdapter.Connection = CType(revertConnections(Me._transporterLookupTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._transporterLookupTableAdapter.Transaction = Nothing
                End If
                ' Turns AcceptChangesDuringUpdate back on only for the adapters whose flag this
                ' call switched off, leaving any adapter the caller had already set to false
                ' unchanged.
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    ' Worked size: if every adapter was set and had its flag on, the list holds
                    ' one entry per adapter field. Three recorded adapters would give an array
                    ' indexed 0 to 2.
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    ' CopyTo places the inner adapters in the order their flags were cleared,
                    ' which is the same field order used throughout.
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    ' The loop stops when i equals adapters.Length, so each recorded adapter is
                    ' visited once.
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        ' The flag is set to True without being read. Every adapter in the list
                        ' was True when the call began, so this puts back its original value.
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            ' Reached only when the commit succeeded. The total is the sum of the three step
            ' counts; for example, 2 updated, 3 inserted and 1 deleted gives 6.
            Return result
        End Function
    End Class
End Namespace
