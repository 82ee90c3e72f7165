Imports Microsoft.Win32

''' <summary>
''' Shows the program's name and version, and reads which Windows release is running, both through
''' frm_Main.
''' </summary>
Public Class cls_Common : Inherits frm_Main

    Public Sub New()
        MyBase.New
    End Sub
    '-------------------------------------------------------------------------------
    '   アプリ名とバージョンをタイトルに表示
    '-------------------------------------------------------------------------------
    Public Sub prc_Display_AppVersion()
        frm_Main.Text = frm_Main.MyAppName & "  Ver " & My.Application.Info.Version.ToString
    End Sub
    '-------------------------------------------------------------------------------
    '   WindowsOS情報をレジストリから取得
    '-------------------------------------------------------------------------------
    Public Sub prc_Get_WinVersion()
        Using regKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion")
            frm_Main.MyBuildNo = CInt(regKey.GetValue("CurrentBuildNumber", 0))
            frm_Main.MyWinVersion = CInt(regKey.GetValue("ReleaseId", 0))
            ' DisplayVersion exists from 20H2 on; before that it is left empty.
            frm_Main.DisplayVersion = CStr(regKey.GetValue("DisplayVersion", ""))
            ' Windows 11 still names itself "Windows 10" in ProductName; build 22000 and later is 11.
            frm_Main.MyWindows = CStr(regKey.GetValue("ProductName", ""))
            If frm_Main.MyBuildNo >= 22000 Then
                frm_Main.MyWindows = frm_Main.MyWindows.Replace("Windows 10", "Windows 11")
            End If
        End Using
    End Sub
End Class
