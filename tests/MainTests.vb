Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Windows_7_Taskbar_Thumbnail_Tweaker
Imports Xunit

Public Class MainTests
    Implements IDisposable

    Const Taskband = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband"
    Const Mouse = "HKEY_CURRENT_USER\Control Panel\Mouse"

    Private ReadOnly Form As New Main

    Public Sub New()
        Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", False)
        Registry.CurrentUser.DeleteSubKeyTree("Control Panel\Mouse", False)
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

    <Fact>
    Public Sub LoadShowsStoredValuesAndDefaultsForZeroOrMissing()
        Registry.SetValue(Taskband, "MaxThumbSizePx", 300, RegistryValueKind.DWord)
        Registry.SetValue(Taskband, "MinThumbSizePx", 0, RegistryValueKind.DWord)
        Registry.SetValue(Taskband, "ThumbSpacingXPx", 20, RegistryValueKind.DWord)
        Registry.SetValue(Taskband, "LeftMarginPx", 0, RegistryValueKind.DWord)
        Registry.SetValue(Mouse, "ExtendedUIHoverTime", 1000, RegistryValueKind.DWord)
        Form.Show()
        Dim Expected = {300, 200, 20, 16, 16, 16, 16, 16, 1000}
        Assert.Equal(Expected, Trackbars().Select(Function(t) t.Value))
        Assert.Equal(Expected.Select(Function(n) n.ToString()), TextBoxes().Select(Function(t) t.Text))
    End Sub

    <Fact>
    Public Sub ScrollCopiesTheValueIntoItsTextBox()
        Form.Show()
        Dim OnScroll = GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim Bars = Trackbars()
        For i = 0 To 8
            Bars(i).Value = 250 + i
            OnScroll.Invoke(Bars(i), {EventArgs.Empty})
        Next
        Assert.Equal(Enumerable.Range(250, 9).Select(Function(n) n.ToString()), TextBoxes().Select(Function(t) t.Text))
    End Sub
End Class
