Partial Class frm_Main
    Inherits Form

    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents lbl_Bottom As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Menu_Node As ToolStripMenuItem
    Friend WithEvents Node_Expand_Parent As ToolStripMenuItem
    Friend WithEvents Node_Expande_All As ToolStripMenuItem
    Friend WithEvents Node_Collapse_All As ToolStripMenuItem
    Friend WithEvents pct_Flag As PictureBox
    Friend WithEvents Menu_CoffeeWare As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStrip_btnExpandAll As ToolStripButton
    Friend WithEvents ToolStrip_btnExpandParents As ToolStripButton
    Friend WithEvents ToolStrip_btnCollapseAll As ToolStripButton
    Friend WithEvents ToolStrip_btnCoffeeWare As ToolStripButton
    Friend WithEvents TreeView_1903_JP As TreeView
    Friend WithEvents TreeView_1909_JP As TreeView
    Friend WithEvents TreeView_2004_JP As TreeView
    Friend WithEvents TreeView_20H2_JP As TreeView
    Friend WithEvents TreeView_21H1_JP As TreeView
    Friend WithEvents TreeView_21H2_JP As TreeView
    Friend WithEvents TV_W11_22H2 As TreeView
    Friend WithEvents TV_W10_22H2 As TreeView
    Friend WithEvents TV_W11_23H2 As TreeView
    Friend WithEvents TV_W11_24H2 As TreeView
End Class
