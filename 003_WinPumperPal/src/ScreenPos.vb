''' <summary>
''' Saves and restores a form's screen index, position, size and window state as keys in the
''' "Settings" section of an IniFile, with each key name starting with prefix. SaveScreenPos writes
''' all values in normal state and only the state when maximized. RestoreScreenPos reads them back
''' and falls back to the first screen, its top-left corner and the form's own size when values are
''' missing or out of range.
''' </summary>
Module ScreenPos

    Sub RestoreScreenPos(ByVal prefix As String, ByVal ini As IniFile, ByVal frm As Form)

        Dim scrn As Screen = Screen.AllScreens(0)
        Dim pt As Point
        Dim savedFormScreen As Integer = ini.GetInteger("Settings", prefix & "FormScreen", 0)
        If savedFormScreen < 0 OrElse savedFormScreen >= Screen.AllScreens.Length Then
            scrn = Screen.AllScreens(0)
        Else
            scrn = Screen.AllScreens(savedFormScreen)
        End If

        Dim savedFormX As Integer = ini.GetInteger("Settings", prefix & "FormX", 0)
        Dim savedFormY As Integer = ini.GetInteger("Settings", prefix & "FormY", 0)
        Dim savedFormWidth As Integer = ini.GetInteger("Settings", prefix & "FormWidth", 0)
        Dim savedFormHeight As Integer = ini.GetInteger("Settings", prefix & "FormHeight", 0)

        pt = New Point(savedFormX, savedFormY)
        ' Saved coordinates are absolute. Inside the chosen screen they are turned into an offset
        ' that is added back below, so with a screen at X 1920, a saved (2000, 100) restores to
        ' (2000, 100). A point outside the screen places the form at the screen's top-left corner.
        If scrn.Bounds.Contains(pt) Then
            pt.X = savedFormX - scrn.Bounds.X
            pt.Y = savedFormY - scrn.Bounds.Y
        Else
            pt.X = 0
            pt.Y = 0
        End If

        frm.StartPosition = FormStartPosition.Manual
        frm.Location = scrn.Bounds.Location + CType(pt, Size)
        If savedFormWidth > 0 Then
            frm.Width = savedFormWidth
        End If
        If savedFormHeight > 0 Then
            frm.Height = savedFormHeight
        End If

        ' Only a saved Maximized state is applied; Normal, Minimized or a missing key leave the
        ' form's own state.
        Dim savedFormWindowState As Integer = ini.GetInteger("Settings", prefix & "FormWindowState", FormWindowState.Normal)
        Select Case savedFormWindowState
            Case FormWindowState.Maximized
                frm.WindowState = savedFormWindowState
        End Select

    End Sub


    Sub SaveScreenPos(ByVal prefix As String, ByVal ini As IniFile, ByVal frm As Form)

        For i As Integer = 0 To Screen.AllScreens.Length - 1
            If TrimNull(Screen.AllScreens(i).DeviceName.ToString()) = TrimNull(Screen.FromControl(frm).DeviceName.ToString()) Then
                ini.WriteInteger("Settings", prefix & "FormScreen", i)
            End If
        Next

        ' When maximized, only the state is written, so the earlier normal bounds stay in the file
        ' and are restored beneath the maximized window. When minimized, nothing but the screen
        ' index is written.
        Select Case frm.WindowState
            Case FormWindowState.Maximized
                ini.WriteInteger("Settings", prefix & "FormWindowState", frm.WindowState)
            Case FormWindowState.Minimized
            Case Else
                ini.WriteInteger("Settings", prefix & "FormWindowState", frm.WindowState)
                ini.WriteInteger("Settings", prefix & "FormX", frm.Location.X)
                ini.WriteInteger("Settings", prefix & "FormY", frm.Location.Y)
                ini.WriteInteger("Settings", prefix & "FormWidth", frm.Width)
                ini.WriteInteger("Settings", prefix & "FormHeight", frm.Height)
        End Select

    End Sub

End Module
