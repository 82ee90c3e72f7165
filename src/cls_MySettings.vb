''' <summary>
''' Restores and saves the main window's position, size and tree-expansion mode through My.Settings.
''' The two readers apply stored values at startup. The location and size are written at exit, while
''' the node mode is written as soon as it is chosen, and each writer calls Save.
''' </summary>
Public Class cls_MySettings : Inherits frm_Main

    Public Sub New()
        MyBase.New
    End Sub
    '-----------------------------------------------------------------------------
    ' MySettings を ローカル変数に読み込む（自動起動中）
    '-----------------------------------------------------------------------------
    Public Sub prc_Read_MySettings()

        'frm_Main の Location
        If My.Settings.frm_Main_Location.X <> 0 Then
            ' An X of 0 is taken as never saved, so a window stored exactly at the left edge also
            ' keeps its default position.
            frm_Main.Location = New Point(My.Settings.frm_Main_Location.X, My.Settings.frm_Main_Location.Y)
        End If

        ' A stored height of 100 or less, as a minimized window leaves, is not applied; the
        ' default size stays and the state is forced to Normal.
        If My.Settings.frm_Main_Size.Height <= 100 Then
            frm_Main.WindowState = FormWindowState.Normal   '← Minimize されてると一瞬フォームが見えて怖い
        Else
            'frm_Main の Size
            frm_Main.Size = My.Settings.frm_Main_Size
        End If
    End Sub
    '-----------------------------------------------------------------------------
    ' MySettings を 更新（終了時）
    '-----------------------------------------------------------------------------
    Public Sub prc_Write_MySettings()

        '------------------------------------------------------
        '   変更されたデータを MySettings に保存
        '------------------------------------------------------
        'frm_Main の ロケーション
        My.Settings.frm_Main_Location = frm_Main.Location
        'frm_Main の Size
        My.Settings.frm_Main_Size = frm_Main.Size
        '　ここからフォームを書き込み
        My.Settings.Save()
    End Sub
    '-----------------------------------------------------------------------------
    ' ローカル変数 を ノード展開状況 に反映する
    '-----------------------------------------------------------------------------
    Public Sub prc_Read_NodeState()
        ' Any other value, including an empty setting, does nothing and leaves the trees and menu
        ' image unchanged.
        Select Case My.Settings.frm_Main_NodeState
            Case "Expand_All" : cls_Node.prc_Node_Expand_All()
                frm_Main.Menu_Node.Image = My.Resources.Expand_All
            Case "Expand_Parent" : cls_Node.prc_Node_Expand_Parent()
                frm_Main.Menu_Node.Image = My.Resources.Expand_Parent
            Case "Collapse_All" : cls_Node.prc_Node_Collapse_All()
                frm_Main.Menu_Node.Image = My.Resources.Collapse_All
        End Select
    End Sub
    ''' <summary>
    ''' Only the three names matched in prc_Read_NodeState are restored; any other string is saved
    ''' but ignored on the next start.
    ''' </summary>
    Public Sub prc_Write_NodeState(NodeState As String)
        My.Settings.frm_Main_NodeState = NodeState
        My.Settings.Save()
    End Sub
End Class
