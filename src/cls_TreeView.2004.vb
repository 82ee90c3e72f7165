' Opens the Windows Settings page that matches the node chosen in a tree view on the main form.
' The single method reads the selected node's Name, maps it through one Select Case to an
' ms-settings: URI, and hands that URI to a new Process so the shell can open the page. Group
' nodes, several leaf nodes and any unknown name map to an empty string, and then nothing is
' started. The only state read is the tree's current selection, so a node must be selected before
' the method runs.
Option Strict On
Option Explicit On

Partial Public Class cls_TreeView
    Inherits frm_Main

    ''' <summary>
    ''' Runs once per call and returns nothing; any result is a Settings window opened outside this
    ''' program. Node names follow a "Node_group_item" pattern, and only exact matches in the Select
    ''' Case below lead to a launch.
    ''' </summary>
    Public Sub prc_TV_2004_JP()
        ' If the tree has no selection, SelectedNode is Nothing and reading its Name below throws
        ' a NullReferenceException, so callers must ensure a node is selected first.
        Dim MySelectedNode As TreeNode = My.Forms.frm_Main.TreeView_2004_JP.SelectedNode
        ' The Process object is created on every call, even when no page is launched, which is why
        ' it is disposed after the If block whatever the outcome.
        Dim myProcess = New Process()
        ' Starting from an empty string means any node name not listed below leaves the value
        ' empty, and the length check at the end then skips the launch.
        Dim msSettings As String = ""

        ' Visual Basic runs only the first matching Case and never falls through to the next, so a
        ' Case with an empty body leaves msSettings as it was and does not borrow the URI of the
        ' Case beneath it.
        Select Case MySelectedNode.Name
            Case "Node_0" ' //Node Display
                ' Group (parent) nodes such as this one set an empty string on purpose, so
                ' selecting a heading only expands or collapses it and opens no page.
                msSettings = ""

            Case "Node_0_0" ' //Display
                msSettings = "ms-settings:display"
            Case "Node_0_1" ' //Sound
                msSettings = "ms-settings:sound"
            Case "Node_0_2" ' //Notifications Settings
                msSettings = "ms-settings:notifications"
            Case "Node_0_3" ' //Power & Battey
                ' This leaf sets an empty string, so selecting it opens nothing; only the next
                ' Case launches the power and sleep page.
                msSettings = ""
            Case "Node_0_4" ' //Power & Battey
                msSettings = "ms-settings:powersleep"

            Case "Node_0_5" ' //Battery saver
                msSettings = "ms-settings:batterysaver"
            Case "Node_0_6" ' //Storage
                msSettings = "ms-settings:storagesense"
            Case "Node_0_7" ' //Tablet mode
                msSettings = "ms-settings:tabletmode"
            Case "Node_0_8" ' //Multitasking
                msSettings = "ms-settings:multitasking"
            Case "Node_0_9" ' //Project
                msSettings = "ms-settings:project"

            Case "Node_0_10" ' //Cross-device
                msSettings = "ms-settings:crossdevice"

            Case "Node_0_11" ' //Clipboard
                msSettings = "ms-settings:clipboard"
            Case "Node_0_12" ' //Remote Desktop
                msSettings = "ms-settings:remotedesktop"
            Case "Node_0_13" ' //About
                msSettings = "ms-settings:about"

            Case "Node_1" ' //Node devices
                msSettings = ""
            Case "Node_1_0" ' //Bluetooth
                msSettings = "ms-settings:bluetooth"
            Case "Node_1_1" ' //Printers & scanners
                msSettings = "ms-settings:printers"
            Case "Node_1_2" ' //Mouse
                msSettings = "ms-settings:mousetouchpad"
            Case "Node_1_3" ' //Touchpad
                msSettings = "ms-settings:devices-touchpad"
            Case "Node_1_4" ' //Typing
                msSettings = "ms-settings:typing"
            Case "Node_1_5" ' //Pen
                msSettings = "ms-settings:pen"
            Case "Node_1_6" ' //AutoPlay
                msSettings = "ms-settings:autoplay"
            Case "Node_1_7" ' //USB
                msSettings = "ms-settings:usb"

            Case "Node_2" ' //Node Network & Internet
                msSettings = ""
            ' Both this group node and its only child map to an empty string, so nothing under
            ' this heading launches a page.
            Case "Node_2_0" ' //Network and Internet
                msSettings = ""

            Case "Node_3" ' //Node Network
                msSettings = ""
            Case "Node_3_0" ' //Network & status
                msSettings = "ms-settings:network-status"
            Case "Node_3_1" ' //Wi-Fi
                msSettings = "ms-settings:network-wifi"
            Case "Node_3_2" ' //Ethernet
                msSettings = "ms-settings:network-ethernet"
            Case "Node_3_3" ' //Dialup
                msSettings = "ms-settings:network-dialup"
            Case "Node_3_4" ' //VPN
                msSettings = "ms-settings:network-vpn"
            Case "Node_3_5" ' //Airplane mode
                msSettings = "ms-settings:network-airplanemode"
            Case "Node_3_6" ' //Mobile hotspot
                msSettings = "ms-settings:network-mobilehotspot"
            Case "Node_3_7" ' //Proxy
                msSettings = "ms-settings:network-proxy"

            Case "Node_4" ' //Node Personalization
                msSettings = ""
            Case "Node_4_0" ' //Background
                msSettings = "ms-settings:personalization-background"
            Case "Node_4_1" ' //Color
                msSettings = "ms-settings:personalization-colors"
            Case "Node_4_2" ' //Lockscreen
                msSettings = "ms-settings:lockscreen"
            Case "Node_4_3" ' //Themes
                msSettings = "ms-settings:themes"
            Case "Node_4_4" ' //Fonts
                msSettings = "ms-settings:fonts"
            Case "Node_4_5" ' //start
                msSettings = "ms-settings:personalization-start"
            Case "Node_4_6" ' //taskbar
                msSettings = "ms-settings:taskbar"

            Case "Node_5" ' //Node Apps
                msSettings = ""
            Case "Node_5_0" ' //Apps & features
                msSettings = "ms-settings:appsfeatures"
            Case "Node_5_1" ' //Default apps
                msSettings = "ms-settings:defaultapps"
            Case "Node_5_2" ' //Maps
                msSettings = "ms-settings:maps"
            Case "Node_5_3" ' //Apps for websites
                msSettings = "ms-settings:appsforwebsites"
            Case "Node_5_4" ' //Playing video
                msSettings = "ms-settings:videoplayback"
            Case "Node_5_5" ' //Start up
                msSettings = "ms-settings:startupapps"

            Case "Node_6" ' //Node Accounts
                msSettings = ""
            Case "Node_6_0" ' //Your account
                msSettings = "ms-settings:yourinfo"
            Case "Node_6_1" ' //Email and Accounts
                msSettings = "ms-settings:emailandaccounts"
            Case "Node_6_2" ' //Sign-in options
                msSettings = "ms-settings:signinoptions"
            Case "Node_6_3" ' //Access work od school
                msSettings = "ms-settings:workplace"
            Case "Node_6_4" ' //Family and other
                msSettings = "ms-settings:otherusers"
            Case "Node_6_5" ' //Sync your settings
                msSettings = "ms-settings:sync"

            Case "Node_7" ' //Node Time & Language
                msSettings = ""
            Case "Node_7_0" ' //Date & time
                msSettings = "ms-settings:dateandtime"
            ' This Case and the next one have empty bodies; because there is no fall-through,
            ' selecting either leaves msSettings empty and nothing is launched.
            Case "Node_7_1" ' //Date & language
            Case "Node_7_2"
            Case "Node_7_3" ' //Speech
                ' The same URI is also mapped from Node_9_9 further down, so two different tree
                ' nodes open the same Settings page.
                msSettings = "ms-settings:speech"

            Case "Node_8" ' //Node Gaming
                msSettings = ""
            Case "Node_8_0" ' //Game bar
                msSettings = "ms-settings:gaming-gamebar"
            ' Empty body: this node keeps the initial empty string and launches nothing, rather
            ' than taking the game mode URI from the following Case.
            Case "Node_8_1" ' //Game DVR
            Case "Node_8_2" ' //Game mode
                msSettings = "ms-settings:gaming-gamemode"
            Case "Node_8_3" ' //XBOX networking
                msSettings = "ms-settings:gaming-xboxnetworking"

            Case "Node_9" ' //Node Ease of Access
                msSettings = ""
            Case "Node_9_0" ' //Display
                msSettings = "ms-settings:easeofaccess-display"
            Case "Node_9_1" ' //Mouse pointer
            ' Node_9_1 above has an empty body, so only this Case, not the one before it, opens
            ' the cursor page.
            Case "Node_9_2" ' //Cursor
                msSettings = "ms-settings:easeofaccess-cursor"
            Case "Node_9_3" ' //Magnifier
                msSettings = "ms-settings:easeofaccess-magnifier"
            Case "Node_9_4" ' //Color filter
                msSettings = "ms-settings:easeofaccess-colorfilter"
            Case "Node_9_5" ' //High contrast
                msSettings = "ms-settings:easeofaccess-highcontrast"
            Case "Node_9_6" ' //Narrator
                msSettings = "ms-settings:easeofaccess-narrator"
            Case "Node_9_7" ' //Audio
                msSettings = "ms-settings:easeofaccess-audio"
            Case "Node_9_8" ' //Closed captioning
                msSettings = "ms-settings:easeofaccess-closedcaptioning"
            Case "Node_9_9" ' //Speech
                msSettings = "ms-settings:speech"
            Case "Node_9_10" ' //Keyboard
                msSettings = "ms-settings:easeofaccess-keyboard"
            Case "Node_9_11" ' //Mouse
                msSettings = "ms-settings:easeofaccess-mouse"
            Case "Node_9_12" ' //Eye control
                msSettings = "ms-settings:easeofaccess-eyecontrol"

            Case "Node_10" ' //Node Search
                msSettings = ""
            Case "Node_10_0" ' //Searching Windows
                msSettings = "ms-settings:search-permissions"
            ' Like the group nodes, this leaf maps to an empty string and is filtered out by the
            ' length check before anything is started.
            Case "Node_10_1"
                msSettings = ""
            Case "Node_10_2" ' //More details
                msSettings = "ms-settings:search-moredetails"

            Case "Node_11" ' //Node Privacy
                msSettings = ""
            Case "Node_11_0" ' //General
                msSettings = "ms-settings:privacy-general"
            Case "Node_11_1" ' //Speech
                msSettings = "ms-settings:privacy-speech"
            Case "Node_11_2" ' //speech inking & typing
                msSettings = "ms-settings:privacy-speechtyping"
            Case "Node_11_3" ' //Feedback & diagnostics
                msSettings = "ms-settings:privacy-feedback"
            Case "Node_11_4" ' //Activity history
                msSettings = "ms-settings:privacy-activityhistory"
            Case "Node_11_5" ' //Location
                msSettings = "ms-settings:privacy-location"
            Case "Node_11_6" ' //Webcam
                msSettings = "ms-settings:privacy-webcam"
            Case "Node_11_7" ' //Microphone
                msSettings = "ms-settings:privacy-microphone"
            Case "Node_11_8" ' //Voice activation
                msSettings = "ms-settings:privacy-voiceactivation"
            Case "Node_11_9" ' //Notifications
                msSettings = "ms-settings:privacy-notifications"
            Case "Node_11_10" ' //Account info
                msSettings = "ms-settings:privacy-accountinfo"
            Case "Node_11_11" ' //Contacts
                msSettings = "ms-settings:privacy-contacts"
            Case "Node_11_12" ' //Calendar
                msSettings = "ms-settings:privacy-calendar"
            Case "Node_11_13" ' //Phone calls
                msSettings = "ms-settings:privacy-phonecalls"
            Case "Node_11_14" ' //Call history
                msSettings = "ms-settings:privacy-callhistory"
            Case "Node_11_15" ' //Email
                msSettings = "ms-settings:privacy-email"
            Case "Node_11_16" ' //Tasks
                msSettings = "ms-settings:privacy-tasks"
            Case "Node_11_17" ' //Messaging
                msSettings = "ms-settings:privacy-messaging"
            Case "Node_11_18" ' //Radios
                msSettings = "ms-settings:privacy-radios"
            Case "Node_11_19" ' //Other devices
                msSettings = "ms-settings:privacy-customdevices"
            ' This Case and Node_11_21 carry no inline label; the node name alone decides which
            ' privacy page opens.
            Case "Node_11_20"
                msSettings = "ms-settings:privacy-backgroundapps"
            Case "Node_11_21"
                msSettings = "ms-settings:privacy-appdiagnostics"
            Case "Node_11_22" ' //Automatic file downloads
                msSettings = "ms-settings:privacy-automaticfiledownloads"
            Case "Node_11_23" ' //Documents
                msSettings = "ms-settings:privacy-documents"
            Case "Node_11_24" ' //Pictures
                msSettings = "ms-settings:privacy-pictures"
            Case "Node_11_25" ' //Videos
                msSettings = "ms-settings:privacy-videos"
            ' The last privacy leaf maps to an empty string, so selecting it does nothing.
            Case "Node_11_26"
                msSettings = ""

            Case "Node_12" ' //Node Update & security
                msSettings = ""
            Case "Node_12_0" ' //Windows Update
                msSettings = "ms-settings:windowsupdate"
            Case "Node_12_1" ' //Delivery Optimization
                msSettings = "ms-settings:delivery-optimization"
            Case "Node_12_2" ' //Windows Security
                msSettings = "ms-settings:windowsdefender"
            Case "Node_12_3" ' //Backup
                msSettings = "ms-settings:backup"
            Case "Node_12_4" ' //Troubleshoot
                msSettings = "ms-settings:troubleshoot"
            Case "Node_12_5" ' //Recovery
                msSettings = "ms-settings:recovery"
            Case "Node_12_6" ' //Activation
                msSettings = "ms-settings:activation"
            Case "Node_12_7" ' //Find My Device
                msSettings = "ms-settings:findmydevice"
            Case "Node_12_8" ' //For developers
                msSettings = "ms-settings:developers"
            Case "Node_12_9" ' //Windows insider
                ' Worked example: selecting Node_12_0 sets msSettings to
                ' "ms-settings:windowsupdate"; its length is greater than zero, so the If block
                ' below starts it and the Windows Update page opens.
                msSettings = "ms-settings:windowsinsider"

        End Select

        ' Debug.WriteLine is compiled only into builds that define DEBUG, so this trace of the
        ' chosen URI shows up in the debugger output and not in release builds.
        Debug.WriteLine("msSettings = " & msSettings)

        ' The length check is the single gate for launching: every empty mapping, every empty-body
        ' Case and every unmatched node name reaches this point with length zero and is skipped.
        ' For Node_3_1 the value is "ms-settings:network-wifi", length 24, so the launch goes
        ' ahead.
        If msSettings.Length > 0 Then
            ' The URI is passed as the file name, so opening the page relies on the shell
            ' resolving the ms-settings: protocol rather than on running an executable.
            ' UseShellExecute is left at its default value.
            myProcess.StartInfo.FileName = msSettings
            ' Start returns once the launch request is made; this method does not wait for the
            ' Settings window and does not check the result.
            myProcess.Start()
        End If
        ' Dispose frees this Process object's own resources; the Settings window already opened
        ' keeps running on its own.
        myProcess.Dispose()
    End Sub

End Class
