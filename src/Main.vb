' Lets the user view and change the taskbar thumbnail settings stored under the current user's
' Taskband registry key, plus the mouse hover time under Control Panel\Mouse. On load the form
' reads each value into a trackbar and a read-only text box. Dragging a trackbar copies its number
' into its text box, and Apply writes the text boxes back. Restore Defaults writes fixed numbers
' instead and then reloads the controls. Both buttons then end every explorer.exe process so the
' shell picks up the new values.
Imports System.Windows.Forms
Imports Microsoft.Win32 'regedit

Public Class Main
    ''' <summary>
    ''' Holds the last number read by RegistryGetValue or read for the hover time.
    ''' RegistryGetCurrentOptions reads it right after each call, so the call must come first.
    ''' </summary>
    Dim DWORDValue As Integer
    ''' <summary>
    ''' Queries WMI through late binding for every running process and terminates each one named
    ''' explorer.exe, compared case-insensitively through UCase. The result is always Nothing.
    ''' </summary>
    Public Function RestartExplorer()
        Dim objwmiService
        objwmiService = GetObject("winmgmts://.")
        Dim colItems
        colItems = objwmiService.ExecQuery("Select * from win32_Process")
        Dim oItems
        For Each oItems In colItems
            If UCase(oItems.Name) = UCase("explorer.exe") Then
                oItems.Terminate()
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes one DWORD under the Taskband key. The parameter DWORDValue shadows the field of the
    ''' same name, so the field is left untouched.
    ''' </summary>
    Public Function RegistryEditValue(ByVal DWORD As String, ByVal DWORDValue As Integer)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", DWORD, DWORDValue, RegistryValueKind.DWord)
        Return Nothing
    End Function

    ''' <summary>
    ''' The value comes back through the DWORDValue field, not the return value, and only Taskband
    ''' values can be read this way.
    ''' </summary>
    Public Function RegistryGetValue(ByVal DWORD As String)
        Me.DWORDValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", DWORD, "")
        Return Nothing
    End Function

    Public Function RegistryGetCurrentOptions()
        ' Any statement that throws is skipped and the next one runs, so one bad value cannot stop
        ' the rest from loading. For example, a stored MaxThumbSizePx of 600 is above the
        ' trackbar's 512 maximum, so the Value assignment fails and is skipped, while the text box
        ' still shows 600.
        On Error Resume Next
        'Max Thumb
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "MaxThumbSizePx", "") = 0 Then
            ' A stored 0 is treated as unset and replaced by the same default that Restore
            ' Defaults writes, which is 200 for both sizes.
            trkMaxSize.Value = 200
            tbMaxSize.Text = 200
        Else
            RegistryGetValue("MaxThumbSizePx")
            trkMaxSize.Value = Me.DWORDValue
            tbMaxSize.Text = Me.DWORDValue
        End If
        'Min Thumb
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "MinThumbSizePx", "") = 0 Then
            trkMinSize.Value = 200
            tbMinSize.Text = 200
        Else
            RegistryGetValue("MinThumbSizePx")
            trkMinSize.Value = Me.DWORDValue
            tbMinSize.Text = Me.DWORDValue
        End If
        'X Spacing
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "ThumbSpacingXPx", "") = 0 Then
            ' 16 is the default for both spacings and all four margins.
            trkXSpace.Value = 16
            tbXSpace.Text = 16
        Else
            RegistryGetValue("ThumbSpacingXPx")
            trkXSpace.Value = Me.DWORDValue
            tbXSpace.Text = Me.DWORDValue
        End If
        'Y Spacing
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "ThumbSpacingYPx", "") = 0 Then
            trkYSpace.Value = 16
            tbYSpace.Text = 16
        Else
            RegistryGetValue("ThumbSpacingYPx")
            trkYSpace.Value = Me.DWORDValue
            tbYSpace.Text = Me.DWORDValue
        End If
        'Top Margin
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "TopMarginPx", "") = 0 Then
            trkTopMargin.Value = 16
            tbTopMargin.Text = 16
        Else
            RegistryGetValue("TopMarginPx")
            trkTopMargin.Value = Me.DWORDValue
            tbTopMargin.Text = Me.DWORDValue
        End If
        'Bottom Margin
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "BottomMarginPx", "") = 0 Then
            trkBottomMargin.Value = 16
            tbBottomMargin.Text = 16
        Else
            RegistryGetValue("BottomMarginPx")
            trkBottomMargin.Value = Me.DWORDValue
            tbBottomMargin.Text = Me.DWORDValue
        End If
        'Left Margin
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "LeftMarginPx", "") = 0 Then
            trkLeftMargin.Value = 16
            tbLeftMargin.Text = 16
        Else
            RegistryGetValue("LeftMarginPx")
            trkLeftMargin.Value = Me.DWORDValue
            tbLeftMargin.Text = Me.DWORDValue
        End If
        'Right Margin
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", "RightMarginPx", "") = 0 Then
            trkRightMargin.Value = 16
            tbRightMargin.Text = 16
        Else
            RegistryGetValue("RightMarginPx")
            trkRightMargin.Value = Me.DWORDValue
            tbRightMargin.Text = Me.DWORDValue
        End If
        'Delay Time
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Mouse", "ExtendedUIHoverTime", "") = 0 Then
            ' 400 is the default hover time, the same number Restore Defaults writes.
            trkDelayTime.Value = 400
            tbDelayTime.Text = 400
        Else
            ' Read directly, because RegistryGetValue only looks under the Taskband key.
            Me.DWORDValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Mouse", "ExtendedUIHoverTime", "")
            trkDelayTime.Value = Me.DWORDValue
            tbDelayTime.Text = Me.DWORDValue
        End If
        Return Nothing
    End Function

    Private Sub bApplyChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bApplyChanges.Click
        ' Val reads the leading number of the text, so an empty box gives 0 and "12a" gives 12,
        ' and the result is written as a DWORD. The text boxes are disabled, so their text comes
        ' only from loading or from the trackbars.
        RegistryEditValue("MaxThumbSizePx", Val(tbMaxSize.Text))
        RegistryEditValue("MinThumbSizePx", Val(tbMinSize.Text))
        RegistryEditValue("ThumbSpacingXPx", Val(tbXSpace.Text))
        RegistryEditValue("ThumbSpacingYPx", Val(tbYSpace.Text))
        RegistryEditValue("TopMarginPx", Val(tbTopMargin.Text))
        RegistryEditValue("BottomMarginPx", Val(tbBottomMargin.Text))
        RegistryEditValue("LeftMarginPx", Val(tbLeftMargin.Text))
        RegistryEditValue("RightMarginPx", Val(tbRightMargin.Text))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Mouse", "ExtendedUIHoverTime", Val(tbDelayTime.Text), RegistryValueKind.DWord)
        ' Runs last so every value is already written when explorer.exe ends.
        RestartExplorer()
    End Sub

    Private Sub bRestoreDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRestoreDefaults.Click
        RegistryEditValue("MaxThumbSizePx", 200)
        RegistryEditValue("MinThumbSizePx", 200)
        RegistryEditValue("ThumbSpacingXPx", 16)
        RegistryEditValue("ThumbSpacingYPx", 16)
        RegistryEditValue("TopMarginPx", 16)
        RegistryEditValue("BottomMarginPx", 16)
        RegistryEditValue("LeftMarginPx", 16)
        RegistryEditValue("RightMarginPx", 16)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Mouse", "ExtendedUIHoverTime", 400, RegistryValueKind.DWord)
        RestartExplorer()
        ' Reloads the controls so they show the defaults just written.
        RegistryGetCurrentOptions()
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any OS whose major version is below 6 gets the message, and the form is asked to close.
        If System.Environment.OSVersion.Version.Major < 6 Then
            MsgBox("This tool only works in Windows 7. Sorry...")
            Me.Close()
        End If
        RegistryGetCurrentOptions()
    End Sub

    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Fades the form from opacity 1.0 down to 0.1 in steps of 0.05. That is 19 steps of 25 ms,
        ' about 475 ms, during which the UI thread sleeps.
        Dim Opacity As Integer = 100
        Do
            Me.Opacity = Opacity / 100
            System.Threading.Thread.Sleep(25)
            Opacity -= 5
        Loop While Opacity >= 10
    End Sub

    ''' <summary>
    ''' Each Scroll handler copies its trackbar's value into the matching text box, and Apply reads
    ''' that text box.
    ''' </summary>
    Private Sub trkMaxSize_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkMaxSize.Scroll
        tbMaxSize.Text = trkMaxSize.Value
    End Sub

    Private Sub trkMinSize_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkMinSize.Scroll
        tbMinSize.Text = trkMinSize.Value
    End Sub

    Private Sub trkXSpace_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkXSpace.Scroll
        tbXSpace.Text = trkXSpace.Value
    End Sub

    Private Sub trkYSpace_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkYSpace.Scroll
        tbYSpace.Text = trkYSpace.Value
    End Sub

    Private Sub trkTopMargin_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkTopMargin.Scroll
        tbTopMargin.Text = trkTopMargin.Value
    End Sub

    Private Sub trkBottomMargin_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkBottomMargin.Scroll
        tbBottomMargin.Text = trkBottomMargin.Value
    End Sub

    Private Sub trkLeftMargin_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkLeftMargin.Scroll
        tbLeftMargin.Text = trkLeftMargin.Value
    End Sub

    Private Sub trkRightMargin_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkRightMargin.Scroll
        tbRightMargin.Text = trkRightMargin.Value
    End Sub

    Private Sub trkDelayTime_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkDelayTime.Scroll
        tbDelayTime.Text = trkDelayTime.Value
    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it in the default browser.
    ''' </summary>
    Private Sub lllDeveloper_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lllDeveloper.LinkClicked
        System.Diagnostics.Process.Start("http://www.developer.example")
    End Sub

    Private Sub lllPublisher_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lllPublisher.LinkClicked
        System.Diagnostics.Process.Start("http://www.brightleaf.example")
    End Sub
End Class
