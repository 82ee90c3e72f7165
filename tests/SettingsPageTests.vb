Imports System.Reflection

''' <summary>
''' A double-click (or a released Enter key in 24H2) opens the selected entry's Settings page. The
''' README's test command puts the Settings app stand-in on PATH and names its log in MS_SETTINGS_LOG.
''' </summary>
Public Class SettingsPageTests
    Private ReadOnly log As String = Environment.GetEnvironmentVariable("MS_SETTINGS_LOG")

    Public Sub New()
        IO.File.WriteAllText(log, "")
    End Sub

    ' Raises a tree's event as a mouse or the keyboard would, so frm_Main's own handler runs.
    Private Shared Sub Raise(tv As TreeView, onEvent As String, e As EventArgs)
        GetType(TreeView).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tv, {e})
    End Sub

    ' The stand-in runs as a process of its own, so its lines come a moment after Start returns.
    Private Function Opened(expected As Integer) As String()
        Dim until = Now.AddSeconds(10)
        Do While IO.File.ReadAllLines(log).Length < expected AndAlso Now < until
            Threading.Thread.Sleep(100)
        Loop
        Threading.Thread.Sleep(500)
        Return IO.File.ReadAllLines(log)
    End Function

    <Fact>
    Sub W11_24H2_DoubleClickAndEnter_OpenTheSelectedEntrysPage_AnArrowKeyDoesNot()
        Dim f = LoadMain("11-24H2")
        Try
            Dim root = f.TV_W11_24H2.Nodes(0)
            f.TV_W11_24H2.SelectedNode = root.Nodes("Node_0").Nodes("Node_0_1")
            Raise(f.TV_W11_24H2, "OnNodeMouseDoubleClick", New TreeNodeMouseClickEventArgs(f.TV_W11_24H2.SelectedNode, MouseButtons.Left, 2, 0, 0))
            ' Each page starts a process of its own: wait for the first page's line before the second starts.
            Assert.Equal({"ms-settings:sound"}, Opened(1))
            f.TV_W11_24H2.SelectedNode = root.Nodes("Node_home")
            Raise(f.TV_W11_24H2, "OnKeyUp", New KeyEventArgs(Keys.Down))
            Raise(f.TV_W11_24H2, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            Assert.Equal({"ms-settings:sound", "ms-settings:home"}, Opened(2))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub W11_24H2_HeadingWithoutAPage_OpensNothing()
        Dim f = LoadMain("11-24H2")
        Try
            f.TV_W11_24H2.SelectedNode = f.TV_W11_24H2.Nodes(0).Nodes("Node_4")
            Raise(f.TV_W11_24H2, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            Assert.Empty(Opened(0))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub W10_1903_DoubleClick_OpensThePageFromItsCommandTable()
        Dim f = LoadMain("10-1903")
        Try
            f.TreeView_1903_JP.SelectedNode = f.TreeView_1903_JP.Nodes(0).Nodes("Node_0").Nodes("Node_0_0")
            Raise(f.TreeView_1903_JP, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal({"ms-settings:display"}, Opened(1))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub W11_23H2_Home_OpensItsPageExactlyOnce()
        Dim f = LoadMain("11-23H2")
        Try
            f.TV_W11_23H2.SelectedNode = f.TV_W11_23H2.Nodes(0).Nodes("Node_home")
            Raise(f.TV_W11_23H2, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal({"ms-settings:home"}, Opened(1))
        Finally
            f.Close()
        End Try
    End Sub
End Class
