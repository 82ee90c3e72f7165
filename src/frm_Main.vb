' Main window that shows one of ten prebuilt TreeViews, chosen to match the running Windows
' release, and hands double-clicks on that tree to cls_TreeView. Load docks and hides every tree,
' reads the language and version data, and reveals the tree that matches MyWindows, MyWinVersion
' and DisplayVersion. It then restores or defaults the node layout while Is_Ignore_NodeSelect
' keeps AfterSelect from reacting. The expand and collapse commands call cls_Node and record the
' chosen layout, and prc_Write_MySettings runs when the form closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only its first 10 characters are compared, against "Windows 10" and "Windows 11", so it must
    ''' be at least 10 characters long or Substring throws.
    ''' </summary>
    Public MyWindows As String
    ''' <summary>
    ''' Compared numerically against release numbers such as 1903 or 2009 to choose a Windows 10
    ''' tree.
    ''' </summary>
    Public MyWinVersion As Integer
    Public MyBuildNo As Integer
    Public MyAppName As String
    ''' <summary>
    ''' A release label such as "22H2" that chooses the tree when MyWinVersion is 2009 or the system
    ''' is Windows 11.
    ''' </summary>
    Public DisplayVersion As String
    Public Is_Error_Exist As Boolean
    ''' <summary>
    ''' While True, TreeView_AfterSelect returns at once, so selections made in code do not move the
    ''' focus.
    ''' </summary>
    Public Is_Ignore_NodeSelect As Boolean

    Public NodeName As String
    Public NodeText As String

    Public SuppressExpand As Boolean = False

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    '    *** クラス 参照「frm_Main」 ***

    '    *** formからの読込み処理 ***
    Private Sub frm_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Raised before any tree gets a SelectedNode and lowered only after the node layout is
        ' restored.
        Is_Ignore_NodeSelect = True
        ' Must run before prc_Change_TreeView, which makes exactly the one matching tree visible
        ' again.
        prc_Dock_Hidden()
        cls_Language.prc_Get_Disp_Language()       '言語
        cls_Language.prc_Display_Japanese_Main()    '言語設定
        cls_Common.prc_Display_AppVersion()         'アプリバージョン表示
        cls_Common.prc_Get_WinVersion()             'WindowsOS情報セット
        ' Reads MyWindows, MyWinVersion and DisplayVersion, so those fields must already be filled
        ' when it runs.
        prc_Change_TreeView()                       'TreeView切替え
        cls_MySettings.prc_Read_MySettings()        'Node状態の読み込み
        prc_Adjust_Control_Location()

        ' An empty saved state, as on first run, falls back to expanding the parent nodes; any
        ' other value is restored.
        If My.Settings.frm_Main_NodeState = "" Then
            cls_Node.prc_Node_Expand_Parent()
        Else
            cls_MySettings.prc_Read_NodeState()
        End If

        Is_Ignore_NodeSelect = False

        ' MyWindows から OS名のみを抽出します。
        Dim winName As String = MyWindows.Substring(0, 10)
        ' For example, "Windows 11 Pro" gives "Windows 11" and passes the check below.
        Debug.WriteLine("winName = " & winName)

        'WindowsOSチェック
        If winName = "Windows 10" Or
           winName = "Windows 11" Then
        Else
            ' Closing from Load ends the form before it is shown; FormClosing still runs and
            ' writes the settings.
            MsgBox("本ソフトの対象は Windows 10 または 11 です。" & vbCrLf &
                   "お使いの OS は本ソフトの対象外です。")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Shows the CoffeeWare form for three seconds, then fades it out on the UI thread; the form is
    ''' blocked the whole time except where DoEvents lets it repaint.
    ''' </summary>
    Private Sub prc_Show_CoffeeWare()
        '言語セット
        cls_Language.prc_Display_Japanese_CoffeeWare()

        'Coffeeを表示
        With frm_CoffeeWare
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
            .Refresh()      '更新
            .TopMost = True '最前面表示
        End With

        'フォームの表示維持
        System.Threading.Thread.Sleep(3000)

        'フォームの透過率変更しながらフォームを閉じる
        For i = 300 To 1 Step -1
            ' i runs from 300 down to 1, so Opacity goes from 0.9 down to 0.003 in 300 steps; at 5
            ' ms each the fade takes about 1.5 seconds plus paint time.
            frm_CoffeeWare.Opacity = i * 0.003
            Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        Next
        frm_CoffeeWare.Close()
    End Sub

    ''' <summary>
    ''' Every tree fills the same area, so hiding all of them first leaves only the one that
    ''' prc_Change_TreeView later shows.
    ''' </summary>
    Private Sub prc_Dock_Hidden()
        '全てのTV ツリービューをドッキング
        TreeView_1903_JP.Dock = DockStyle.Fill
        TreeView_1909_JP.Dock = DockStyle.Fill
        TreeView_2004_JP.Dock = DockStyle.Fill
        TreeView_20H2_JP.Dock = DockStyle.Fill
        TreeView_21H1_JP.Dock = DockStyle.Fill
        TreeView_21H2_JP.Dock = DockStyle.Fill
        TV_W10_22H2.Dock = DockStyle.Fill
        TV_W11_22H2.Dock = DockStyle.Fill
        TV_W11_23H2.Dock = DockStyle.Fill
        TV_W11_24H2.Dock = DockStyle.Fill

        'すべての TreeView を非表示
        TreeView_1903_JP.Visible = False
        TreeView_1909_JP.Visible = False
        TreeView_2004_JP.Visible = False
        TreeView_20H2_JP.Visible = False
        TreeView_21H1_JP.Visible = False
        TreeView_21H2_JP.Visible = False
        TV_W10_22H2.Visible = False
        TV_W11_22H2.Visible = False
        TV_W11_23H2.Visible = False
        TV_W11_24H2.Visible = False
    End Sub

    Private Sub prc_Change_TreeView()
        Debug.WriteLine("*** MyWindows = " & MyWindows)
        Debug.WriteLine("*** MyWinVersion = " & MyWinVersion)
        Debug.WriteLine("*** MyBuildNo    = " & MyBuildNo)
        Debug.WriteLine("*** DisplayVersion = " & DisplayVersion)

        ' The cases run in order. For example, 1709 skips the first case (not below 1507), matches
        ' "Is < 1903", shows the unsupported message and exits. 1903, 1909 and 2004 each have
        ' their own tree. Any other number, such as 1910, matches no case and leaves every tree
        ' hidden.
        If MyWindows.Substring(0, 10) = "Windows 10" Then
            Select Case MyWinVersion
                Case Is < 1507
                    '****************** シャットダウン ******************
                    MessageBox.Show(cls_Language.msg_Not_10, MyAppName)
                    Application.Exit()
                Case Is < 1903
                    '****************** シャットダウン ******************
                    MessageBox.Show("バージョン " & MyWinVersion & " は" & "本ソフトの対象外です。", MyAppName)
                    Application.Exit()
                Case 1903
                    'ツリービューのノードを選択状態にする
                    TreeView_1903_JP.SelectedNode = TreeView_1903_JP.Nodes(0)
                    TreeView_1903_JP.Visible = True
                Case 1909
                    TreeView_1909_JP.SelectedNode = TreeView_1909_JP.Nodes(0)
                    TreeView_1909_JP.Visible = True
                Case 2004
                    TreeView_2004_JP.SelectedNode = TreeView_2004_JP.Nodes(0)
                    TreeView_2004_JP.Visible = True
                Case 2009
                    ' Release 2009 covers several releases, so the label decides: "20H2", "21H1",
                    ' "21H2" or "22H2". Any other label shows no tree.
                    Select Case DisplayVersion
                        Case "20H2"
                            TreeView_20H2_JP.SelectedNode = TreeView_20H2_JP.Nodes(0)
                            TreeView_20H2_JP.Visible = True
                        Case "21H1"
                            TreeView_21H1_JP.SelectedNode = TreeView_21H1_JP.Nodes(0)
                            TreeView_21H1_JP.Visible = True
                        Case "21H2"
                            TreeView_21H2_JP.SelectedNode = TreeView_21H2_JP.Nodes(0)
                            TreeView_21H2_JP.Visible = True
                        Case "22H2"
                            TV_W10_22H2.SelectedNode = TV_W10_22H2.Nodes(0)
                            TV_W10_22H2.Visible = True
                    End Select
            End Select
        End If

        ' Windows 11 is chosen by DisplayVersion alone; MyWinVersion is not read on this path.
        If MyWindows.Substring(0, 10) = "Windows 11" Then
            Select Case DisplayVersion
                Case "22H2"
                    TV_W11_22H2.SelectedNode = TV_W11_22H2.Nodes(0)
                    TV_W11_22H2.Visible = True
                Case "23H2"
                    TV_W11_23H2.SelectedNode = TV_W11_23H2.Nodes(0)
                    TV_W11_23H2.Visible = True
                Case "24H2"
                    TV_W11_24H2.SelectedNode = TV_W11_24H2.Nodes(0)
                    TV_W11_24H2.Visible = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The status strip moves with the bottom edge, so the overlaid flag and label must be moved
    ''' again on every resize.
    ''' </summary>
    Private Sub frm_Main_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        prc_Adjust_Control_Location()
    End Sub

    Private Sub prc_Adjust_Control_Location()
        '国国旗とラベル文字の Location を調整
        pct_Flag.Location = New Point(StatusStrip1.Location.X + 4, StatusStrip1.Location.Y + 5)
        lbl_Bottom.Location = New Point(StatusStrip1.Location.X + 50, StatusStrip1.Location.Y + 6)
    End Sub

    '    *** formから閉じるときの処理 ***
    Private Sub frm_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saving on close keeps the node state for the next start, which Load reads back through
        ' prc_Read_MySettings.
        cls_MySettings.prc_Write_MySettings()       'Node状態の書込み
    End Sub

    '    *** 文字数カウント function ***
    Public Function fnc_CountChar(ByVal s As String, ByVal c As Char) As Integer
        'Replaceメソッドを使って文字cを削除し、もとの文字数と比較する
        Return s.Length - s.Replace(c.ToString(), "").Length
    End Function

    ''' <summary>
    ''' DoubleClick fires for a double-click anywhere on the control. Focus is returned afterwards
    ''' so the tree stays the active control.
    ''' </summary>
    Private Sub TreeView_1903_JP_DoubleClick(sender As Object, e As EventArgs) Handles TreeView_1903_JP.DoubleClick             'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_1903_JP()
        TreeView_1903_JP.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TreeView_1909_JP_DoubleClick(sender As Object, e As EventArgs) Handles TreeView_1909_JP.DoubleClick             'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_1909_JP()
        TreeView_1909_JP.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TreeView_2004_JP_DoubleClick(sender As Object, e As EventArgs) Handles TreeView_2004_JP.DoubleClick         'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_2004_JP()
        TreeView_2004_JP.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TreeView_20H2_JP_DoubleClick(sender As Object, e As EventArgs) Handles TreeView_20H2_JP.DoubleClick           'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_20H2_JP()
        TreeView_20H2_JP.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TreeView_21H1_JP_DoubleClick(sender As Object, e As EventArgs) Handles TreeView_21H1_JP.DoubleClick           'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_21H1_JP()
        TreeView_21H1_JP.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TreeView_21H2_JP_DoubleClick(sender As Object, e As EventArgs) Handles TreeView_21H2_JP.DoubleClick           'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_21H2_JP()
        TreeView_21H2_JP.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TV_W10_22H2_DoubleClick(sender As Object, e As EventArgs) Handles TV_W10_22H2.DoubleClick                       'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_W10_22H2()
        TV_W10_22H2.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TV_W11_22H2_DoubleClick(sender As Object, e As EventArgs) Handles TV_W11_22H2.DoubleClick                       'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_W11_22H2()
        TV_W11_22H2.Focus()        'ツリービューをアクティブ表示
    End Sub
    Private Sub TV_W11_23H2_DoubleClick(sender As Object, e As EventArgs) Handles TV_W11_23H2.DoubleClick                       'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_W11_23H2()
        TV_W11_23H2.Focus()        'ツリービューをアクティブ表示
    End Sub
    ''' <summary>
    ''' Unlike the other trees, this one reacts only to a double-click on a node, through
    ''' NodeMouseDoubleClick.
    ''' </summary>
    Private Sub TV_W11_24H2_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TV_W11_24H2.NodeMouseDoubleClick    'ツリービューをダブルクリックした場合
        cls_TreeView.prc_TV_W11_24H2()
        TV_W11_24H2.Focus()        'ツリービューをアクティブ表示
    End Sub
    ''' <summary>
    ''' A released Enter key runs the same action as a double-click, so the keyboard can open a
    ''' setting too; the arrow keys only move the selection.
    ''' </summary>
    Private Sub TV_W11_24H2_KeyUp(sender As Object, e As KeyEventArgs) Handles TV_W11_24H2.KeyUp    'ツリービューでキーを離した場合
        If e.KeyCode = Keys.Enter Then cls_TreeView.prc_TV_W11_24H2()
    End Sub

    ''' <summary>
    ''' One handler serves all ten trees.
    ''' </summary>
    Private Sub TreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView_1903_JP.AfterSelect, TreeView_1909_JP.AfterSelect, TreeView_2004_JP.AfterSelect, TreeView_20H2_JP.AfterSelect, TreeView_21H1_JP.AfterSelect, TreeView_21H2_JP.AfterSelect, TV_W11_22H2.AfterSelect, TV_W10_22H2.AfterSelect, TV_W11_23H2.AfterSelect, TV_W11_24H2.AfterSelect 'ツリービューの選択が変わった場合
        If Is_Ignore_NodeSelect Then Return ' 一時停止中は無視
        ' Runs after every selection made by the user, so it applies to whichever tree is showing.
        MyBase.Select()  ' tv. Select() ではなく、親フォームで Select()
    End Sub

    Private Sub Node_Expande_All_Click(sender As Object, e As EventArgs) Handles Node_Expande_All.Click, ToolStrip_btnExpandAll.Click         'フォルダの展開をクリックした場合
        cls_Node.prc_Node_Expand_All()
        ' Passes the chosen layout as the text "Expand_All", "Expand_Parent" or "Collapse_All",
        ' and does so in each of the three handlers.
        cls_MySettings.prc_Write_NodeState("Expand_All")
    End Sub
    Private Sub Node_Expand_Parent_Click(sender As Object, e As EventArgs) Handles Node_Expand_Parent.Click, ToolStrip_btnExpandParents.Click  'フォルダの展開をクリックした場合
        cls_Node.prc_Node_Expand_Parent()
        cls_MySettings.prc_Write_NodeState("Expand_Parent")
    End Sub
    Private Sub Node_Collapse_All_Click(sender As Object, e As EventArgs) Handles Node_Collapse_All.Click, ToolStrip_btnCollapseAll.Click    'フォルダの折り畳みをクリックした場合
        cls_Node.prc_Node_Collapse_All()
        cls_MySettings.prc_Write_NodeState("Collapse_All")
    End Sub

    ''' <summary>
    ''' Unlike prc_Show_CoffeeWare, this leaves the form open and opaque until the user closes it.
    ''' </summary>
    Private Sub Menu_CoffeeWare_Click(sender As Object, e As EventArgs) Handles Menu_CoffeeWare.Click                           'Coffee Wareをクリックした場合
        '言語設定
        cls_Language.prc_Display_Japanese_CoffeeWare()
        'Coffeeを表示(閉じない)
        frm_CoffeeWare.Show()
        frm_CoffeeWare.TopMost = True '最前面表示
    End Sub

    ''' <summary>
    ''' A click on this button also runs Node_Expande_All_Click, which expands the nodes and records
    ''' the state. This handler only expands.
    ''' </summary>
    Private Sub ToolStrip_btnExpandAll_Click(sender As Object, e As EventArgs) Handles ToolStrip_btnExpandAll.Click             'フォルダの展開 (ツールスプレット)
        cls_Node.prc_Node_Expand_All()
    End Sub

    ''' <summary>
    ''' Its click also reaches Node_Expand_Parent_Click, which records "Expand_Parent".
    ''' </summary>
    Private Sub ToolStrip_btnExpandParents_Click(sender As Object, e As EventArgs) Handles ToolStrip_btnExpandParents.Click     'フォルダの展開 (ツールスプレット)
        cls_Node.prc_Node_Expand_Parent()
    End Sub

    ''' <summary>
    ''' Its click also reaches Node_Collapse_All_Click, which records "Collapse_All".
    ''' </summary>
    Private Sub ToolStrip_btnCollapseAll_Click(sender As Object, e As EventArgs) Handles ToolStrip_btnCollapseAll.Click         'フォルダの折り畳み (ツールスプレット)
        cls_Node.prc_Node_Collapse_All()
    End Sub

    Private Sub ToolStrip_btnCoffeeWare_Click(sender As Object, e As EventArgs) Handles ToolStrip_btnCoffeeWare.Click            'Coffee Wareをクリックした場合 (ツールスプレット)
        '言語設定
        cls_Language.prc_Display_Japanese_CoffeeWare()
        'Coffeeを表示(閉じない)
        frm_CoffeeWare.Show()
        frm_CoffeeWare.TopMost = True '最前面表示
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is disposed only on an explicit Dispose call. The Finally block still
            ' runs the base Dispose if that call throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
