' Starts the program that fnc_TV_1903_Command returns for the name of the node selected in
' TreeView_1903_JP.
Partial Public Class cls_TreeView
    Inherits frm_Main

    Public Sub prc_TV_1903_JP()
        Dim nodeSelected As TreeNode = My.Forms.frm_Main.TreeView_1903_JP.SelectedNode
        Dim cmdRun As String = fnc_TV_1903_Command(nodeSelected.Name)
        Dim proc As New Process()
        ' An empty command starts nothing.
        If (cmdRun.Length > 0) Then
            proc.StartInfo.FileName = cmdRun
            proc.Start()
        End If
        ' Disposed whether or not a process was started.
        proc.Dispose()
    End Sub
End Class
