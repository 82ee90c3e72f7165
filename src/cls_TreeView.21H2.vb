' Opens a Windows Settings page for whichever node the user selected in the 21H2 tree on the main
' form. The one method reads the selected node's Name and matches it against a fixed table of node
' names to pick an ms-settings URI. If a URI is found, it hands that URI to a new Process as its
' file name and starts it. The node names follow a "Node_<group>_<item>" pattern, so the table
' must stay in step with the node names the tree is built with. The class holds no state of its
' own; every call works only from the tree's current selection.
Partial Public Class cls_TreeView
    Inherits frm_Main
#Region "Windows10 - 21H2 - Nodes"

    ''' <summary>
    ''' Must run only while the tree has a selected node, because the node's Name is read without a
    ''' check for Nothing. Each call builds and disposes its own Process, so repeated clicks each
    ''' launch a separate Settings request and leave nothing behind in this class.
    ''' </summary>
    Public Sub prc_TV_21H2_JP()
        ' ======================================================================================================================================================================
        '
        ' Purpose:
        '         Select items from settings_ja.xml "tv_settings_10_20h2_jp.TreeView1.Nodes" "LeftWindows.10.20H2.JP.TreeView"
        '         For Windows 10 - 21H2 ( Build 19043 ) and above
        '
        ' Comments:
        '         uri schemes for settings can be found
        '         https://docs.microsoft.com/en-us/windows/uwp/launch-resume/launch-settings-app
        '
        ' Inherits:
        '         frm_Main.TreeView_21H2_JP [TreeView]

        ' Revision History:
        '   June-30-2025      Version 2.12.6.630
        '   Add / Change      : Add LeftWindows.10.21H2.JP.TreeView
        '   Date Created      : Jun-30-2025
        '
        ' ======================================================================================================================================================================

        Dim tvJpNode As TreeNode = frm_Main.TreeView_21H2_JP.SelectedNode
        ' The Process is created before the node is matched, so it exists even when no page is
        ' chosen; that is why it is disposed outside the If block below.
        Dim myProcess As New Process
        ' Starting from an empty string makes "no page" the default. Any node name not listed
        ' below, and any Case with no body, leaves this empty, and the launch step then skips the
        ' start.
        Dim uriScheme As String = ""

        ' Visual Basic's Select Case runs only the first matching branch and never falls through.
        ' An empty Case line therefore selects nothing rather than sharing the next branch's URI.
        ' The match is on the node's Name, not its display text, so the tree's labels can change
        ' without affecting which page opens.
        Select Case tvJpNode.Name
            ' Top-level nodes such as "Node_0", "Node_1" and the other single-number names act as
            ' group headers. They are set to an empty string, so clicking a header only selects it
            ' and opens no page.
            Case "Node_0"
                uriScheme = ""
            Case "Node_0_0"
                uriScheme = "ms-settings:display"
            Case "Node_0_1"
                uriScheme = "ms-settings:sound"
            Case "Node_0_2"
                uriScheme = "ms-settings:notifications"
            Case "Node_0_3"
                ' Some leaf items, such as this one, "Node_2_0", "Node_10_1" and "Node_11_26", are
                ' also mapped to an empty string. Selecting them does nothing even though they are
                ' not headers.
                uriScheme = ""
            Case "Node_0_4"
                uriScheme = "ms-settings:powersleep"
            Case "Node_0_5"
                uriScheme = "ms-settings:batterysaver"
            Case "Node_0_6"
                uriScheme = "ms-settings:storagesense"
            Case "Node_0_7"
                uriScheme = "ms-settings:tabletmode"
            Case "Node_0_8"
                uriScheme = "ms-settings:multitasking"
            Case "Node_0_9"
                uriScheme = "ms-settings:project"
            Case "Node_0_10"
                uriScheme = "ms-settings:crossdevice"
            Case "Node_0_11"
                uriScheme = "ms-settings:clipboard"
            Case "Node_0_12"
                uriScheme = "ms-settings:remotedesktop"
            Case "Node_0_13"
                uriScheme = "ms-settings:about"
            Case "Node_1"
                uriScheme = ""
            Case "Node_1_0"
                uriScheme = "ms-settings:bluetooth"
            Case "Node_1_1"
                uriScheme = "ms-settings:printers"
            Case "Node_1_2"
                uriScheme = "ms-settings:mousetouchpad"
            Case "Node_1_3"
                uriScheme = "ms-settings:devices-touchpad"
            Case "Node_1_4"
                uriScheme = "ms-settings:typing"
            Case "Node_1_5"
                uriScheme = "ms-settings:pen"
            Case "Node_1_6"
                uriScheme = "ms-settings:autoplay"
            Case "Node_1_7"
                uriScheme = "ms-settings:usb"
            Case "Node_2"
                uriScheme = ""
            Case "Node_2_0"
                uriScheme = ""
            Case "Node_3"
                uriScheme = ""
            Case "Node_3_0"
                uriScheme = "ms-settings:network-status"
            Case "Node_3_1"
                uriScheme = "ms-settings:network-wifi"
            Case "Node_3_2"
                uriScheme = "ms-settings:network-ethernet"
            Case "Node_3_3"
                uriScheme = "ms-settings:network-dialup"
            Case "Node_3_4"
                uriScheme = "ms-settings:network-vpn"
            Case "Node_3_5"
                uriScheme = "ms-settings:network-airplanemode"
            Case "Node_3_6"
                uriScheme = "ms-settings:network-mobilehotspot"
            Case "Node_3_7"
                uriScheme = "ms-settings:network-proxy"
            Case "Node_4"
                uriScheme = ""
            Case "Node_4_0"
                uriScheme = "ms-settings:personalization-background"
            Case "Node_4_1"
                uriScheme = "ms-settings:personalization-colors"
            Case "Node_4_2"
                uriScheme = "ms-settings:lockscreen"
            Case "Node_4_3"
                uriScheme = "ms-settings:themes"
            Case "Node_4_4"
                uriScheme = "ms-settings:fonts"
            Case "Node_4_5"
                uriScheme = "ms-settings:personalization-start"
            Case "Node_4_6"
                uriScheme = "ms-settings:taskbar"
            Case "Node_5"
                uriScheme = ""
            Case "Node_5_0"
                uriScheme = "ms-settings:appsfeatures"
            Case "Node_5_1"
                uriScheme = "ms-settings:defaultapps"
            Case "Node_5_2"
                uriScheme = "ms-settings:maps"
            Case "Node_5_3"
                uriScheme = "ms-settings:appsforwebsites"
            Case "Node_5_4"
                uriScheme = "ms-settings:videoplayback"
            Case "Node_5_5"
                uriScheme = "ms-settings:startupapps"
            Case "Node_6"
                uriScheme = ""
            Case "Node_6_0"
                uriScheme = "ms-settings:yourinfo"
            Case "Node_6_1"
                uriScheme = "ms-settings:emailandaccounts"
            Case "Node_6_2"
                uriScheme = "ms-settings:signinoptions"
            Case "Node_6_3"
                uriScheme = "ms-settings:workplace"
            Case "Node_6_4"
                uriScheme = "ms-settings:otherusers"
            Case "Node_6_5"
                uriScheme = "ms-settings:sync"
            Case "Node_7"
                uriScheme = ""
            Case "Node_7_0"
                uriScheme = "ms-settings:dateandtime"
            ' "Node_7_1" and "Node_7_2" have no statements. For example, selecting "Node_7_1"
            ' leaves uriScheme as "", so the Length check fails and no process starts. It does not
            ' pick up "ms-settings:speech" from "Node_7_3".
            Case "Node_7_1"
            Case "Node_7_2"
            Case "Node_7_3"
                ' The same URI appears again under "Node_9_9", so two different nodes in separate
                ' groups open the same Settings page.
                uriScheme = "ms-settings:speech"
            Case "Node_8"
                uriScheme = ""
            Case "Node_8_0"
                uriScheme = "ms-settings:gaming-gamebar"
            ' Like the empty cases in group 7, "Node_8_1" has no body. Only "Node_8_0", "Node_8_2"
            ' and "Node_8_3" in this group launch a page.
            Case "Node_8_1"
            Case "Node_8_2"
                uriScheme = "ms-settings:gaming-gamemode"
            Case "Node_8_3"
                uriScheme = "ms-settings:gaming-xboxnetworking"
            Case "Node_9"
                uriScheme = ""
            Case "Node_9_0"
                uriScheme = "ms-settings:easeofaccess-display"
            ' "Node_9_1" is another empty case, so the accessibility group opens pages for items 0
            ' and 2 through 12 but not item 1.
            Case "Node_9_1"
            Case "Node_9_2"
                uriScheme = "ms-settings:easeofaccess-cursor"
            Case "Node_9_3"
                uriScheme = "ms-settings:easeofaccess-magnifier"
            Case "Node_9_4"
                uriScheme = "ms-settings:easeofaccess-colorfilter"
            Case "Node_9_5"
                uriScheme = "ms-settings:easeofaccess-highcontrast"
            Case "Node_9_6"
                uriScheme = "ms-settings:easeofaccess-narrator"
            Case "Node_9_7"
                uriScheme = "ms-settings:easeofaccess-audio"
            Case "Node_9_8"
                uriScheme = "ms-settings:easeofaccess-closedcaptioning"
            Case "Node_9_9"
                uriScheme = "ms-settings:speech"
            Case "Node_9_10"
                uriScheme = "ms-settings:easeofaccess-keyboard"
            Case "Node_9_11"
                uriScheme = "ms-settings:easeofaccess-mouse"
            Case "Node_9_12"
                uriScheme = "ms-settings:easeofaccess-eyecontrol"
            Case "Node_10"
                uriScheme = ""
            Case "Node_10_0"
                uriScheme = "ms-settings:search-permissions"
            Case "Node_10_1"
                uriScheme = ""
            Case "Node_10_2"
                uriScheme = "ms-settings:search-moredetails"
            Case "Node_11"
                uriScheme = ""

            ' Privacy items run from "Node_11_0" to "Node_11_26". Each index maps to its own
            ' ms-settings:privacy-* URI except the last, which is empty.
            Case "Node_11_0"
                uriScheme = "ms-settings:privacy-general"
            Case "Node_11_1"
                uriScheme = "ms-settings:privacy-speech"
            Case "Node_11_2"
                uriScheme = "ms-settings:privacy-speechtyping"
            Case "Node_11_3"
                uriScheme = "ms-settings:privacy-feedback"

            Case "Node_11_4"
                uriScheme = "ms-settings:privacy-activityhistory"
            Case "Node_11_5"
                uriScheme = "ms-settings:privacy-location"
            Case "Node_11_6"
                uriScheme = "ms-settings:privacy-webcam"
            Case "Node_11_7"
                uriScheme = "ms-settings:privacy-microphone"
            Case "Node_11_8"
                uriScheme = "ms-settings:privacy-voiceactivation"
            Case "Node_11_9"
                uriScheme = "ms-settings:privacy-notifications"
            Case "Node_11_10"
                uriScheme = "ms-settings:privacy-accountinfo"
            Case "Node_11_11"
                uriScheme = "ms-settings:privacy-contacts"
            Case "Node_11_12"
                uriScheme = "ms-settings:privacy-calendar"
            Case "Node_11_13"
                uriScheme = "ms-settings:privacy-phonecalls"
            Case "Node_11_14"
                uriScheme = "ms-settings:privacy-callhistory"
            Case "Node_11_15"
                uriScheme = "ms-settings:privacy-email"
            Case "Node_11_16"
                uriScheme = "ms-settings:privacy-tasks"
            Case "Node_11_17"
                uriScheme = "ms-settings:privacy-messaging"
            Case "Node_11_18"
                uriScheme = "ms-settings:privacy-radios"
            Case "Node_11_19"
                uriScheme = "ms-settings:privacy-customdevices"

            Case "Node_11_20"
                uriScheme = "ms-settings:privacy-backgroundapps"
            Case "Node_11_21"
                uriScheme = "ms-settings:privacy-appdiagnostics"
            Case "Node_11_22"
                uriScheme = "ms-settings:privacy-automaticfiledownloads"
            Case "Node_11_23"
                uriScheme = "ms-settings:privacy-documents"
            Case "Node_11_24"
                uriScheme = "ms-settings:privacy-pictures"
            Case "Node_11_25"
                uriScheme = "ms-settings:privacy-videos"
            Case "Node_11_26"
                uriScheme = ""
            Case "Node_12"
                uriScheme = ""
            Case "Node_12_0"
                ' The items in group 12, "Node_12_0" through "Node_12_9", all have a URI, so every
                ' leaf in this last group opens a page.
                uriScheme = "ms-settings:windowsupdate"
            Case "Node_12_1"
                uriScheme = "ms-settings:delivery-optimization"
            Case "Node_12_2"
                uriScheme = "ms-settings:windowsdefender"
            Case "Node_12_3"
                uriScheme = "ms-settings:backup"
            Case "Node_12_4"
                uriScheme = "ms-settings:troubleshoot"
            Case "Node_12_5"
                uriScheme = "ms-settings:recovery"
            Case "Node_12_6"
                uriScheme = "ms-settings:activation"
            Case "Node_12_7"
                uriScheme = "ms-settings:findmydevice"
            Case "Node_12_8"
                uriScheme = "ms-settings:developers"
            Case "Node_12_9"
                uriScheme = "ms-settings:windowsinsider"
        End Select

        ' The Length test is the only gate between selection and launch. Headers, empty cases and
        ' unknown names all reach here with an empty string and are filtered out in one place
        ' instead of inside each branch.
        If uriScheme.Length > 0 Then
            ' The URI is passed as the file name, with no arguments. The operating system is left
            ' to resolve the ms-settings scheme to the Settings app.
            myProcess.StartInfo.FileName = uriScheme
            ' The return value of Start is ignored. The page opens in a separate process, and this
            ' method does not wait for it or track it.
            myProcess.Start()
        End If
        ' Disposing releases this Process object's resources in this program only. It does not
        ' close the Settings window that was opened, so calling Dispose right after Start is fine.
        myProcess.Dispose()

    End Sub


#End Region


End Class
