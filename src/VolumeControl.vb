' Changes the system volume by sending a WM_APPCOMMAND message with a volume command to the first
' open form's window, which the default window handling passes on to the system.
Imports System.Runtime.InteropServices

Public Class VolumeControl

    ''' <summary>
    ''' The command code sits in the high word of lParam, so each value is the command number
    ''' shifted left 16 bits.
    ''' </summary>
    Const APPCOMMAND_VOLUME_MUTE = &H80000
    Const APPCOMMAND_VOLUME_UP = &HA0000
    Const APPCOMMAND_VOLUME_DOWN = &H90000
    Const WM_APPCOMMAND = &H319

    <DllImport("user32.dll")>
    Public Shared Function SendMessageW(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function GetDesktopWindow() As IntPtr
    End Function


    Public Shared Sub VolumeUp()
        ' Requires at least one open form, because indexing an empty OpenForms collection throws.
        SendMessageW(Application.OpenForms(0).Handle, WM_APPCOMMAND, IntPtr.Zero, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub

    Public Shared Sub VolumeDown()
        SendMessageW(Application.OpenForms(0).Handle, WM_APPCOMMAND, IntPtr.Zero, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    Public Shared Sub MuteVolume()
        SendMessageW(Application.OpenForms(0).Handle, WM_APPCOMMAND, IntPtr.Zero, New IntPtr(APPCOMMAND_VOLUME_MUTE))
    End Sub
End Class
