' Opens a Windows Settings page for the node selected in the TV_W11_22H2 tree on frm_Main.
' prc_TV_W11_22H2 reads the selected node and looks up its Name in a fixed table that maps node
' names to ms-settings URIs. It then starts a process with that URI as the file name. Nodes mapped
' to an empty string, and names that match no Case, launch nothing, so the tree can hold headings
' and entries that have no page. The method reads no state other than the tree's current
' selection, and a node must be selected before it is called.
Partial Public Class cls_TreeView
    Inherits frm_Main

#Region "TreeView_W11_22H2"

    '____________________________________________________________________________________________
    Public Sub prc_TV_W11_22H2()
        ' The node is read once, at entry, and its Name is read below without a check, so this
        ' should only be called while the tree has a selected node.
        Dim mySelNd As System.Windows.Forms.TreeNode
        mySelNd = frm_Main.TV_W11_22H2.SelectedNode()
        '____________________________________________________________________________________________
        Dim myProcess As New Process()
        Dim myValue As String
        ' The empty string means "nothing to open" and is tested after the lookup. It also stays
        ' in place for any Name that no Case lists, so unknown nodes are ignored.
        myValue = ""

        ' Each branch only assigns a URI, and the launch happens in one place after the Select, so
        ' every node follows the same test, start and dispose steps. Names follow a
        ' Node_group_item pattern, and names without an item number (Node_0, Node_2 and so on) are
        ' listed alongside their items.
        Select Case mySelNd.Name
            ' Most group-level names, like this one, map to an empty string, so selecting them
            ' does nothing.
            Case "Node_0"
                myValue = ""
            Case "Node_0_0" 'Display
                myValue = "ms-settings:display"
            Case "Node_0_1" 'Sound
                myValue = "ms-settings:sound"
            Case "Node_0_2" 'Notifications
                myValue = "ms-settings:notifications"
            Case "Node_0_3" 'Focus Assist
                ' Some items, like this one, carry an empty value despite their label comment, so
                ' selecting them launches nothing.
                myValue = ""
            Case "Node_0_4" 'Power & Sleep
                myValue = "ms-settings:powersleep"
            Case "Node_0_5" 'Storage
                myValue = "ms-settings:storagesense"
            Case "Node_0_6" 'Shared cross_device experiences
                myValue = "ms-settings:crossdevice"
            Case "Node_0_7" 'Multitasking
                myValue = "ms-settings:multitasking"
            Case "Node_0_8" 'Activation
                myValue = "ms-settings:activation"
            Case "Node_0_9" 'Troubleshoot
                myValue = "ms-settings:troubleshoot"
            Case "Node_0_10" 'Recovery
                myValue = "ms-settings:recovery"
            Case "Node_0_11" 'Projecting
                myValue = "ms-settings:project"
            Case "Node_0_12" 'Remote Desktop
                myValue = "ms-settings:remotedesktop"
            Case "Node_0_13" 'Clipboard
                myValue = "ms-settings:clipboard"
            Case "Node_0_14" 'About
                myValue = "ms-settings:about"
            ' Node_1 is the one group-level name with its own page, so selecting it opens the
            ' devices page.
            Case "Node_1"
                myValue = "ms-settings:devices"
            Case "Node_1_0" 'Bluetooth
                myValue = "ms-settings:bluetooth"
            Case "Node_1_1" 'Connected Devices
                myValue = ""
            Case "Node_1_2" 'Printer
                myValue = "ms-settings:printers"
            ' This entry has the same label comment as Node_1_2 but holds no URI, so only Node_1_2
            ' opens the printers page.
            Case "Node_1_3" 'Printer
                myValue = ""
            Case "Node_1_4" 'Camera
                myValue = "ms-settings:camera"
            Case "Node_1_5" 'Mouse & touchpad
                myValue = "ms-settings:mousetouchpad"
            Case "Node_1_6" 'Touchpad
                myValue = "ms-settings:devices-touchpad"
            Case "Node_1_7" 'Pen and Windows ink
                myValue = "ms-settings:pen"
            Case "Node_1_8" 'AutoPlay
                myValue = "ms-settings:autoplay"
            Case "Node_1_9" 'USB
                myValue = "ms-settings:usb"
            Case "Node_2"
                myValue = ""
            Case "Node_2_0" 'Network & Connection
                myValue = "ms-settings:network-wifi"
            Case "Node_2_1" 'Internet
                myValue = "ms-settings:network-ethernet"
            Case "Node_2_2" 'vpn
                myValue = "ms-settings:network-vpn"
            Case "Node_2_3" 'Mobile hotspot
                myValue = "ms-settings:network-mobilehotspot"
            Case "Node_2_4" 'Airplane mode
                myValue = "ms-settings:network-airplanemode"
            Case "Node_2_5" 'Proxy
                myValue = "ms-settings:network-proxy"
            Case "Node_2_6" 'Dial_up
                myValue = "ms-settings:network-dialup"
            Case "Node_2_7" 'Advanced
                myValue = "ms-settings:network-advancedsettings"
            Case "Node_3"
                myValue = ""
            Case "Node_3_0" 'Background
                myValue = "ms-settings:personalization-background"
            Case "Node_3_1" 'Colors
                myValue = "ms-settings:personalization-colors"
            Case "Node_3_2" 'Themes
                myValue = "ms-settings:themes"
            Case "Node_3_3" 'LockScreen
                myValue = "ms-settings:lockscreen"
            Case "Node_3_4" 'Touch_Keyboard
                myValue = "ms-settings:personalization-textinput"
            Case "Node_3_5" 'Start
                myValue = "ms-settings:personalization-start"
            Case "Node_3_6" 'Taskbar
                myValue = "ms-settings:taskbar"
            Case "Node_3_7" 'Fonts
                myValue = "ms-settings:fonts"
            Case "Node_3_8" 'Device usage
                myValue = "ms-settings:deviceusage"
            Case "Node_4"
                myValue = ""
            Case "Node_4_0" 'Apps & Features
                myValue = "ms-settings:appsfeatures"
            Case "Node_4_1" 'OfflineMaps
                myValue = ""
            Case "Node_4_2" 'Default Apps
                myValue = "ms-settings:defaultapps"
            Case "Node_4_3" 'Maps
                myValue = "ms-settings:maps"
            Case "Node_4_4" 'Optional Features
                myValue = "ms-settings:optionalfeatures"
            Case "Node_4_5" 'Apps For websites
                myValue = "ms-settings:appsforwebsites"
            Case "Node_4_6" 'Video playback
                myValue = "ms-settings:videoplayback"
            Case "Node_4_7" 'Startup
                myValue = "ms-settings:startupapps"
            Case "Node_5"
                myValue = ""
            Case "Node_5_0" 'Your Info
                myValue = "ms-settings:yourinfo"
            Case "Node_5_1" 'SignIn Option
                myValue = "ms-settings:signinoptions"
            Case "Node_5_2" 'accounts
                myValue = "ms-settings:emailandaccounts"
            Case "Node_5_3" 'syncSettings
                myValue = ""
            Case "Node_5_4" 'Backup
                myValue = "ms-settings:backup"
            Case "Node_5_5" 'Other Users
                myValue = "ms-settings:otherusers"
            Case "Node_5_6" 'Work & School
                myValue = "ms-settings:workplace"
            ' Node_5_7 through Node_5_12 hold only the scheme, with no page name. That string is
            ' not empty, so the length test below passes and a launch of the bare scheme is still
            ' attempted rather than skipped.
            Case "Node_5_7" 'Microsoft Reward
                myValue = "ms-settings:"
            Case "Node_5_8" 'Bing Search
                myValue = "ms-settings:"
            Case "Node_5_9" 'WindowsHello
                myValue = "ms-settings:"
            Case "Node_5_10" 'Dynamic Lock
                myValue = "ms-settings:"
            Case "Node_5_11" 'Your message with other Devices
                myValue = "ms-settings:"
            Case "Node_5_12" 'Change Registry Editor
                myValue = "ms-settings:"
            Case "Node_6"
                myValue = ""
            Case "Node_6_0" 'Date & time
                myValue = "ms-settings:dateandtime"
            Case "Node_6_1" 'Language & region
                myValue = ""
            Case "Node_6_2" 'Typing
                myValue = "ms-settings:typing"
            Case "Node_6_3" 'speech
                myValue = "ms-settings:speech"
            Case "Node_7"
                myValue = ""
            Case "Node_7_0" 'Game Bar
                myValue = "ms-settings:gaming-gamebar"
            Case "Node_7_1" 'Captures
                myValue = ""
            Case "Node_7_2" 'Game mode
                myValue = "ms-settings:gaming-gamemode"
            Case "Node_8"
                myValue = ""
            Case "Node_8_0" 'Text size
                myValue = ""
            Case "Node_8_1" 'Visual Effect
                myValue = "ms-settings:easeofaccess-visualeffects"
            Case "Node_8_2" 'Audio
                myValue = ""
            Case "Node_8_3" 'Closed captions
                myValue = ""
            Case "Node_8_4" 'Magnifier
                myValue = "ms-settings:easeofaccess-magnifier"
            Case "Node_8_5" 'Color filters
                myValue = "ms-settings:easeofaccess-colorfilter"
            Case "Node_8_6" 'Contrast themes
                myValue = "ms-settings:easeofaccess-highcontrast"
            Case "Node_8_7" 'Narrator
                myValue = "ms-settings:easeofaccess-narrator"
            ' Three entries carry the Audio label comment: Node_8_2, Node_8_8 and Node_8_9. Only
            ' this one has a URI, so selecting either of the other two does nothing.
            Case "Node_8_8" 'Audio
                myValue = "ms-settings:easeofaccess-audio"
            Case "Node_8_9" 'Audio
                myValue = ""
            Case "Node_8_10" 'Speech
                myValue = "ms-settings:easeofaccess-speechrecognition"
            Case "Node_8_11" 'Keyboard
                myValue = "ms-settings:easeofaccess-keyboard"
            Case "Node_8_12" 'Mouse
                myValue = "ms-settings:easeofaccess-mouse"
            Case "Node_8_13" 'Eye control
                myValue = "ms-settings:easeofaccess-eyecontrol"
            Case "Node_9"
                myValue = ""
            ' Node_9_0 through Node_9_2 have no page, so the first privacy URI in this group comes
            ' at Node_9_3.
            Case "Node_9_0"
                myValue = ""
            Case "Node_9_1" 'Web Browser
                myValue = ""
            Case "Node_9_2" 'Do not Disturb
                myValue = ""
            Case "Node_9_3"
                myValue = "ms-settings:privacy-general"
            Case "Node_9_4"
                myValue = "ms-settings:privacy-speech"
            Case "Node_9_5" 'In Performance
                myValue = ""
            Case "Node_9_6" 'Feedback and Diagnostics
                myValue = "ms-settings:privacy-feedback"
            Case "Node_9_7" 'Activity history
                myValue = "ms-settings:privacy-activityhistory"
            Case "Node_9_8" 'Inking & Wp
                myValue = ""
            Case "Node_9_9" 'Diagnostic
                myValue = ""
            Case "Node_9_10" 'Location
                myValue = "ms-settings:privacy-location"
            Case "Node_9_11" 'Background App
                myValue = ""
            Case "Node_9_12" 'Microphone
                myValue = "ms-settings:privacy-microphone"
            Case "Node_9_13" 'VoiceActivation
                myValue = "ms-settings:privacy-voiceactivation"
            Case "Node_9_14" 'Notifcation
                myValue = "ms-settings:privacy-notifications"
            Case "Node_9_15" 'AccountInfo
                myValue = "ms-settings:privacy-accountinfo"
            Case "Node_9_16" 'Contacts
                myValue = "ms-settings:privacy-contacts"
            Case "Node_9_17" 'Calendar
                myValue = "ms-settings:privacy-calendar"
            Case "Node_9_18" 'PhoneCall
                myValue = "ms-settings:privacy-phonecalls"
            Case "Node_9_19" 'callhistory
                myValue = "ms-settings:privacy-callhistory"
            Case "Node_9_20" 'email
                myValue = "ms-settings:privacy-email"
            Case "Node_9_21" 'Tasks
                myValue = "ms-settings:privacy-tasks"
            Case "Node_9_22" 'Messaging
                myValue = "ms-settings:privacy-messaging"
            Case "Node_9_23" 'Radio
                myValue = "ms-settings:privacy-radios"
            Case "Node_9_24" 'Other Devices
                myValue = ""
            Case "Node_9_25" 'File system
                myValue = ""
            Case "Node_9_26" 'File downloads
                myValue = "ms-settings:privacy-automaticfiledownloads"
            Case "Node_9_27" 'Documents
                myValue = "ms-settings:privacy-documents"
            Case "Node_9_28" 'Downloads
                myValue = "ms-settings:privacy-downloadsfolder"
            Case "Node_9_29" 'Music
                myValue = "ms-settings:privacy-musiclibrary"
            Case "Node_9_30" 'Pictures
                myValue = "ms-settings:privacy-pictures"
            Case "Node_9_31" 'Videos
                myValue = "ms-settings:privacy-videos"
            Case "Node_9_32" 'TRS
                myValue = ""
            Case "Node_9_33" 'Wifi setting
                myValue = ""
            Case "Node_9_34" 'Permission System
                myValue = ""
            Case "Node_10"
                myValue = ""
            Case "Node_10_0"
                myValue = ""
            Case "Node_10_1" 'Windows Update
                myValue = ""
            Case "Node_10_2" 'Themes
                myValue = ""
            ' Node_10_3 is the last Case and the only Node_10 entry with a URI. Everything else in
            ' that group, including the group name itself, launches nothing.
            Case "Node_10_3" 'Themes
                myValue = "ms-settings:windowsinsider"
        End Select

        ' https://docs.microsoft.com/en-us/windows/uwp/launch-resume/launch-settings-app

        If myValue.Length > 0 Then
            ' A URI, not an executable path, is given as the file name, so what opens depends on
            ' the handler registered for the ms-settings scheme.
            myProcess.StartInfo.FileName = myValue
            myProcess.Start()
        End If
        ' Dispose releases only this Process component. A Settings window that was already started
        ' keeps running after the method returns.
        myProcess.Dispose()
    End Sub

#End Region


#Region "__________"

#End Region


#Region "__________"

#End Region


End Class
