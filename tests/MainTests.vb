' Drives the Main form through its trackbars, text boxes and buttons, and checks the nine
' thumbnail and hover values it reads from and writes to the current user's registry. xUnit builds
' a new instance for each test, so the constructor first clears the Taskband and Mouse keys and
' Dispose closes the form. Apply and restore are checked by starting the process at
' ExplorerStandIn and expecting it to exit within five seconds.
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Windows_7_Taskbar_Thumbnail_Tweaker
Imports Xunit

Public Class MainTests
    Implements IDisposable

    Const TaskbandKey = "Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband"
    Const MouseKey = "Control Panel\Mouse"
    Const Taskband = "HKEY_CURRENT_USER\" & TaskbandKey
    Const Mouse = "HKEY_CURRENT_USER\" & MouseKey

    ''' <summary>
    ''' Names, Trackbars and TextBoxes share one order, so index i of each is the same setting; the
    ''' first eight live under Taskband and the last under Mouse.
    ''' </summary>
    Shared ReadOnly Names As String() = {"MaxThumbSizePx", "MinThumbSizePx", "ThumbSpacingXPx", "ThumbSpacingYPx", "TopMarginPx", "BottomMarginPx", "LeftMarginPx", "RightMarginPx", "ExtendedUIHoverTime"}
    ''' <summary>
    ''' Resolved four levels up from the test binary's folder, so it depends on the build output
    ''' layout.
    ''' </summary>
    Shared ReadOnly ExplorerStandIn As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/explorer.exe"))

    Private ReadOnly Form As New Main

    Public Sub New()
        ' Passing False makes deletion a no-op when the key is absent, so a fresh profile does not
        ' throw.
        Registry.CurrentUser.DeleteSubKeyTree(TaskbandKey, False)
        Registry.CurrentUser.DeleteSubKeyTree(MouseKey, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub

    Private Function Trackbars() As TrackBar()
        Return {Form.trkMaxSize, Form.trkMinSize, Form.trkXSpace, Form.trkYSpace, Form.trkTopMargin, Form.trkBottomMargin, Form.trkLeftMargin, Form.trkRightMargin, Form.trkDelayTime}
    End Function

    Private Function TextBoxes() As TextBox()
        Return {Form.tbMaxSize, Form.tbMinSize, Form.tbXSpace, Form.tbYSpace, Form.tbTopMargin, Form.tbBottomMargin, Form.tbLeftMargin, Form.tbRightMargin, Form.tbDelayTime}
    End Function

    ''' <summary>The nine values as stored, each checked to be a DWORD.</summary>
    Private Shared Function Stored() As Integer()
        Return Names.Select(Function(Name, i)
                                ' Indexes 0 to 7 are Taskband values and index 8 is the Mouse
                                ' hover time.
                                Using Key = Registry.CurrentUser.OpenSubKey(If(i < 8, TaskbandKey, MouseKey))
                                    Assert.Equal(RegistryValueKind.DWord, Key.GetValueKind(Name))
                                    Return CInt(Key.GetValue(Name))
                                End Using
                            End Function).ToArray()
    End Function

    Private Shared Function Start(ByVal FileName As String, Optional ByVal Arguments As String = "") As Process
        ' With shell execute off, FileName is run directly as an executable path rather than
        ' opened by file association.
        Return Process.Start(New ProcessStartInfo(FileName, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
    End Function

    Private Shared Sub EndAll(ByVal ParamArray Processes As Process())
        For Each Item In Processes
            ' Skips processes that have already exited, such as an explorer the form ended.
            If Not Item.HasExited Then Item.Kill()
        Next
    End Sub

    <Fact>
    Public Sub LoadShowsStoredValuesAndDefaultsForZeroOrMissing()
        Registry.SetValue(Taskband, "MaxThumbSizePx", 300, RegistryValueKind.DWord)
        Registry.SetValue(Taskband, "MinThumbSizePx", 0, RegistryValueKind.DWord)
        Registry.SetValue(Taskband, "ThumbSpacingXPx", 20, RegistryValueKind.DWord)
        Registry.SetValue(Taskband, "LeftMarginPx", 0, RegistryValueKind.DWord)
        Registry.SetValue(Mouse, "ExtendedUIHoverTime", 1000, RegistryValueKind.DWord)
        Form.Show()
        ' MinThumbSizePx and LeftMarginPx were stored as 0 and four values are absent, and both
        ' cases must show defaults: 200 for the minimum size and 16 for spacing and margins.
        Dim Expected = {300, 200, 20, 16, 16, 16, 16, 16, 1000}
        Assert.Equal(Expected, Trackbars().Select(Function(t) t.Value))
        Assert.Equal(Expected.Select(Function(n) n.ToString()), TextBoxes().Select(Function(t) t.Text))
    End Sub

    <Fact>
    Public Sub ScrollCopiesTheValueIntoItsTextBox()
        Form.Show()
        ' OnScroll is protected, so reflection is used to raise Scroll as a user drag would;
        ' setting Value alone does not raise it.
        Dim OnScroll = GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim Bars = Trackbars()
        For i = 0 To 8
            ' Distinct values 250 to 258 expose a handler that writes into the wrong box.
            Bars(i).Value = 250 + i
            OnScroll.Invoke(Bars(i), {EventArgs.Empty})
        Next
        Assert.Equal(Enumerable.Range(250, 9).Select(Function(n) n.ToString()), TextBoxes().Select(Function(t) t.Text))
    End Sub

    <Fact>
    Public Sub ApplyChangesWritesTheTextBoxesAndEndsExplorerOnly()
        Dim Explorer = Start(ExplorerStandIn), Other = Start("sleep", "60")
        Try
            Form.Show()
            Dim Boxes = TextBoxes()
            For i = 0 To 8
                Boxes(i).Text = 100 + i
            Next
            Form.bApplyChanges.PerformClick()
            ' Stored also fails unless each value was written as a DWORD.
            Assert.Equal(Enumerable.Range(100, 9), Stored())
            Assert.True(Explorer.WaitForExit(5000))
            ' The sleep process still running shows that only processes named explorer are ended.
            Assert.False(Other.HasExited)
        Finally
            ' Runs even after a failed assertion, so no child outlives the test.
            EndAll(Explorer, Other)
        End Try
    End Sub

    <Fact>
    Public Sub RestoreDefaultsWritesTheDefaultsEndsExplorerAndReloads()
        Dim Explorer = Start(ExplorerStandIn)
        Try
            Form.Show()
            ' A non-default hover time makes the reload visible: after restore the box must read
            ' 400 again.
            Form.tbDelayTime.Text = "1000"
            Form.bRestoreDefaults.PerformClick()
            Dim Defaults = {200, 200, 16, 16, 16, 16, 16, 16, 400}
            Assert.Equal(Defaults, Stored())
            Assert.True(Explorer.WaitForExit(5000))
            Assert.Equal(Defaults.Select(Function(n) n.ToString()), TextBoxes().Select(Function(t) t.Text))
        Finally
            EndAll(Explorer)
        End Try
    End Sub
End Class
