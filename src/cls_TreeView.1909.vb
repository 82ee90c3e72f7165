' Turns the node selected in frm_Main's TreeView_1909_JP tree into an ms-settings URI and has the
' shell open that Settings page. prc_TV_1909_JP is the only method: it reads the selection, runs
' one Select Case on the node's Name, and starts a Process only when the chosen string is not
' empty. Node names use a "Node_group" and "Node_group_index" pattern. Each bare group node opens
' nothing, and child nodes carry the page URIs. No state is kept between calls, and each call
' creates and disposes its own Process object.
Partial Public Class cls_TreeView
    Inherits frm_Main


    ''' <summary>
    ''' Returns nothing. The only effect is the launched Settings page, so a caller gets no signal
    ''' when the selected node maps to no page.
    ''' </summary>
    Public Sub prc_TV_1909_JP()

        ' SelectedNode is Nothing when the tree has no selection. Reading nodSelected.Name in the
        ' Select Case below would then throw a NullReferenceException, so this must run only after
        ' a node has been selected.
        Dim nodSelected As TreeNode = frm_Main.TreeView_1909_JP.SelectedNode

        ' Created on every call, even when no page ends up being opened, and released by the
        ' Dispose at the end of the method.
        Dim p As New System.Diagnostics.Process()
        ' An empty string means "open nothing". Any name not listed below, and every case that
        ' assigns "", leaves it empty, so the launch step is skipped.
        Dim msSettings As String = ""

        ' Matches on the node's Name, not its displayed Text. Under the default Option Compare
        ' Binary the comparison is exact and case-sensitive, so a node renamed in the designer
        ' quietly stops opening anything.
        Select Case nodSelected.Name

            ' Group nodes like this one assign "", so selecting them launches nothing.
            Case "Node_0"
                ' Root
                msSettings = ""
            Case "Node_0_0"
                msSettings = "ms-settings:display"
            Case "Node_0_1"
                msSettings = "ms-settings:sound"
            Case "Node_0_2"
                msSettings = "ms-settings:notifications"
            Case "Node_0_3"
                ' A child node with no page assigned. It behaves like a group node and opens
                ' nothing.
                msSettings = ""
            Case "Node_0_4"
                msSettings = "ms-settings:powersleep"
            Case "Node_0_5"
                msSettings = "ms-settings:batterysaver"
            Case "Node_0_6"
                msSettings = "ms-settings:storagesense"
            Case "Node_0_7"
                msSettings = "ms-settings:tabletmode"
            Case "Node_0_8"
                msSettings = "ms-settings:multitasking"
            Case "Node_0_9"
                msSettings = "ms-settings:project"
            Case "Node_0_10"
                msSettings = "ms-settings:crossdevice"
            Case "Node_0_11"
                msSettings = "ms-settings:clipboard"
            Case "Node_0_12"
                msSettings = "ms-settings:remotedesktop"
            Case "Node_0_13"
                msSettings = "ms-settings:about"

            ' Each case matches the full name, never a prefix. Node_1 and Node_1_0 are separate
            ' cases, and Node_1 alone opens nothing.
            Case "Node_1"
                ' Root
                msSettings = ""
            Case "Node_1_0"
                msSettings = "ms-settings:bluetooth"
            Case "Node_1_1"
                msSettings = "ms-settings:printers"
            Case "Node_1_2"
                msSettings = "ms-settings:mousetouchpad"
            Case "Node_1_3"
                ' A separate node from Node_1_2 with its own touchpad-only URI, so these two
                ' children open different pages.
                msSettings = "ms-settings:devices-touchpad"
            Case "Node_1_4"
                msSettings = "ms-settings:typing"
            Case "Node_1_5"
                msSettings = "ms-settings:pen"
            Case "Node_1_6"
                msSettings = "ms-settings:autoplay"
            Case "Node_1_7"
                msSettings = "ms-settings:usb"

            Case "Node_2"
                ' Root
                msSettings = ""
            Case "Node_2_0"
                ' Group 2's only child has no URI, so nothing in this group opens a page.
                msSettings = ""

            Case "Node_3"
                ' Root
                msSettings = ""
            Case "Node_3_0"
                msSettings = "ms-settings:network-status"
            Case "Node_3_1"
                msSettings = "ms-settings:network-wifi"
            Case "Node_3_2"
                msSettings = "ms-settings:network-ethernet"
            Case "Node_3_3"
                msSettings = "ms-settings:network-dialup"
            Case "Node_3_4"
                msSettings = "ms-settings:network-vpn"
            Case "Node_3_5"
                msSettings = "ms-settings:network-airplanemode"
            Case "Node_3_6"
                msSettings = "ms-settings:network-mobilehotspot"
            Case "Node_3_7"
                msSettings = "ms-settings:datausage"
            Case "Node_3_8"
                msSettings = "ms-settings:network-proxy"

            Case "Node_4"
                ' Root
                msSettings = ""
            Case "Node_4_0"
                msSettings = "ms-settings:personalization-background"
            Case "Node_4_1"
                msSettings = "ms-settings:personalization-colors"
            Case "Node_4_2"
                msSettings = "ms-settings:lockscreen"
            Case "Node_4_3"
                msSettings = "ms-settings:themes"
            Case "Node_4_4"
                msSettings = "ms-settings:fonts"
            Case "Node_4_5"
                msSettings = "ms-settings:personalization-start"
            Case "Node_4_6"
                msSettings = "ms-settings:taskbar"

            Case "Node_5"
                ' Root
                msSettings = ""
            Case "Node_5_0"
                msSettings = "ms-settings:appsfeatures"
            Case "Node_5_1"
                msSettings = "ms-settings:defaultapps"
            Case "Node_5_2"
                msSettings = "ms-settings:maps"
            Case "Node_5_3"
                msSettings = "ms-settings:appsforwebsites"
            Case "Node_5_4"
                msSettings = "ms-settings:videoplayback"
            Case "Node_5_5"
                msSettings = "ms-settings:startupapps"

            Case "Node_6"
                ' Root
                msSettings = ""
            Case "Node_6_0"
                msSettings = "ms-settings:yourinfo"
            Case "Node_6_1"
                msSettings = "ms-settings:emailandaccounts"
            Case "Node_6_2"
                msSettings = "ms-settings:signinoptions"
            Case "Node_6_3"
                msSettings = "ms-settings:workplace"
            Case "Node_6_4"
                msSettings = "ms-settings:otherusers"
            Case "Node_6_5"
                msSettings = "ms-settings:sync"

            Case "Node_7"
                ' Root
                msSettings = ""
            Case "Node_7_0"
                msSettings = "ms-settings:dateandtime"
            Case "Node_7_1"
            ' VB Select Case never falls through. These empty cases match Node_7_1 and Node_7_2
            ' and run nothing, so those nodes leave msSettings empty. They do not share the speech
            ' URI set for Node_7_3.
            Case "Node_7_2"
            Case "Node_7_3"
                msSettings = "ms-settings:speech"

            Case "Node_8"
                ' Root
                msSettings = ""
            Case "Node_8_0"
                msSettings = "ms-settings:gaming-gamebar"
            Case "Node_8_1"
            ' The same no-fall-through rule applies: Node_8_1 opens nothing rather than Node_8_2's
            ' broadcasting page.
            Case "Node_8_2"
                msSettings = "ms-settings:gaming-broadcasting"
            Case "Node_8_3"
                msSettings = "ms-settings:gaming-gamemode"
            Case "Node_8_4"
                msSettings = "ms-settings:gaming-xboxnetworking"

            Case "Node_9"
                ' Root
                msSettings = ""
            Case "Node_9_0"
                msSettings = "ms-settings:easeofaccess-display"
            Case "Node_9_1"
            ' Node_9_1 likewise matches an empty case and opens nothing.
            Case "Node_9_2"
                msSettings = "ms-settings:easeofaccess-magnifier"
            Case "Node_9_3"
                msSettings = "ms-settings:easeofaccess-colorfilter"
            Case "Node_9_4"
                msSettings = "ms-settings:easeofaccess-highcontrast"
            Case "Node_9_5"
                msSettings = "ms-settings:easeofaccess-narrator"
            Case "Node_9_6"
                msSettings = "ms-settings:easeofaccess-audio"
            Case "Node_9_7"
                msSettings = "ms-settings:easeofaccess-closedcaptioning"
            Case "Node_9_8"
                ' Same URI as Node_7_3, so these two nodes open the same Settings page.
                msSettings = "ms-settings:speech"
            Case "Node_9_9"
                msSettings = "ms-settings:easeofaccess-keyboard"
            Case "Node_9_10"
                msSettings = "ms-settings:easeofaccess-mouse"
            Case "Node_9_11"
                msSettings = "ms-settings:easeofaccess-eyecontrol"

            Case "Node_10"
                ' Root
                msSettings = ""
            Case "Node_10_0"
                msSettings = "ms-settings:search-permissions"
            Case "Node_10_1"
                ' No URI assigned, so selecting Node_10_1 behaves like selecting its group node.
                msSettings = ""
            Case "Node_10_2"
                msSettings = "ms-settings:search-moredetails"

            Case "Node_11"
                ' Root
                msSettings = ""
            Case "Node_11_0"
                msSettings = "ms-settings:cortana-talktocortana"
            Case "Node_11_1"
                msSettings = "ms-settings:cortana-permissions"
            Case "Node_11_2"
                msSettings = "ms-settings:cortana-moredetails"

            Case "Node_12"
                ' Root
                msSettings = ""
            Case "Node_12_0"
                msSettings = "ms-settings:privacy-general"
            Case "Node_12_1"
                msSettings = "ms-settings:privacy-speech"
            Case "Node_12_2"
                msSettings = "ms-settings:privacy-speechtyping"
            Case "Node_12_3"
                msSettings = "ms-settings:privacy-feedback"
            Case "Node_12_4"
                msSettings = "ms-settings:privacy-activityhistory"
            Case "Node_12_5"
                msSettings = "ms-settings:privacy-location"
            Case "Node_12_6"
                msSettings = "ms-settings:privacy-webcam"
            Case "Node_12_7"
                msSettings = "ms-settings:privacy-microphone"
            Case "Node_12_8"
                msSettings = "ms-settings:privacy-voiceactivation"
            Case "Node_12_9"
                msSettings = "ms-settings:privacy-notifications"
            Case "Node_12_10"
                msSettings = "ms-settings:privacy-accountinfo"
            Case "Node_12_11"
                msSettings = "ms-settings:privacy-contacts"
            Case "Node_12_12"
                msSettings = "ms-settings:privacy-calendar"
            Case "Node_12_13"
                msSettings = "ms-settings:privacy-phonecalls"
            Case "Node_12_14"
                msSettings = "ms-settings:privacy-callhistory"
            Case "Node_12_15"
                msSettings = "ms-settings:privacy-email"
            Case "Node_12_16"
                msSettings = "ms-settings:privacy-tasks"
            Case "Node_12_17"
                msSettings = "ms-settings:privacy-messaging"
            Case "Node_12_18"
                msSettings = "ms-settings:privacy-radios"
            Case "Node_12_19"
                msSettings = "ms-settings:privacy-customdevices"
            Case "Node_12_20"
                msSettings = "ms-settings:privacy-backgroundapps"
            Case "Node_12_21"
                msSettings = "ms-settings:privacy-appdiagnostics"
            Case "Node_12_22"
                msSettings = "ms-settings:privacy-automaticfiledownloads"
            Case "Node_12_23"
                msSettings = "ms-settings:privacy-documents"
            Case "Node_12_24"
                msSettings = "ms-settings:privacy-pictures"
            Case "Node_12_25"
                msSettings = "ms-settings:privacy-videos"
            Case "Node_12_26"
                ' The last privacy child is empty as well and opens nothing.
                msSettings = ""

            Case "Node_13"
                ' Root
                msSettings = ""
            Case "Node_13_0"
                msSettings = "ms-settings:windowsupdate"
            Case "Node_13_1"
                msSettings = "ms-settings:delivery-optimization"
            Case "Node_13_2"
                msSettings = "ms-settings:windowsdefender"
            Case "Node_13_3"
                msSettings = "ms-settings:backup"
            Case "Node_13_4"
                msSettings = "ms-settings:troubleshoot"
            Case "Node_13_5"
                msSettings = "ms-settings:recovery"
            Case "Node_13_6"
                msSettings = "ms-settings:activation"
            Case "Node_13_7"
                msSettings = "ms-settings:findmydevice"
            Case "Node_13_8"
                msSettings = "ms-settings:developers"
            Case "Node_13_9"
                ' The last listed case. Any name not matched by a case, such as a Node_13_10,
                ' leaves the Select with msSettings still empty.
                msSettings = "ms-settings:windowsinsider"

        End Select

        ' URI スキーム起動
        If msSettings.Length > 0 Then
            ' Only FileName is set, and it holds a URI, not an executable path. The launch
            ' therefore relies on shell execution to resolve the ms-settings scheme to its
            ' registered handler. Start throws if the launch fails.
            p.StartInfo.FileName = msSettings
            ' Start's Boolean result is ignored, and the method does not wait for the launched
            ' page. It returns as soon as the launch is requested.
            p.Start()
        End If
        ' Releases only this Process object's resources. The Settings window it opened keeps
        ' running after the method returns.
        p.Dispose()

    End Sub

End Class
