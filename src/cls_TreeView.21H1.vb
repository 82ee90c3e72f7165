' Opens a Windows Settings page for whichever node is selected in the TreeView_21H1_JP tree on
' frm_Main, as part of the partial cls_TreeView class that derives from frm_Main. prc_TV_21H1_JP
' reads the selected node's Name and maps it through one Select Case to an ms-settings: URI. It
' then hands that URI to a new Process to launch. Nodes that map to the empty string start
' nothing, including every top-level category node and any name no Case lists. No state is kept
' between calls: each call builds and disposes its own Process, and the tree must have a selected
' node when the method runs.
Partial Public Class cls_TreeView : Inherits frm_Main
#Region "Process Selected Treeview Node (per TreeView)"

    ''' <summary>
    ''' Works only from the current SelectedNode and returns nothing, so a caller cannot tell
    ''' whether a Settings page was actually opened.
    ''' </summary>
    Public Sub prc_TV_21H1_JP()
        ' The tree is reached through the frm_Main type name rather than through this instance. If
        ' no node is selected, SelectedNode is Nothing and reading nd.Name below throws a
        ' NullReferenceException, so a selection must exist before calling.
        Dim nd As TreeNode = frm_Main.TreeView_21H1_JP.SelectedNode
        ' Created before it is known whether anything will launch, so it is disposed after the
        ' length check on both branches, including when the URI turns out empty.
        Dim oProcess As New Process()

        ' Starting empty makes the empty string the "do nothing" signal: any node name the Select
        ' Case does not list, and any Case that leaves it unset, keeps it at length 0 and skips
        ' the launch.
        Dim ActionToTake As String = ""
        'check which node is selected ands take its corresponding action to run
        Select Case nd.Name
            ' Names follow Node_<group> for top-level groups and Node_<group>_<child> for their
            ' entries, and are matched as exact strings. Renaming a node in the tree without
            ' changing its Case here quietly stops it from opening anything.
            Case "Node_0" ' System
                ' Group headers map to the empty string, so selecting one launches nothing.
                ActionToTake = ""
            ' Each child entry assigns a fixed ms-settings: URI. The trailing comment on each Case
            ' gives the node's label, but the URI, not the label, decides which page opens.
            Case "Node_0_0" ' Display
                ActionToTake = "ms-settings:display"
            Case "Node_0_1" ' Sound
                ActionToTake = "ms-settings:sound"
            Case "Node_0_2" ' Notifications & actions
                ActionToTake = "ms-settings:notifications"
            Case "Node_0_3" ' Focus assist
                ActionToTake = ""
            Case "Node_0_4" ' Power & sleep
                ActionToTake = "ms-settings:powersleep"
            Case "Node_0_5" ' Battery saver
                ActionToTake = "ms-settings:batterysaver"
            Case "Node_0_6" ' Storage
                ActionToTake = "ms-settings:storagesense"
            Case "Node_0_7" ' Tablet mode
                ActionToTake = "ms-settings:tabletmode"
            Case "Node_0_8" ' Multitasking
                ActionToTake = "ms-settings:multitasking"
            Case "Node_0_9" ' Projecting to this PC
                ActionToTake = "ms-settings:project"
            Case "Node_0_10" ' Shared experiences
                ActionToTake = "ms-settings:crossdevice"
            Case "Node_0_11" ' Clipboard
                ActionToTake = "ms-settings:clipboard"
            Case "Node_0_12" ' Remote desktop
                ActionToTake = "ms-settings:remotedesktop"
            Case "Node_0_13" ' About
                ActionToTake = "ms-settings:about"

            Case "Node_1" ' Devices
                ActionToTake = ""
            Case "Node_1_0" ' Bluetooth & other devices
                ActionToTake = "ms-settings:bluetooth"
            Case "Node_1_1" ' Printers & scanners
                ActionToTake = "ms-settings:printers"
            Case "Node_1_2" ' Mouse & touchpad
                ActionToTake = "ms-settings:mousetouchpad"
            Case "Node_1_3" ' Touchpad
                ActionToTake = "ms-settings:devices-touchpad"
            Case "Node_1_4" ' Typing
                ActionToTake = "ms-settings:typing"
            Case "Node_1_5" ' Pen & Windows Ink
                ActionToTake = "ms-settings:pen"
            Case "Node_1_6" ' AutoPlay
                ActionToTake = "ms-settings:autoplay"
            Case "Node_1_7" ' USB
                ActionToTake = "ms-settings:usb"

            Case "Node_2" ' Phone
                ActionToTake = ""
            ' Both the Phone group and its only listed child map to the empty string, so nothing
            ' in this group launches a page.
            Case "Node_2_0" ' Connected phone
                ActionToTake = ""

            Case "Node_3" ' Network & Internet
                ActionToTake = ""
            Case "Node_3_0" ' Status
                ActionToTake = "ms-settings:network-status"
            Case "Node_3_1" ' WiFi
                ActionToTake = "ms-settings:network-wifi"
            Case "Node_3_2" ' Ethernet
                ActionToTake = "ms-settings:network-ethernet"
            Case "Node_3_3" ' Dial-up
                ActionToTake = "ms-settings:network-dialup"
            Case "Node_3_4" ' VPN
                ActionToTake = "ms-settings:network-vpn"
            Case "Node_3_5" ' Airplane Mode
                ActionToTake = "ms-settings:network-airplanemode"
            Case "Node_3_6" ' Mobile Hotspot
                ActionToTake = "ms-settings:network-mobilehotspot"
            Case "Node_3_7" ' Proxy
                ActionToTake = "ms-settings:network-proxy"

            Case "Node_4" ' Personalization
                ActionToTake = ""
            Case "Node_4_0" ' Background
                ActionToTake = "ms-settings:personalization-background"
            Case "Node_4_1" ' Colors
                ActionToTake = "ms-settings:personalization-colors"
            Case "Node_4_2" ' Lock Screen
                ActionToTake = "ms-settings:lockscreen"
            Case "Node_4_3" ' Themes
                ActionToTake = "ms-settings:themes"
            Case "Node_4_4" ' Fonts
                ActionToTake = "ms-settings:fonts"
            Case "Node_4_5" ' Start
                ActionToTake = "ms-settings:personalization-start"
            Case "Node_4_6" ' Taskbar
                ActionToTake = "ms-settings:taskbar"

            Case "Node_5" ' Apps
                ActionToTake = ""
            Case "Node_5_0" ' Apps & features
                ActionToTake = "ms-settings:appsfeatures"
            Case "Node_5_1" ' Default apps
                ActionToTake = "ms-settings:defaultapps"
            Case "Node_5_2" ' Offline maps
                ActionToTake = "ms-settings:maps"
            Case "Node_5_3" ' Apps for websites
                ActionToTake = "ms-settings:appsforwebsites"
            Case "Node_5_4" ' Video playback
                ActionToTake = "ms-settings:videoplayback"
            Case "Node_5_5" ' Startup
                ActionToTake = "ms-settings:startupapps"

            Case "Node_6" ' Accounts
                ActionToTake = ""
            Case "Node_6_0" ' Your info
                ActionToTake = "ms-settings:yourinfo"
            Case "Node_6_1" ' Email & accounts
                ActionToTake = "ms-settings:emailandaccounts"
            Case "Node_6_2" ' Sign-In options
                ActionToTake = "ms-settings:signinoptions"
            Case "Node_6_3" ' Access work or school
                ActionToTake = "ms-settings:workplace"
            Case "Node_6_4" ' Family & other users
                ActionToTake = "ms-settings:otherusers"
            Case "Node_6_5" ' Sync your settings
                ActionToTake = "ms-settings:sync"

            Case "Node_7" ' Time & Language
                ActionToTake = ""
            Case "Node_7_0" ' Date & Time
                ActionToTake = "ms-settings:dateandtime"
            ' Visual Basic Case blocks do not fall through to the next Case. An empty block such
            ' as this one (and Node_7_2, Node_8_1, Node_9_1) therefore leaves ActionToTake at its
            ' empty start value, and nothing is launched for that node.
            Case "Node_7_1" ' Region
            Case "Node_7_2" ' Language
            Case "Node_7_3" ' Speech
                ActionToTake = "ms-settings:speech"

            Case "Node_8" ' Gaming
                ActionToTake = ""
            Case "Node_8_0" ' Game bar
                ActionToTake = "ms-settings:gaming-gamebar"
            Case "Node_8_1" ' Captures
            Case "Node_8_2" ' Game mode
                ActionToTake = "ms-settings:gaming-gamemode"
            Case "Node_8_3" ' Xbox Networking
                ActionToTake = "ms-settings:gaming-xboxnetworking"

            Case "Node_9" ' Accessibility
                ActionToTake = ""
            ' Matching is by node name, so identical labels in different groups open different
            ' pages. This Display opens easeofaccess-display, while Node_0_0 Display opens the
            ' plain display page.
            Case "Node_9_0" ' Display
                ActionToTake = "ms-settings:easeofaccess-display"
            Case "Node_9_1" ' Mouse pointer
            Case "Node_9_2" ' Text cursor
                ActionToTake = "ms-settings:easeofaccess-cursor"
            Case "Node_9_3" ' Magnifier
                ActionToTake = "ms-settings:easeofaccess-magnifier"
            Case "Node_9_4" ' Color filter
                ActionToTake = "ms-settings:easeofaccess-colorfilter"
            Case "Node_9_5" ' High Contrast
                ActionToTake = "ms-settings:easeofaccess-highcontrast"
            Case "Node_9_6" ' Narrator
                ActionToTake = "ms-settings:easeofaccess-narrator"
            Case "Node_9_7" ' Audio
                ActionToTake = "ms-settings:easeofaccess-audio"
            Case "Node_9_8" ' Closed captions
                ActionToTake = "ms-settings:easeofaccess-closedcaptioning"
            ' The same URI can be reached from more than one node: this entry and Node_7_3 both
            ' resolve to ms-settings:speech, so both open the same page.
            Case "Node_9_9" ' Speech
                ActionToTake = "ms-settings:speech"
            Case "Node_9_10" ' Keyboard
                ActionToTake = "ms-settings:easeofaccess-keyboard"
            Case "Node_9_11" ' Mouse
                ActionToTake = "ms-settings:easeofaccess-mouse"
            Case "Node_9_12" ' Eye Control
                ActionToTake = "ms-settings:easeofaccess-eyecontrol"

            Case "Node_10" ' Search
                ActionToTake = ""
            Case "Node_10_0" ' Search permissions
                ActionToTake = "ms-settings:search-permissions"
            ' Set to the empty string, so this entry sits in the tree but opens nothing, while its
            ' siblings Node_10_0 and Node_10_2 each open a page.
            Case "Node_10_1" ' Search and cortana
                ActionToTake = ""
            Case "Node_10_2" ' More details
                ActionToTake = "ms-settings:search-moredetails"

            Case "Node_11" ' Privacy
                ActionToTake = ""
            Case "Node_11_0" ' Windows privacy
                ActionToTake = "ms-settings:privacy-general"
            Case "Node_11_1" ' Speech
                ActionToTake = "ms-settings:privacy-speech"
            Case "Node_11_2" ' Inking & Typing personalization
                ActionToTake = "ms-settings:privacy-speechtyping"
            Case "Node_11_3" ' Diagnostic & feedback
                ActionToTake = "ms-settings:privacy-feedback"
            Case "Node_11_4" ' Activity history
                ActionToTake = "ms-settings:privacy-activityhistory"
            Case "Node_11_5" ' Location
                ActionToTake = "ms-settings:privacy-location"
            Case "Node_11_6" ' Camera
                ActionToTake = "ms-settings:privacy-webcam"
            Case "Node_11_7" ' Microphone
                ActionToTake = "ms-settings:privacy-microphone"
            Case "Node_11_8" ' Voice activation
                ActionToTake = "ms-settings:privacy-voiceactivation"
            Case "Node_11_9" ' Notifications
                ActionToTake = "ms-settings:privacy-notifications"
            Case "Node_11_10" ' Account info
                ActionToTake = "ms-settings:privacy-accountinfo"
            Case "Node_11_11" ' Contacts
                ActionToTake = "ms-settings:privacy-contacts"
            Case "Node_11_12" ' Calendar
                ActionToTake = "ms-settings:privacy-calendar"
            Case "Node_11_13" ' Phone calls
                ActionToTake = "ms-settings:privacy-phonecalls"
            Case "Node_11_14" ' Call history
                ActionToTake = "ms-settings:privacy-callhistory"
            Case "Node_11_15" ' Email
                ActionToTake = "ms-settings:privacy-email"
            Case "Node_11_16" ' Tasks
                ActionToTake = "ms-settings:privacy-tasks"
            Case "Node_11_17" ' Messaging
                ActionToTake = "ms-settings:privacy-messaging"
            Case "Node_11_18" ' Radios
                ActionToTake = "ms-settings:privacy-radios"
            Case "Node_11_19" ' Other devices
                ActionToTake = "ms-settings:privacy-customdevices"
            Case "Node_11_20" ' Background apps
                ActionToTake = "ms-settings:privacy-backgroundapps"
            Case "Node_11_21" ' App diagnostics
                ActionToTake = "ms-settings:privacy-appdiagnostics"
            Case "Node_11_22" ' Automatic file downloads
                ActionToTake = "ms-settings:privacy-automaticfiledownloads"
            Case "Node_11_23" ' Documents
                ActionToTake = "ms-settings:privacy-documents"
            Case "Node_11_24" ' Pictures
                ActionToTake = "ms-settings:privacy-pictures"
            Case "Node_11_25" ' Videos
                ActionToTake = "ms-settings:privacy-videos"
            ' Like the other entries set to the empty string, this last Privacy child is listed
            ' but launches nothing.
            Case "Node_11_26" ' File system
                ActionToTake = ""

            ' This is the last group listed. A group past Node_12, or a child past Node_12_9,
            ' matches no Case and keeps the empty default, so it opens nothing.
            Case "Node_12" ' Update Security
                ActionToTake = ""
            Case "Node_12_0" ' Windows Update
                ActionToTake = "ms-settings:windowsupdate"
            Case "Node_12_1" ' Delivery Optimization
                ActionToTake = "ms-settings:delivery-optimization"
            Case "Node_12_2" ' Windows Defender
                ActionToTake = "ms-settings:windowsdefender"
            Case "Node_12_3" ' Backup
                ActionToTake = "ms-settings:backup"
            Case "Node_12_4" ' Troubleshoot
                ActionToTake = "ms-settings:troubleshoot"
            Case "Node_12_5" ' Recovery
                ActionToTake = "ms-settings:recovery"
            Case "Node_12_6" ' Activation
                ActionToTake = "ms-settings:activation"
            Case "Node_12_7" ' Find My Device
                ActionToTake = "ms-settings:findmydevice"
            Case "Node_12_8" ' For Developers
                ActionToTake = "ms-settings:developers"
            Case "Node_12_9" ' Windows Insider Program
                ActionToTake = "ms-settings:windowsinsider"

        End Select

        'run process
        If ActionToTake.Length > 0 Then
            ' Example: selecting Node_3_1 gives ms-settings:network-wifi, whose length is 24, so
            ' it becomes the FileName. The ms-settings: scheme is not an executable, so the launch
            ' depends on the start going through the shell, which passes the URI to the handler
            ' registered for that scheme.
            oProcess.StartInfo.FileName = ActionToTake
            ' The Boolean result of Start is ignored. If the URI cannot be resolved, the failure
            ' surfaces as an exception thrown from here, which this method does not catch.
            oProcess.Start()
        End If
        ' Dispose frees only this Process component's resources and does not close the Settings
        ' window that was opened. Example: selecting Node_3 leaves ActionToTake empty, skips
        ' Start, and still reaches this line.
        oProcess.Dispose()
    End Sub

#End Region

End Class
