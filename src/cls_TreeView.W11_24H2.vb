' Maps the node selected in the TV_W11_24H2 tree to an ms-settings URI and launches it, so Windows
' opens the matching Settings page. The one method reads the selected node's Name and picks a URI
' string in a single Select Case. It starts a process only when that string is non-empty. Nodes
' whose case assigns an empty string, and names with no case at all, go straight to disposing the
' unused Process. No state is kept between calls apart from the tree's current selection, so each
' call stands on its own.
Partial Public Class cls_TreeView
    Inherits frm_Main


    Public Sub prc_TV_W11_24H2()


        ' When no node is selected this is Nothing, and the Name lookup below then throws a
        ' NullReferenceException, so the method must run only after a selection exists.
        Dim x_Node As TreeNode = frm_Main.TV_W11_24H2.SelectedNode
        ' The Process is created before the lookup and serves only to carry StartInfo. It is
        ' disposed at the end whether or not anything was launched.
        Dim x_Process As New Process
        ' An empty string means there is nothing to open. Every case without a Settings page
        ' assigns "", and a Name that matches no case keeps this starting value, so both skip the
        ' launch.
        Dim x_Uri As String = ""


        ' The match is on the node's Name, not its displayed Text, so renaming a node breaks its
        ' mapping while changing its caption does not. Names with one number ("Node_2") and with
        ' two ("Node_2_0") are separate cases; for example "Node_2_0" gives
        ' "ms-settings:network-wifi", which has a non-zero length and is launched.
        Select Case x_Node.Name

            Case "Node_home"
                x_Uri = "ms-settings:home"
                ' The home case also writes FileName directly, but the launch step below assigns
                ' FileName again from x_Uri, so the same value is used either way.
                x_Process.StartInfo.FileName = "ms-settings:home"

            Case "Node_0"
                x_Uri = "ms-settings:system"

            Case "Node_0_0"
                x_Uri = "ms-settings:display"

            Case "Node_0_1"
                x_Uri = "ms-settings:sound"

            Case "Node_0_2"
                x_Uri = "ms-settings:notifications"

            Case "Node_0_3"
                x_Uri = "ms-settings:quiethours"

            Case "Node_0_4"
                x_Uri = "ms-settings:powersleep"

            Case "Node_0_5"
                x_Uri = "ms-settings:storagesense"

            Case "Node_0_6"
                x_Uri = "ms-settings:crossdevice"

            Case "Node_0_7"
                x_Uri = "ms-settings:multitasking"

            Case "Node_0_8"
                x_Uri = "ms-settings:developers"

            Case "Node_0_9"
                x_Uri = "ms-settings:activation"

            Case "Node_0_10"
                x_Uri = "ms-settings:troubleshoot"

            Case "Node_0_11"
                x_Uri = "ms-settings:recovery"

            Case "Node_0_12"
                x_Uri = "ms-settings:project"

            Case "Node_0_13"
                x_Uri = "ms-settings:remotedesktop"

            Case "Node_0_14"
                x_Uri = "ms-settings:clipboard"

            Case "Node_0_15"
                x_Uri = "ms-settings:systemcomponents"

            Case "Node_0_16"
                x_Uri = "ms-settings:aicomponents"

            Case "Node_0_17"
                x_Uri = "ms-settings:optionalfeatures"

            Case "Node_0_18"
                x_Uri = "ms-settings:about"

            Case "Node_1"
                x_Uri = "ms-settings:devices"

            Case "Node_1_0"
                x_Uri = "ms-settings:bluetooth"

            Case "Node_1_1"
                x_Uri = "ms-settings:printers"

            Case "Node_1_2"
                x_Uri = "ms-settings:mobile-devices"

            Case "Node_1_3"
                x_Uri = "ms-settings:camera"

            Case "Node_1_4"
                x_Uri = "ms-settings:mousetouchpad"

            Case "Node_1_5"
                x_Uri = "ms-settings:devices-touchpad"

            Case "Node_1_6"
                x_Uri = "ms-settings:pen"

            Case "Node_1_7"
                x_Uri = "ms-settings:autoplay"

            Case "Node_1_8"
                x_Uri = "ms-settings:usb"

            Case "Node_2"
                x_Uri = "ms-settings:network"

            Case "Node_2_0"
                x_Uri = "ms-settings:network-wifi"

            Case "Node_2_1"
                x_Uri = "ms-settings:network-ethernet"

            Case "Node_2_2"
                x_Uri = "ms-settings:network-vpn"

            Case "Node_2_3"
                x_Uri = "ms-settings:network-mobilehotspot"

            Case "Node_2_4"
                x_Uri = "ms-settings:network-airplanemode"

            Case "Node_2_5"
                x_Uri = "ms-settings:network-proxy"

            Case "Node_2_6"
                x_Uri = "ms-settings:network-dialup"

            Case "Node_2_7"
                x_Uri = "ms-settings:network-advancedsettings"

            Case "Node_3"
                x_Uri = "ms-settings:personalization"

            Case "Node_3_0"
                x_Uri = "ms-settings:personalization-background"

            Case "Node_3_1"
                x_Uri = "ms-settings:personalization-colors"

            Case "Node_3_2"
                x_Uri = "ms-settings:themes"

            Case "Node_3_3"
                ' An empty URI means selecting this node opens nothing: the length check skips
                ' Start and the Process is only disposed. The same holds for every other case that
                ' assigns "".
                x_Uri = ""

            Case "Node_3_4"
                x_Uri = "ms-settings:lockscreen"

            Case "Node_3_5"
                x_Uri = "ms-settings:personalization-textinput"

            Case "Node_3_6"
                x_Uri = "ms-settings:personalization-start"

            Case "Node_3_7"
                x_Uri = "ms-settings:taskbar"

            Case "Node_3_8"
                x_Uri = "ms-settings:fonts"

            Case "Node_3_9"
                x_Uri = "ms-settings:deviceusage"

            ' Node_4 gets no URI of its own, unlike Node_2 or Node_5, so selecting it does nothing
            ' while names such as Node_4_0 still open pages.
            Case "Node_4"
                x_Uri = ""

            Case "Node_4_0"
                x_Uri = "ms-settings:appsfeatures"

            Case "Node_4_1"
                x_Uri = ""

            Case "Node_4_2"
                x_Uri = "ms-settings:defaultapps"

            Case "Node_4_3"
                x_Uri = "ms-settings:appactions"

            Case "Node_4_4"
                x_Uri = "ms-settings:maps"

            Case "Node_4_5"
                x_Uri = "ms-settings:appsforwebsites"

            Case "Node_4_6"
                x_Uri = "ms-settings:videoplayback"

            Case "Node_4_7"
                x_Uri = "ms-settings:startupapps"

            Case "Node_4_8"
                x_Uri = ""

            Case "Node_5"
                x_Uri = "ms-settings:account"

            Case "Node_5_0"
                x_Uri = "ms-settings:yourinfo"

            Case "Node_5_1"
                x_Uri = "ms-settings:signinoptions"

            Case "Node_5_2"
                x_Uri = "ms-settings:linkeddevices"

            Case "Node_5_3"
                x_Uri = "ms-settings:emailandaccounts"

            Case "Node_5_4"
                x_Uri = "ms-settings:family-group"

            Case "Node_5_5"
                x_Uri = "ms-settings:backup"

            Case "Node_5_6"
                x_Uri = "ms-settings:otherusers"

            Case "Node_5_7"
                x_Uri = "ms-settings:workplace"

            Case "Node_5_8"
                x_Uri = "ms-settings:savedpasskeys"

            Case "Node_5_9"
                ' Node_5_9 through Node_5_14 all assign "", so these six selections are inert.
                ' Giving one of them a page only needs its string replaced.
                x_Uri = ""

            Case "Node_5_10"
                x_Uri = ""

            Case "Node_5_11"
                x_Uri = ""

            Case "Node_5_12"
                x_Uri = ""

            Case "Node_5_13"
                x_Uri = ""

            Case "Node_5_14"
                x_Uri = ""

            Case "Node_6"
                x_Uri = ""

            Case "Node_6_0"
                x_Uri = "ms-settings:dateandtime"

            Case "Node_6_1"
                x_Uri = "ms-settings:regionlanguage"

            Case "Node_6_2"
                x_Uri = "ms-settings:typing"

            Case "Node_6_3"
                x_Uri = "ms-settings:speech"


            Case "Node_7"
                ' Like Node_6, this one-number name opens nothing, unlike Node_8, Node_9 and
                ' Node_10, which each map to a page.
                x_Uri = ""

            Case "Node_7_0"
                x_Uri = "ms-settings:gaming-gamebar"

            Case "Node_7_1"
                x_Uri = "ms-settings:gaming-gamedvr"

            Case "Node_7_2"
                x_Uri = "ms-settings:gaming-gamemode"


            Case "Node_8"
                x_Uri = "ms-settings:easeofaccess"

            Case "Node_8_0"
                x_Uri = "ms-settings:easeofaccess-display"

            Case "Node_8_1"
                x_Uri = "ms-settings:easeofaccess-visualeffects"

            Case "Node_8_2"
                x_Uri = "ms-settings:easeofaccess-mousepointer"

            Case "Node_8_3"
                x_Uri = "ms-settings:easeofaccess-cursor"

            Case "Node_8_4"
                x_Uri = "ms-settings:easeofaccess-magnifier"

            Case "Node_8_5"
                x_Uri = "ms-settings:easeofaccess-colorfilter"

            Case "Node_8_6"
                x_Uri = "ms-settings:easeofaccess-highcontrast"

            Case "Node_8_7"
                x_Uri = "ms-settings:easeofaccess-narrator"

            Case "Node_8_8"
                x_Uri = "ms-settings:easeofaccess-audio"

            Case "Node_8_9"
                x_Uri = "ms-settings:easeofaccess-hearingaids"

            Case "Node_8_10"
                x_Uri = "ms-settings:easeofaccess-closedcaptioning"

            Case "Node_8_11"
                x_Uri = "ms-settings:easeofaccess-speechrecognition"

            Case "Node_8_12"
                x_Uri = "ms-settings:easeofaccess-keyboard"

            Case "Node_8_13"
                x_Uri = "ms-settings:easeofaccess-mouse"

            Case "Node_8_14"
                x_Uri = "ms-settings:easeofaccess-eyecontrol"



            Case "Node_9"
                x_Uri = "ms-settings:privacy"

            Case "Node_9_0"
                x_Uri = "ms-settings:windowsdefender"

            Case "Node_9_1"
                x_Uri = "ms-settings:findmydevice"

            Case "Node_9_2"
                x_Uri = "ms-settings:privacy-general"

            Case "Node_9_3"
                x_Uri = "ms-settings:privacy-speech"

            Case "Node_9_4"
                x_Uri = "ms-settings:privacy-speechtyping"

            Case "Node_9_5"
                x_Uri = "ms-settings:privacy-feedback"

            Case "Node_9_6"
                x_Uri = "ms-settings:search-permissions"

            Case "Node_9_7"
                x_Uri = "ms-settings:privacy-location"

            Case "Node_9_8"
                x_Uri = "ms-settings:privacy-webcam"

            Case "Node_9_9"
                x_Uri = "ms-settings:privacy-microphone"

            Case "Node_9_10"
                x_Uri = "ms-settings:privacy-voiceactivation"

            Case "Node_9_11"
                x_Uri = "ms-settings:privacy-notifications"

            Case "Node_9_12"
                x_Uri = "ms-settings:privacy-accountinfo"

            Case "Node_9_13"
                x_Uri = "ms-settings:privacy-contacts"

            Case "Node_9_14"
                x_Uri = "ms-settings:privacy-calendar"

            Case "Node_9_15"
                x_Uri = "ms-settings:privacy-phonecalls"

            Case "Node_9_16"
                x_Uri = "ms-settings:privacy-callhistory"

            Case "Node_9_17"
                x_Uri = "ms-settings:privacy-email"

            Case "Node_9_18"
                x_Uri = "ms-settings:privacy-tasks"

            Case "Node_9_19"
                x_Uri = "ms-settings:privacy-messaging"

            Case "Node_9_20"
                x_Uri = "ms-settings:privacy-radios"

            Case "Node_9_21"
                x_Uri = "ms-settings:privacy-customdevices"

            Case "Node_9_22"
                x_Uri = "ms-settings:privacy-appdiagnostics"

            Case "Node_9_23"
                x_Uri = "ms-settings:privacy-automaticfiledownloads"

            Case "Node_9_24"
                x_Uri = "ms-settings:privacy-documents"

            Case "Node_9_25"
                x_Uri = "ms-settings:privacy-downloadsfolder"

            Case "Node_9_26"
                x_Uri = "ms-settings:privacy-musiclibrary"

            Case "Node_9_27"
                x_Uri = "ms-settings:privacy-pictures"

            Case "Node_9_28"
                x_Uri = "ms-settings:privacy-videos"

            Case "Node_9_29"
                x_Uri = "ms-settings:privacy-broadfilesystemaccess"

            Case "Node_9_30"
                x_Uri = "ms-settings:privacy-graphicscapturewithoutborder"

            Case "Node_9_31"
                ' Node_9_31 and Node_9_32 assign no URI, so selecting either opens nothing.
                x_Uri = ""

            Case "Node_9_32"
                x_Uri = ""


            Case "Node_10"
                x_Uri = "ms-settings:windowsupdate"

            Case "Node_10_0"
                x_Uri = "ms-settings:windowsupdate-history"

            Case "Node_10_1"
                x_Uri = "ms-settings:windowsupdate-options"

            Case "Node_10_2"
                ' This is the last case. A new node added to the tree without a matching case here
                ' leaves x_Uri empty and does nothing, with no error.
                x_Uri = "ms-settings:windowsinsider"

        End Select


        ' Start with an empty FileName throws InvalidOperationException, so this check keeps inert
        ' nodes from raising an error and simply skips the launch.
        If x_Uri.Length > 0 Then
            ' The URI goes in as the file name. It is a scheme rather than a path, and Windows
            ' resolves ms-settings to the Settings app.
            x_Process.StartInfo.FileName = x_Uri
            ' The return value of Start is ignored. There is no handler here, so if the launch
            ' fails the exception goes to the caller and the Dispose below is not reached.
            x_Process.Start()
        End If
        ' Disposing frees only this Process object's resources; it does not close the Settings
        ' window that was opened. It also runs on the path where nothing was launched.
        x_Process.Dispose()


    End Sub

End Class
