''' <summary>
''' What technical support asks for: the program's version, the runtime and system, the route, the
''' program's folders and files, and the version of each part loaded. Copy puts it on the clipboard.
''' </summary>
Public Class dfrmTechSupport

    Private Sub dfrmTechSupport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sb As New System.Text.StringBuilder
        Dim dtmFileDate As Date
        ' dtmFileDate is passed to VersionNumber and then printed as the program's date on the
        ' next line.
        Dim sVersion As String = VersionNumber(sAppFolder & "WinPumperPal.exe", dtmFileDate)
        ' {0,-18} pads each label on the right to 18 characters, so the values line up in a
        ' column; "Program:" (8 characters) gets 10 spaces.
        sb.AppendLine(String.Format("{0,-18}{1} ({2:MM/dd/yy})", "Program:", sVersion, dtmFileDate))
        ' The Mono.Runtime type exists only when running under Mono; its non-public static
        ' GetDisplayName is called by reflection to get Mono's version text, otherwise
        ' Environment.Version gives the .NET runtime version.
        Dim tMono As Type = Type.GetType("Mono.Runtime")
        If tMono IsNot Nothing Then
            sb.AppendLine(String.Format("{0,-18}Mono {1}", "Runtime:", tMono.GetMethod("GetDisplayName", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)))
        Else
            sb.AppendLine(String.Format("{0,-18}.NET {1}", "Runtime:", Environment.Version))
        End If
        sb.AppendLine(String.Format("{0,-18}{1}", "System:", Environment.OSVersion))
        sb.AppendLine(String.Format("{0,-18}{1}", "License:", sLicenseStatus))
        sb.AppendLine(String.Format("{0,-18}{1}", "Route:", sLastRoute))
        sb.AppendLine(String.Format("{0,-18}{1} / {2}", "DB / Lookup ver:", iDBVersion, iLookupVersion))
        sb.AppendLine()
        sb.AppendLine(String.Format("{0,-18}{1}", "Program folder:", sAppFolder))
        sb.AppendLine(String.Format("{0,-18}{1}", "User folder:", sUserFolder))
        sb.AppendLine(String.Format("{0,-18}{1}", "Data folder:", sDataFolder))
        sb.AppendLine(String.Format("{0,-18}{1}", "Backup folder:", sBackupFolder))
        sb.AppendLine(String.Format("{0,-18}{1}", "FTP folder:", sFTPFolder))
        sb.AppendLine(String.Format("{0,-18}{1}", "Report folder:", sReportFolder))
        ' AppIni and UserIni may be Nothing, and then their lines are left out rather than
        ' failing.
        If AppIni IsNot Nothing Then sb.AppendLine(String.Format("{0,-18}{1}", "Settings:", AppIni.FileName))
        If UserIni IsNot Nothing Then sb.AppendLine(String.Format("{0,-18}{1}", "User settings:", UserIni.FileName))
        sb.AppendLine(String.Format("{0,-18}{1}", "Help:", sHelpFileSpec))
        sb.AppendLine()
        sb.AppendLine("Parts loaded:")
        For Each asm As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
            Dim an As Reflection.AssemblyName = asm.GetName()
            ' Assembly names are padded to 40 characters so the versions form a column.
            sb.AppendLine(String.Format("  {0,-40}{1}", an.Name, an.Version))
        Next
        txtInfo.Text = sb.ToString
        ' Puts the caret at the start with nothing selected, so the text is not shown highlighted.
        txtInfo.Select(0, 0)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copies the whole text, padding included, so the columns stay aligned when pasted into a
        ' fixed-width font.
        Clipboard.SetText(txtInfo.Text)
    End Sub

End Class
