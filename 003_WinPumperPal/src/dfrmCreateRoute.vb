Imports WinPumperPal.SqlCEDatabaseCreatorPkg.WinPumperPal
Public Class dfrmCreateRoute

    '#########################################################################
    ' PUBLIC MEMBERS
    '#########################################################################
#Region "PUBLIC MEMBERS"

    ' Set to true if error during file creation
    Private m_bIsError As Boolean = False
    ''' <summary>
    ''' Built as data folder, trimmed company name, underscore, pumper number padded to four digits,
    ''' e.g. "C:\Data\" + "North" + 7 gives "C:\Data\North_0007.sdf". sDataFolder must end with a
    ''' separator because none is added, and a pumper number over 9999 keeps all its digits.
    ''' </summary>
    Private m_sDataFileSpec As String = Nothing

    '******************************************************************************
    '* Returns m_bIsError
    '* - is true if an error occured creating the database
    '******************************************************************************
    Public ReadOnly Property IsError As Boolean
        Get
            ' Stays False after Cancel, so a False value alone does not mean a database was
            ' created.
            Return m_bIsError
        End Get
    End Property

    '******************************************************************************
    '* Returns data file spec
    '* - will be nothing if error occured during file creation
    '******************************************************************************
    Public ReadOnly Property DatabaseFileSpec As String
        Get
            ' Declining the overwrite exits without clearing this, so the dialog still closes with
            ' OK, IsError False, and this spec naming the existing file.
            Return m_sDataFileSpec
        End Get
    End Property

    '******************************************************************************
    '* Returns company name entered by the user
    '******************************************************************************
    Public ReadOnly Property GetCompanyName As String
        Get
            Return m_txtCompanyName.Text
        End Get
    End Property

    '******************************************************************************
    '* Returns company number entered by the user
    '******************************************************************************
    Public ReadOnly Property GetCompanyNumber As Integer
        Get
            Return CInt(m_txtCompanyNumber.Text)
        End Get
    End Property

    '******************************************************************************
    '* Returns pumper name entered by the user
    '******************************************************************************
    Public ReadOnly Property GetPumperName As String
        Get
            Return m_txtPumperName.Text
        End Get
    End Property

    '******************************************************************************
    '* Returns pumper number entered by the user
    '******************************************************************************
    Public ReadOnly Property GetPumperNumber As Integer
        Get
            Return CInt(m_txtPumperNumber.Text)
        End Get
    End Property

#End Region


    '#########################################################################
    ' PROTECTED METHODS
    '#########################################################################
#Region "PROTECTED METHODS"

    '******************************************************************************
    '* Creates the database file if the user hits the OK button - if no error!
    '******************************************************************************
    Private Sub prvCreateDatabase()

        ' Just concatenate the data folder, company name and pumper number to get the file name
        m_sDataFileSpec = String.Format("{0}{1}_{2:0000}.sdf", sDataFolder, m_txtCompanyName.Text.Trim, CInt(m_txtPumperNumber.Text))

        Dim DatabaseCreator As SqlCEDatabaseCreator.SqlCEDatabaseCreator
        Dim sSqlScript As String

        sSqlScript = ".\Templates\WinPumperPal.sql" ' wouldn't surprise me at all if this changes!
        sSqlScript = Util.GetFullFileSpec(sSqlScript)

        ' If file with same name exists ask if they want to overwrite
        If Util.FileExists(m_sDataFileSpec) Then
            ' No is the default button, so pressing Enter at this prompt keeps the existing file.
            r = Msg2.YesNoErrMsg("The database '" & m_sDataFileSpec & "' already exists.  Want to overwrite the existing?", "", System.Windows.Forms.MessageBoxDefaultButton.Button2)
            If r = DialogResult.Yes Then
                ' The existing file is removed before Create runs, so it is already gone if Create
                ' then fails.
                Util.DeleteFile(m_sDataFileSpec)
            Else
                ' already decided to not overwrite!
                Exit Sub
            End If
        End If

        DatabaseCreator = New SqlCEDatabaseCreator.SqlCEDatabaseCreator
        ' The template script must split its batches with GO followed by CR LF; a GO followed by
        ' any other line ending is not matched by this separator.
        DatabaseCreator.CommandSeparator = ("GO" & vbCrLf)

        ' create it baby!
        If DatabaseCreator.Create(m_sDataFileSpec, sSqlScript) = False Then
            ' Error creating database.  Show what happened!
            MessageBox.Show(DatabaseCreator.ErrorsLog, "Error Creating the Route", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Cleared here so DatabaseFileSpec is Nothing whenever IsError is True.
            m_sDataFileSpec = Nothing
            m_bIsError = True
        Else
            ' created the database just fine
            m_bIsError = False
        End If
    End Sub

    '******************************************************************************
    '* OK_Button_Click
    '******************************************************************************
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim Exc As Exception

        If Me.ValidateChildren = True Then
            ' It is valid, so create the database.  Parent will read the property to find out
            ' if it is okay to add the route to the list.
            Try
                prvCreateDatabase()

                ' This is also reached when Create returned False; the caller tells success from
                ' failure only by IsError.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()

            Catch ex As Exception

                ' Error creating database.  Show what happened!
                Exc = ex
                ' The dialog stays open after an exception so the user can correct the fields and
                ' press OK again.
                MessageBox.Show(Exc.Message, "Error Creating the Route", MessageBoxButtons.OK, MessageBoxIcon.Error)
                m_sDataFileSpec = Nothing
                m_bIsError = True

            End Try

        End If
    End Sub

    '******************************************************************************
    '* Cancel_Button_Click
    '******************************************************************************
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    '******************************************************************************
    '* m_txtCompanyName_Validating
    '******************************************************************************
    Private Sub m_txtCompanyName_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles m_txtCompanyName.Validating

        ' A name of only spaces passes this check; after the Trim in prvCreateDatabase the file
        ' name then starts with the underscore.
        If String.IsNullOrEmpty(m_txtCompanyName.Text) Then
            Me.m_dxErrorProvider.SetError(m_txtCompanyName, "Field is required")
            e.Cancel = True
        Else
            Me.m_dxErrorProvider.SetError(m_txtCompanyName, Nothing)
        End If

    End Sub

    '******************************************************************************
    '* m_txtCompanyNumber_Validating
    '******************************************************************************
    Private Sub m_txtCompanyNumber_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles m_txtCompanyNumber.Validating

        ' The company number is not part of the file name, so two companies with the same name and
        ' pumper number map to the same file.
        If String.IsNullOrEmpty(m_txtCompanyNumber.Text) Then
            Me.m_dxErrorProvider.SetError(m_txtCompanyNumber, "Field is required")
            e.Cancel = True
        Else
            Me.m_dxErrorProvider.SetError(m_txtCompanyNumber, Nothing)
        End If

    End Sub

    '******************************************************************************
    '* m_txtPumperName_Validating
    '******************************************************************************
    Private Sub m_txtPumperName_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles m_txtPumperName.Validating

        If String.IsNullOrEmpty(m_txtPumperName.Text) Then
            Me.m_dxErrorProvider.SetError(m_txtPumperName, "Field is required")
            e.Cancel = True
        Else
            Me.m_dxErrorProvider.SetError(m_txtPumperName, Nothing)
        End If

    End Sub

    '******************************************************************************
    '* m_txtPumperNumber_Validating
    '******************************************************************************
    Private Sub m_txtPumperNumber_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles m_txtPumperNumber.Validating

        If String.IsNullOrEmpty(m_txtPumperNumber.Text) Then
            Me.m_dxErrorProvider.SetError(m_txtPumperNumber, "Field is required")
            e.Cancel = True
        Else
            Me.m_dxErrorProvider.SetError(m_txtPumperNumber, Nothing)
        End If

    End Sub

#End Region

End Class
