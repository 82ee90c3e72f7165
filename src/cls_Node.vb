''' <summary>
''' Switches the ten TreeViews on the main form between three views: fully expanded, only each
''' root's first level open, or all collapsed. Each routine then selects each tree's first root
''' node, scrolls it into view, sets the node menu's image and resizes the main window through
''' prc_Change_Height. The two expanding routines suspend painting with prc_TreeView_BeginUpdate and
''' resume it with prc_TreeView_EndUpdate. prc_Node_Expand_Parent first calls prc_Node_Collapse_All,
''' so that routine's interim collapse is never painted.
''' </summary>
Public Class cls_Node : Inherits frm_Main

    Public Sub New()
        MyBase.New
    End Sub
    '-------------------------------------------------------------------------------
    '   TreeView をすべて展開
    '-------------------------------------------------------------------------------
    Public Sub prc_Node_Expand_All()
        ' Painting stays suspended until prc_TreeView_EndUpdate at the end, so any new early exit
        ' here must still reach that call.
        prc_TreeView_BeginUpdate()
#Disable Warning IDE1006   ' 大文字と小文字を区別
        With frm_Main
            ' Every tree needs at least one root node, because the steps below index Nodes(0)
            ' directly and an empty tree would throw.
            .TreeView_1903_JP.ExpandAll()
            .TreeView_1909_JP.ExpandAll()
            .TreeView_2004_JP.ExpandAll()
            .TreeView_20H2_JP.ExpandAll()
            .TreeView_21H1_JP.ExpandAll()
            .TreeView_21H2_JP.ExpandAll()
            .TV_W10_22H2.ExpandAll()
            .TV_W11_22H2.ExpandAll()
            .TV_W11_23H2.ExpandAll()
            .TV_W11_24H2.ExpandAll()
            '   最初に選択を移動
            .TreeView_1903_JP.SelectedNode = .TreeView_1903_JP.Nodes(0)
            .TreeView_1909_JP.SelectedNode = .TreeView_1909_JP.Nodes(0)
            .TreeView_2004_JP.SelectedNode = .TreeView_2004_JP.Nodes(0)
            .TreeView_20H2_JP.SelectedNode = .TreeView_20H2_JP.Nodes(0)
            .TreeView_21H1_JP.SelectedNode = .TreeView_21H1_JP.Nodes(0)
            .TreeView_21H2_JP.SelectedNode = .TreeView_21H2_JP.Nodes(0)
            .TV_W10_22H2.SelectedNode = .TV_W10_22H2.Nodes(0)
            .TV_W11_22H2.SelectedNode = .TV_W11_22H2.Nodes(0)
            .TV_W11_23H2.SelectedNode = .TV_W11_23H2.Nodes(0)
            .TV_W11_24H2.SelectedNode = .TV_W11_24H2.Nodes(0)
            '   選択されている行をこれで表示している

            .TreeView_1903_JP.Nodes(0).EnsureVisible()
            ' After ExpandAll the view may be scrolled down; making the root visible brings each
            ' tree back to its top.
            .TreeView_1909_JP.Nodes(0).EnsureVisible()
            .TreeView_2004_JP.Nodes(0).EnsureVisible()
            .TreeView_20H2_JP.Nodes(0).EnsureVisible()
            .TreeView_21H1_JP.Nodes(0).EnsureVisible()
            .TreeView_21H2_JP.Nodes(0).EnsureVisible()
            .TV_W10_22H2.Nodes(0).EnsureVisible()
            .TV_W11_22H2.Nodes(0).EnsureVisible()
            .TV_W11_23H2.Nodes(0).EnsureVisible()
            .TV_W11_24H2.Nodes(0).EnsureVisible()
        End With
#Enable Warning IDE1006   ' 大文字と小文字を区別
        ' Height type 1 then stretches the window toward the screen bottom so the expanded trees
        ' have room, still while painting is off.
        frm_Main.Menu_Node.Image = My.Resources.Expand_All
        '   フォームのサイズを調整
        prc_Change_Height(1)
        prc_TreeView_EndUpdate()
    End Sub
    ''' <summary>
    ''' Everything is collapsed first, then, for the trees of the running Windows release, each
    ''' first-level child of the root is selected.
    ''' </summary>
    Public Sub prc_Node_Expand_Parent()
        prc_TreeView_BeginUpdate()
        '   最小限の展開
        prc_Node_Collapse_All()
#Disable Warning IDE1006   ' 大文字と小文字を区別
        With frm_Main
            ' 2004 or 2009 branches on the first ten characters of MyWindows, e.g. "Windows 11
            ' Pro" gives "Windows 11"; 1903 or 1909 uses the two oldest trees; any other value
            ' goes straight to the root reset below. MyWindows must be at least ten characters
            ' long or Substring throws.
            Select Case tvSettings.frm_Main.MyWinVersion
                Case 2004, 2009 : Select Case .MyWindows.Substring(0, 10)
                        'Win10
                        Case "Windows 10"
                            tvSettings.frm_Main.pct_Flag.BackgroundImage = My.Resources.Win10_Logo
                            ' Selecting a node makes the TreeView expand its parent to show it, so
                            ' selecting root children 0 to 12 opens the root; each of these five
                            ' trees needs at least 13 such children.
                            For I As Integer = 0 To 12
                                .TreeView_2004_JP.SelectedNode = .TreeView_2004_JP.Nodes(0).Nodes(I)
                                .TreeView_20H2_JP.SelectedNode = .TreeView_20H2_JP.Nodes(0).Nodes(I)
                                .TreeView_21H1_JP.SelectedNode = .TreeView_21H1_JP.Nodes(0).Nodes(I)
                                .TreeView_21H2_JP.SelectedNode = .TreeView_21H2_JP.Nodes(0).Nodes(I)
                                .TV_W10_22H2.SelectedNode = .TV_W10_22H2.Nodes(0).Nodes(I)
                            Next
                            'Win11
                        Case "Windows 11"
                            tvSettings.frm_Main.pct_Flag.BackgroundImage = My.Resources.Win11_Logo
                            Select Case tvSettings.frm_Main.DisplayVersion
                                Case "22H2"
                                    ' The Windows 11 trees differ: 22H2 uses children 0 to 10,
                                    ' while 23H2 and 24H2 use 0 to 11; any other DisplayVersion
                                    ' only changes the logo.
                                    For I As Integer = 0 To 10
                                        .TV_W11_22H2.SelectedNode = .TV_W11_22H2.Nodes(0).Nodes(I)
                                    Next
                                Case "23H2"
                                    For I As Integer = 0 To 11
                                        .TV_W11_23H2.SelectedNode = .TV_W11_23H2.Nodes(0).Nodes(I)
                                    Next
                                Case "24H2"
                                    For I As Integer = 0 To 11
                                        .TV_W11_24H2.SelectedNode = .TV_W11_24H2.Nodes(0).Nodes(I)
                                    Next
                            End Select
                    End Select

                Case 1903, 1909
                    ' Both older trees need at least 14 root children, indexes 0 to 13.
                    For J As Integer = 0 To 13
                        .TreeView_1903_JP.SelectedNode = .TreeView_1903_JP.Nodes(0).Nodes(J)
                        .TreeView_1909_JP.SelectedNode = .TreeView_1909_JP.Nodes(0).Nodes(J)
                    Next
            End Select
            '   最初に選択を移動
            .TreeView_1903_JP.SelectedNode = .TreeView_1903_JP.Nodes(0)
            ' Moving the selection back to each root keeps the opened first level but puts the
            ' highlight at the top instead of on the last child selected.
            .TreeView_1909_JP.SelectedNode = .TreeView_1909_JP.Nodes(0)
            .TreeView_2004_JP.SelectedNode = .TreeView_2004_JP.Nodes(0)
            .TreeView_20H2_JP.SelectedNode = .TreeView_20H2_JP.Nodes(0)
            .TreeView_21H1_JP.SelectedNode = .TreeView_21H1_JP.Nodes(0)
            .TreeView_21H2_JP.SelectedNode = .TreeView_21H2_JP.Nodes(0)
            .TV_W10_22H2.SelectedNode = .TV_W10_22H2.Nodes(0)
            .TV_W11_22H2.SelectedNode = .TV_W11_22H2.Nodes(0)
            .TV_W11_23H2.SelectedNode = .TV_W11_23H2.Nodes(0)
            .TV_W11_24H2.SelectedNode = .TV_W11_24H2.Nodes(0)
            '   選択されている行をこれで表示している

            .TreeView_1903_JP.Nodes(0).EnsureVisible()
            .TreeView_1909_JP.Nodes(0).EnsureVisible()
            .TreeView_2004_JP.Nodes(0).EnsureVisible()
            .TreeView_20H2_JP.Nodes(0).EnsureVisible()
            .TreeView_21H1_JP.Nodes(0).EnsureVisible()
            .TreeView_21H2_JP.Nodes(0).EnsureVisible()
            .TV_W10_22H2.Nodes(0).EnsureVisible()
            .TV_W11_22H2.Nodes(0).EnsureVisible()
            .TV_W11_23H2.Nodes(0).EnsureVisible()
            .TV_W11_24H2.Nodes(0).EnsureVisible()
        End With
#Enable Warning IDE1006   ' 大文字と小文字を区別
        ' This replaces the Collapse_All image that prc_Node_Collapse_All set a moment earlier.
        frm_Main.Menu_Node.Image = My.Resources.Expand_Parent
        '   フォームのサイズを調整
        prc_Change_Height(0)
        prc_TreeView_EndUpdate()
    End Sub
    ''' <summary>
    ''' Does not suspend painting itself; it is called alone from prc_Read_NodeState and inside
    ''' prc_Node_Expand_Parent.
    ''' </summary>
    Public Sub prc_Node_Collapse_All()
#Disable Warning IDE1006   ' 大文字と小文字を区別
        With frm_Main
            frm_Main.TreeView_1903_JP.CollapseAll()
            frm_Main.TreeView_1909_JP.CollapseAll()
            frm_Main.TreeView_2004_JP.CollapseAll()
            frm_Main.TreeView_20H2_JP.CollapseAll()
            frm_Main.TreeView_21H1_JP.CollapseAll()
            frm_Main.TreeView_21H2_JP.CollapseAll()
            frm_Main.TV_W10_22H2.CollapseAll()
            frm_Main.TV_W11_22H2.CollapseAll()
            frm_Main.TV_W11_23H2.CollapseAll()
            frm_Main.TV_W11_24H2.CollapseAll()
            '   最初に選択を移動
            .TreeView_1903_JP.SelectedNode = .TreeView_1903_JP.Nodes(0)
            .TreeView_1909_JP.SelectedNode = .TreeView_1909_JP.Nodes(0)
            .TreeView_2004_JP.SelectedNode = .TreeView_2004_JP.Nodes(0)
            .TreeView_20H2_JP.SelectedNode = .TreeView_20H2_JP.Nodes(0)
            .TreeView_21H1_JP.SelectedNode = .TreeView_21H1_JP.Nodes(0)
            .TreeView_21H2_JP.SelectedNode = .TreeView_21H2_JP.Nodes(0)
            .TV_W10_22H2.SelectedNode = .TV_W10_22H2.Nodes(0)
            .TV_W11_22H2.SelectedNode = .TV_W11_22H2.Nodes(0)
            .TV_W11_23H2.SelectedNode = .TV_W11_23H2.Nodes(0)
            .TV_W11_24H2.SelectedNode = .TV_W11_24H2.Nodes(0)
        End With
#Enable Warning IDE1006   ' 大文字と小文字を区別
        frm_Main.Menu_Node.Image = My.Resources.Collapse_All
        '   フォームのサイズを調整
        prc_Change_Height(0)
    End Sub

    ''' <summary>
    ''' Type 0 sets a fixed height of 300 and keeps the width. Any other value fills down to 100
    ''' pixels above the primary screen's bottom, e.g. height 1080 and Top 50 give 1080 - 50 - 100 =
    ''' 930. The primary screen is used even when the window is on another monitor, and a Top within
    ''' 100 pixels of its bottom yields zero or less.
    ''' </summary>
    Private Sub prc_Change_Height(heightType As Integer)
#Disable Warning IDE1006   ' 大文字と小文字を区別
        With frm_Main
            Dim MyWidth As Integer = frm_Main.Width
            If heightType = 0 Then
                frm_Main.Size = New Size(MyWidth, 300)  '下に連絡先を記載したので 850 → 400, 500 → 300
            Else
                '下位（Total）まで全表示
                Dim MyHeight As Integer = Screen.PrimaryScreen.Bounds.Height - frm_Main.Top - 100
                frm_Main.Size = New Size(MyWidth, MyHeight)
            End If
        End With
#Enable Warning IDE1006   ' 大文字と小文字を区別
    End Sub
    ''' <summary>
    ''' The TreeView counts BeginUpdate calls per tree, so each call here needs one matching
    ''' prc_TreeView_EndUpdate before that tree paints again.
    ''' </summary>
    Private Sub prc_TreeView_BeginUpdate()
#Disable Warning IDE1006   ' 大文字と小文字を区別
        With frm_Main
            .TreeView_1903_JP.BeginUpdate()
            .TreeView_1909_JP.BeginUpdate()
            .TreeView_2004_JP.BeginUpdate()
            .TreeView_20H2_JP.BeginUpdate()
            .TreeView_21H1_JP.BeginUpdate()
            .TreeView_21H2_JP.BeginUpdate()
            .TV_W10_22H2.BeginUpdate()
            .TV_W11_22H2.BeginUpdate()
            .TV_W11_23H2.BeginUpdate()
            .TV_W11_24H2.BeginUpdate()
        End With
#Enable Warning IDE1006   ' 大文字と小文字を区別
    End Sub
    ''' <summary>
    ''' Each tree repaints once its update count returns to zero.
    ''' </summary>
    Private Sub prc_TreeView_EndUpdate()
#Disable Warning IDE1006   ' 大文字と小文字を区別
        With frm_Main
            .TreeView_1903_JP.EndUpdate()
            .TreeView_1909_JP.EndUpdate()
            .TreeView_2004_JP.EndUpdate()
            .TreeView_20H2_JP.EndUpdate()
            .TreeView_21H1_JP.EndUpdate()
            .TreeView_21H2_JP.EndUpdate()
            .TV_W10_22H2.EndUpdate()
            .TV_W11_22H2.EndUpdate()
            .TV_W11_23H2.EndUpdate()
            .TV_W11_24H2.EndUpdate()
        End With
#Enable Warning IDE1006   ' 大文字と小文字を区別
    End Sub
End Class
