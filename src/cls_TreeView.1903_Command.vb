' Maps a tree-node name such as "Node_3_1" to an ms-settings: URI string, the scheme that the
' Windows Settings app handles. Names follow "Node_<group>" for a group heading and
' "Node_<group>_<item>" for an entry inside that group, and every group heading yields an empty
' string. The one function keeps no state and calls nothing else, so it is a pure lookup from name
' to URI. Because it is Private, only code in cls_TreeView, including its other partial parts, can
' call it. Any name without a matching case, and a few matched entries that set nothing, come back
' as "".
Option Explicit On
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class cls_TreeView
    Inherits frm_Main

#Region "Private Function"
    ''' <summary>
    ''' The node name is the only input, so the result depends on that string alone and the same
    ''' name always gives the same URI. The parameter is passed ByVal and is only read, never
    ''' changed.
    ''' </summary>
    Private Function fnc_TV_1903_Command(nodeName As String) As String
        ' Assigning to the function name sets the return value, and there is no Return statement
        ' anywhere. This first assignment is therefore what comes back for every name the Select
        ' does not match, for example "Node_14", "", or Nothing, which matches none of the "Node_"
        ' strings.
        fnc_TV_1903_Command = ""

        ' Each Case Is = compares the whole string, so "Node_1" never matches "Node_1_0" as a
        ' prefix. Case sensitivity follows the project's Option Compare setting, which is Binary,
        ' and so case-sensitive, unless changed. Only the first matching Case runs.
        Select Case nodeName
            ' Group headings return "", so a caller gets the same value for a heading, for an
            ' entry with an empty body and for an unknown name, and cannot tell them apart from
            ' the result.
            Case Is = "Node_0" : fnc_TV_1903_Command = ""
            ' Worked example: "Node_0_0" matches here and returns "ms-settings:display". The first
            ' index, 0, picks the group, and the second, 0, picks the item inside it.
            Case Is = "Node_0_0" : fnc_TV_1903_Command = "ms-settings:display" 'Systeem - Beeldscherm 
            Case Is = "Node_0_1" : fnc_TV_1903_Command = "ms-settings:sound"  'Systeem - Geluid
            Case Is = "Node_0_2" : fnc_TV_1903_Command = "ms-settings:notifications"  'Systeem - Meldingen en acties
            ' Node_0_3 is listed explicitly but still yields "", which is the same outcome as a
            ' name that is not listed at all.
            Case Is = "Node_0_3" : fnc_TV_1903_Command = "" 'Systeem - Focushulp en uitschakelen
            Case Is = "Node_0_4" : fnc_TV_1903_Command = "ms-settings:powersleep" 'Systeem - Aan/uit en slaapstand
            Case Is = "Node_0_5" : fnc_TV_1903_Command = "ms-settings:batterysaver"  'Systeem - Batterijbesparing   
            Case Is = "Node_0_6" : fnc_TV_1903_Command = "ms-settings:storagesense"  'Systeem - Opslag   
            Case Is = "Node_0_7" : fnc_TV_1903_Command = "ms-settings:tabletmode" 'Systeem - Tabletmodus     
            Case Is = "Node_0_8" : fnc_TV_1903_Command = "ms-settings:multitasking"  'Systeem - Multitasking     
            Case Is = "Node_0_9" : fnc_TV_1903_Command = "ms-settings:project" 'Systeem - Projecteren op deze pc   
            Case Is = "Node_0_10" : fnc_TV_1903_Command = "ms-settings:crossdevice"  'Systeem - Ervaringen delen     
            Case Is = "Node_0_11" : fnc_TV_1903_Command = "ms-settings:clipboard" 'Systeem - Kopiëren en plakken     
            Case Is = "Node_0_12" : fnc_TV_1903_Command = "ms-settings:remotedesktop" 'Systeem - Extern bureaublad     
            Case Is = "Node_0_13" : fnc_TV_1903_Command = "ms-settings:about" 'Systeem - Info   

            Case Is = "Node_1" : fnc_TV_1903_Command = ""
            Case Is = "Node_1_0" : fnc_TV_1903_Command = "ms-settings:bluetooth" 'Apparaten - Bluetooth en andere apparaten   
            Case Is = "Node_1_1" : fnc_TV_1903_Command = "ms-settings:printers" 'Apparaten - Printers en scanners  
            Case Is = "Node_1_2" : fnc_TV_1903_Command = "ms-settings:mousetouchpad" 'Apparaten - Muis    
            Case Is = "Node_1_3" : fnc_TV_1903_Command = "ms-settings:devices-touchpad" 'Apparaten - Touchpad    
            Case Is = "Node_1_4" : fnc_TV_1903_Command = "ms-settings:typing" 'Apparaten - Typen       
            Case Is = "Node_1_5" : fnc_TV_1903_Command = "ms-settings:pen" 'Apparaten - Pen     
            Case Is = "Node_1_6" : fnc_TV_1903_Command = "ms-settings:autoplay" 'Apparaten - Automatisch afspelen     
            Case Is = "Node_1_7" : fnc_TV_1903_Command = "ms-settings:usb" 'Apparaten - USB     

            ' Group 2 has a single entry, Node_2_0, and it also returns "", so no name in group 2
            ' produces a URI.
            Case Is = "Node_2" : fnc_TV_1903_Command = ""
            Case Is = "Node_2_0" : fnc_TV_1903_Command = "" ' Netwerk en internet 

            Case Is = "Node_3" : fnc_TV_1903_Command = ""
            Case Is = "Node_3_0" : fnc_TV_1903_Command = "ms-settings:network-status"  'Status 
            Case Is = "Node_3_1" : fnc_TV_1903_Command = "ms-settings:network-wifi"  'Wi-Fi   
            Case Is = "Node_3_2" : fnc_TV_1903_Command = "ms-settings:network-ethernet"  'Ethernet   
            Case Is = "Node_3_3" : fnc_TV_1903_Command = "ms-settings:network-dialup"  'Inbellen   
            Case Is = "Node_3_4" : fnc_TV_1903_Command = "ms-settings:network-vpn"  'VPN   
            Case Is = "Node_3_5" : fnc_TV_1903_Command = "ms-settings:network-airplanemode"  'Vliegtuigmodus      
            Case Is = "Node_3_6" : fnc_TV_1903_Command = "ms-settings:network-mobilehotspot"  'Mobiele hotspot   
            Case Is = "Node_3_7" : fnc_TV_1903_Command = "ms-settings:datausage"  'Gegevensgebruik    
            Case Is = "Node_3_8" : fnc_TV_1903_Command = "ms-settings:network-proxy"  'Proxy    

            Case Is = "Node_4" : fnc_TV_1903_Command = ""
            ' A new entry needs its own Case with the exact name string. Nothing here checks that
            ' the item indexes run without gaps or that each name appears only once, and a
            ' repeated name would never reach its second Case.
            Case Is = "Node_4_0" : fnc_TV_1903_Command = "ms-settings:personalization-background"  'Persoonlijke instellingen - Achtergrond           
            Case Is = "Node_4_1" : fnc_TV_1903_Command = "ms-settings:personalization-colors"  'Persoonlijke instellingen - Kleuren  
            Case Is = "Node_4_2" : fnc_TV_1903_Command = "ms-settings:lockscreen"  'Persoonlijke instellingen - Vergrendelingsscherm             
            Case Is = "Node_4_3" : fnc_TV_1903_Command = "ms-settings:themes"  'Persoonlijke instellingen - Thema's            
            Case Is = "Node_4_4" : fnc_TV_1903_Command = "ms-settings:fonts"  'Persoonlijke instellingen - Lettertype           
            Case Is = "Node_4_5" : fnc_TV_1903_Command = "ms-settings:personalization-start"  'Persoonlijke instellingen - Start        
            Case Is = "Node_4_6" : fnc_TV_1903_Command = "ms-settings:taskbar"  'Persoonlijke instellingen - Taakbalk

            Case Is = "Node_5" : fnc_TV_1903_Command = ""
            Case Is = "Node_5_0" : fnc_TV_1903_Command = "ms-settings:appsfeatures"  'Apps en functies    
            Case Is = "Node_5_1" : fnc_TV_1903_Command = "ms-settings:defaultapps"  'Standaardapps    
            Case Is = "Node_5_2" : fnc_TV_1903_Command = "ms-settings:maps" 'Offline-kaarten   
            Case Is = "Node_5_3" : fnc_TV_1903_Command = "ms-settings:appsforwebsites"  'Apps voor websites   
            Case Is = "Node_5_4" : fnc_TV_1903_Command = "ms-settings:videoplayback" 'Video afspelen     
            Case Is = "Node_5_5" : fnc_TV_1903_Command = "ms-settings:startupapps"  'Opstarten    

            Case Is = "Node_6" : fnc_TV_1903_Command = ""
            Case Is = "Node_6_0" : fnc_TV_1903_Command = "ms-settings:yourinfo"  'Gebruikersinfo  
            Case Is = "Node_6_1" : fnc_TV_1903_Command = "ms-settings:emailandaccounts" 'E-mail en accounts   
            Case Is = "Node_6_2" : fnc_TV_1903_Command = "ms-settings:signinoptions"  'Aanmeldingsopties    
            Case Is = "Node_6_3" : fnc_TV_1903_Command = "ms-settings:workplace" 'Toegang tot werk of school   
            Case Is = "Node_6_4" : fnc_TV_1903_Command = "ms-settings:otherusers"  'Gezin en andere personen    
            Case Is = "Node_6_5" : fnc_TV_1903_Command = "ms-settings:sync"  'Je instellingen synchroniseren   

            Case Is = "Node_7" : fnc_TV_1903_Command = ""
            Case Is = "Node_7_0" : fnc_TV_1903_Command = "ms-settings:dateandtime"  'Datum en tijd     
            ' A Case with no statement still counts as a match. Visual Basic does not fall through
            ' to the next Case, so "Node_7_1" leaves the Select at once and the "" set at the
            ' start is returned, not the speech URI below.
            Case Is = "Node_7_1"
            Case Is = "Node_7_2"
            ' "ms-settings:speech" is also returned for Node_9_8, so the mapping is not one-to-one
            ' and a URI cannot be traced back to a single node name.
            Case Is = "Node_7_3" : fnc_TV_1903_Command = "ms-settings:speech" 'Spraak   

            Case Is = "Node_8" : fnc_TV_1903_Command = ""
            Case Is = "Node_8_0" : fnc_TV_1903_Command = "ms-settings:gaming-gamebar"  'Spelbalk   
            ' Node_8_1 has no statement either, only a trailing remark, so it returns "" just like
            ' an unknown name, while its neighbours Node_8_0 and Node_8_2 return URIs.
            Case Is = "Node_8_1" 'GameDVR  
            Case Is = "Node_8_2" : fnc_TV_1903_Command = "ms-settings:gaming-broadcasting" 'Gaming - Uitzendingen 
            Case Is = "Node_8_3" : fnc_TV_1903_Command = "ms-settings:gaming-gamemode" 'Spelmodus  
            Case Is = "Node_8_4" : fnc_TV_1903_Command = "ms-settings:gaming-xboxnetworking"  'Xbox-netwerken   

            Case Is = "Node_9" : fnc_TV_1903_Command = ""
            Case Is = "Node_9_0" : fnc_TV_1903_Command = "ms-settings:easeofaccess-display"  'Tekst- en scherm weergave       
            ' Node_9_1 is another empty-bodied match that returns "" in the middle of a group
            ' where every other listed entry sets a URI.
            Case Is = "Node_9_1"
            Case Is = "Node_9_2" : fnc_TV_1903_Command = "ms-settings:easeofaccess-magnifier"  'Vergrotingsprogramma   
            Case Is = "Node_9_3" : fnc_TV_1903_Command = "ms-settings:easeofaccess-colorfilter" 'Kleurfilters   
            Case Is = "Node_9_4" : fnc_TV_1903_Command = "ms-settings:easeofaccess-highcontrast"  'Hoog contrast     
            Case Is = "Node_9_5" : fnc_TV_1903_Command = "ms-settings:easeofaccess-narrator"  'Verteller   
            Case Is = "Node_9_6" : fnc_TV_1903_Command = "ms-settings:easeofaccess-audio" 'Audio         
            Case Is = "Node_9_7" : fnc_TV_1903_Command = "ms-settings:easeofaccess-closedcaptioning"  'Ondertitels       
            Case Is = "Node_9_8" : fnc_TV_1903_Command = "ms-settings:speech" 'Spraak   
            Case Is = "Node_9_9" : fnc_TV_1903_Command = "ms-settings:easeofaccess-keyboard" 'Toetsenbord           
            Case Is = "Node_9_10" : fnc_TV_1903_Command = "ms-settings:easeofaccess-mouse"  'Muis                    
            Case Is = "Node_9_11" : fnc_TV_1903_Command = "ms-settings:easeofaccess-eyecontrol"  'Oogbeheer          

            ' The heading of group 10 returns "" like the other headings. The remark after it is
            ' only a label, and no value comes from it.
            Case Is = "Node_10" : fnc_TV_1903_Command = "" 'Persoonlijke assistent windows zoeken
            Case Is = "Node_10_0" : fnc_TV_1903_Command = "ms-settings:search-permissions"  'Zoekrechten    
            ' Node_10_1 returns "" while Node_10_0 and Node_10_2 return URIs, so the item index
            ' alone does not show whether a node has a URI.
            Case Is = "Node_10_1" : fnc_TV_1903_Command = "" 'Windows zoeken - meer details   
            Case Is = "Node_10_2" : fnc_TV_1903_Command = "ms-settings:search-moredetails"  'Zoekmeer meer details   

            Case Is = "Node_11" : fnc_TV_1903_Command = ""
            Case Is = "Node_11_0" : fnc_TV_1903_Command = "ms-settings:cortana-talktocortana" 'Cortana Assistent
            Case Is = "Node_11_1" : fnc_TV_1903_Command = "ms-settings:cortana-permissions" 'Cortana - permissies
            Case Is = "Node_11_2" : fnc_TV_1903_Command = "ms-settings:cortana-moredetails" 'Cortana - meer details

            ' Group 12 runs without a gap from Node_12_0 to Node_12_26. Every entry except the
            ' last returns a URI that starts with "ms-settings:privacy-", apart from the shared
            ' "ms-settings:" part.
            Case Is = "Node_12" : fnc_TV_1903_Command = ""
            Case Is = "Node_12_0" : fnc_TV_1903_Command = "ms-settings:privacy-general"  'Algemeen  
            Case Is = "Node_12_1" : fnc_TV_1903_Command = "ms-settings:privacy-speech" 'Spraakherkenning  
            Case Is = "Node_12_2" : fnc_TV_1903_Command = "ms-settings:privacy-speechtyping" 'Uitvinden   
            Case Is = "Node_12_3" : fnc_TV_1903_Command = "ms-settings:privacy-feedback" 'Diagnostische gegevens en feedback   
            Case Is = "Node_12_4" : fnc_TV_1903_Command = "ms-settings:privacy-activityhistory"  'Activiteitsgeschiedenis   
            Case Is = "Node_12_5" : fnc_TV_1903_Command = "ms-settings:privacy-location"  'Locatie           
            Case Is = "Node_12_6" : fnc_TV_1903_Command = "ms-settings:privacy-webcam"  'Camera         
            Case Is = "Node_12_7" : fnc_TV_1903_Command = "ms-settings:privacy-microphone" 'Microfoon    
            Case Is = "Node_12_8" : fnc_TV_1903_Command = "ms-settings:privacy-voiceactivation" 'Spraakbesturing         
            Case Is = "Node_12_9" : fnc_TV_1903_Command = "ms-settings:privacy-notifications" 'Meldingen     
            Case Is = "Node_12_10" : fnc_TV_1903_Command = "ms-settings:privacy-accountinfo" 'Accountgegevens       
            Case Is = "Node_12_11" : fnc_TV_1903_Command = "ms-settings:privacy-contacts" 'Contactpersonen         
            Case Is = "Node_12_12" : fnc_TV_1903_Command = "ms-settings:privacy-calendar" 'Agenda          
            Case Is = "Node_12_13" : fnc_TV_1903_Command = "ms-settings:privacy-phonecalls"  'Telefoongesprekken     
            Case Is = "Node_12_14" : fnc_TV_1903_Command = "ms-settings:privacy-callhistory" 'Oproepgeschiedenis     
            Case Is = "Node_12_15" : fnc_TV_1903_Command = "ms-settings:privacy-email" 'E-mail    
            Case Is = "Node_12_16" : fnc_TV_1903_Command = "ms-settings:privacy-tasks" 'Taken      
            Case Is = "Node_12_17" : fnc_TV_1903_Command = "ms-settings:privacy-messaging" 'Berichtgeving       
            Case Is = "Node_12_18" : fnc_TV_1903_Command = "ms-settings:privacy-radios" 'Radio's      
            Case Is = "Node_12_19" : fnc_TV_1903_Command = "ms-settings:privacy-customdevices" 'Andere apparaten         
            Case Is = "Node_12_20" : fnc_TV_1903_Command = "ms-settings:privacy-backgroundapps" 'Achtergrond app's      
            Case Is = "Node_12_21" : fnc_TV_1903_Command = "ms-settings:privacy-appdiagnostics" 'App-diagnostiek         
            Case Is = "Node_12_22" : fnc_TV_1903_Command = "ms-settings:privacy-automaticfiledownloads"  'Automatische bestandsdownloads       
            Case Is = "Node_12_23" : fnc_TV_1903_Command = "ms-settings:privacy-documents" 'documenten           
            Case Is = "Node_12_24" : fnc_TV_1903_Command = "ms-settings:privacy-pictures" 'Afbeeldingen         
            Case Is = "Node_12_25" : fnc_TV_1903_Command = "ms-settings:privacy-videos" 'Video's     
            ' The last entry of group 12 returns "", so within this group only Node_12_26 gives no
            ' URI.
            Case Is = "Node_12_26" : fnc_TV_1903_Command = ""  'Slim uitvinden   
            ' Group 13 follows directly with its own heading, which returns "" like the headings
            ' above. Its entries are again numbered from 0.
            Case Is = "Node_13" : fnc_TV_1903_Command = ""
            Case Is = "Node_13_0" : fnc_TV_1903_Command = "ms-settings:windowsupdate"  'Windows update   
            Case Is = "Node_13_1" : fnc_TV_1903_Command = "ms-settings:delivery-optimization"  'Delivery Optimization   
            Case Is = "Node_13_2" : fnc_TV_1903_Command = "ms-settings:windowsdefender" 'Windows beveiliging   
            Case Is = "Node_13_3" : fnc_TV_1903_Command = "ms-settings:backup" 'Backup   
            Case Is = "Node_13_4" : fnc_TV_1903_Command = "ms-settings:troubleshoot"  'Probleem oplossen    
            Case Is = "Node_13_5" : fnc_TV_1903_Command = "ms-settings:recovery" 'Herstel   
            Case Is = "Node_13_6" : fnc_TV_1903_Command = "ms-settings:activation" 'Activering     
            Case Is = "Node_13_7" : fnc_TV_1903_Command = "ms-settings:findmydevice"  'Zoek mijn apparaat         
            Case Is = "Node_13_8" : fnc_TV_1903_Command = "ms-settings:developers"  'Ontwikkelaars         
            ' Node_13_9 is the highest name handled. Names such as "Node_13_10" or "Node_14" match
            ' no Case and fall back to the "" set at the start.
            Case Is = "Node_13_9" : fnc_TV_1903_Command = "ms-settings:windowsinsider"  'Windows Insider         
        End Select
    End Function
#End Region

End Class
