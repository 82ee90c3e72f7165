Imports tvSettings
Imports App = tvSettings.My

Public Class MainWindowTests

    <Theory>
    <InlineData("11-24H2", "TV_W11_24H2")>
    <InlineData("10-21H2", "TreeView_21H2_JP")>
    <InlineData("10-1903", "TreeView_1903_JP")>
    Sub Start_ShowsOnlyTheTreeOfTheRunningRelease_WithItsRootSelected(release As String, tree As String)
        Dim f = LoadMain(release)
        Try
            ' Trees of other releases stay hidden. Comparing the whole sequence means a second
            ' visible tree fails as well.
            Dim visible = f.Controls.OfType(Of TreeView).Where(Function(t) t.Visible).Select(Function(t) t.Name)
            Assert.Equal({tree}, visible)
            Dim tv = CType(f.Controls(tree), TreeView)
            Assert.Same(tv.Nodes(0), tv.SelectedNode)
            Assert.StartsWith("設定一直線  Ver ", f.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub CollapseAllMenu_FoldsTheTreesAndStoresTheState_WhichReadNodeStateRestores()
        Dim f = LoadMain("11-24H2")
        Try
            f.Node_Collapse_All.PerformClick()
            Assert.False(f.TV_W11_24H2.Nodes(0).IsExpanded)
            Assert.False(f.TreeView_1903_JP.Nodes(0).IsExpanded)
            Assert.Equal("Collapse_All", App.Settings.frm_Main_NodeState)

            ' The tree is unfolded by hand first, so it can only fold again if prc_Read_NodeState
            ' applies the stored "Collapse_All" rather than the tree's current state.
            f.TV_W11_24H2.ExpandAll()
            App.MyProject.Forms.cls_MySettings.prc_Read_NodeState()
            Assert.False(f.TV_W11_24H2.Nodes(0).IsExpanded)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub ToolbarExpandAll_UnfoldsEveryLevelAndStoresTheState()
        Dim f = LoadMain("11-24H2")
        Try
            f.ToolStrip_btnExpandAll.PerformClick()
            ' A second-level node is checked, because expanding only the root would leave Node_0
            ' folded.
            Assert.True(f.TV_W11_24H2.Nodes(0).Nodes("Node_0").IsExpanded)
            Assert.Equal("Expand_All", App.Settings.frm_Main_NodeState)
        Finally
            ' Closing in Finally also runs after a failed assert, so no main form is left open for
            ' the next test.
            f.Close()
        End Try
    End Sub
End Class
