' Opens a page of the Windows Settings app for whichever node is selected in the TreeView_20H2_JP
' tree on the main form. prc_TV_20H2_JP reads that node's Name, and a Select Case turns it into an
' ms-settings: URI. A Process started with that URI as its file name hands it to the shell, which
' opens the matching Settings page. Names follow the Node_<group>_<item> pattern, and any node
' that resolves to an empty string starts nothing. No state is kept between calls, since each call
' builds and disposes its own Process.
Partial Public Class cls_TreeView : Inherits frm_Main
    ''' <summary>
    ''' A node must be selected before this runs: SelectedNode is used without a Nothing check, so
    ''' reading its Name with no selection throws a NullReferenceException.
    ''' </summary>
    Public Sub prc_TV_20H2_JP()
        ' This reads through My.Forms, so the selection comes from the default frm_Main instance
        ' and not from the tree this object inherits. A separately created frm_Main is not
        ' consulted.
        Dim myTN As TreeNode = My.Forms.frm_Main.TreeView_20H2_JP.SelectedNode
        ' The Process is created up front so the single Dispose at the end covers both the path
        ' that launches something and the path that does not.
        Dim myProcess As New Process
        ' The URI starts empty, so any name that no Case assigns, including names not listed at
        ' all, leaves it empty and nothing is launched.
        Dim myURI_MetroApp As String = ""

        ' Matching uses the node's Name key, not its displayed text, and is case-sensitive under
        ' the default Option Compare Binary. Renaming a node in the designer disconnects it from
        ' its URI without any error.
        Select Case myTN.Name
            ' Group nodes such as Node_0 only hold their children in the tree, so they map to an
            ' empty string and launch nothing.
            Case "Node_0"
                myURI_MetroApp = ""
            Case "Node_0_0"
                myURI_MetroApp = "ms-settings:display" 'ディスプレイ
            Case "Node_0_1"
                myURI_MetroApp = "ms-settings:sound" 'サウンド
            Case "Node_0_2"
                myURI_MetroApp = "ms-settings:notifications" '通知とアクション
            Case "Node_0_3"
                myURI_MetroApp = ""
            Case "Node_0_4"
                myURI_MetroApp = "ms-settings:powersleep" '電源とスリープ
            Case "Node_0_5"
                myURI_MetroApp = "ms-settings:batterysaver" 'バッテリー使用状況
            Case "Node_0_6"
                myURI_MetroApp = "ms-settings:storagesense" 'ストレージ
            Case "Node_0_7"
                myURI_MetroApp = "ms-settings:tabletmode" 'タブレットモード
            Case "Node_0_8"
                myURI_MetroApp = "ms-settings:multitasking" 'マルチタスク
            Case "Node_0_9"
                myURI_MetroApp = "ms-settings:project"
            'プロジェクトされたこのPC
            Case "Node_0_10"
                myURI_MetroApp = "ms-settings:crossdevice"
            Case "Node_0_11"
                myURI_MetroApp = "ms-settings:clipboard" 'クリップボード
            Case "Node_0_12"
                myURI_MetroApp = "ms-settings:remotedesktop"
            'このPCへのリモート デスクトップ
            Case "Node_0_13"
                myURI_MetroApp = "ms-settings:about" 'バージョン情報
            Case "Node_1"
                myURI_MetroApp = ""
            Case "Node_1_0"
                myURI_MetroApp = "ms-settings:bluetooth" 'Bluetooth
            Case "Node_1_1"
                myURI_MetroApp = "ms-settings:printers" 'プリンター
            Case "Node_1_2"
                myURI_MetroApp = "ms-settings:mousetouchpad"
            'マウスとタッチパッド
            Case "Node_1_3"
                myURI_MetroApp = "ms-settings:devices-touchpad"
            'タッチパッド
            Case "Node_1_4"
                myURI_MetroApp = "ms-settings:typing" 'ソフトウェア キーボード
            Case "Node_1_5"
                myURI_MetroApp = "ms-settings:pen"
            'ペンと Windows Ink
            Case "Node_1_6"
                myURI_MetroApp = "ms-settings:autoplay" '自動再生
            Case "Node_1_7"
                myURI_MetroApp = "ms-settings:usb"
            'USB
            Case "Node_2"
                myURI_MetroApp = ""
            Case "Node_2_0"
                ' Node_2_0 is listed but maps to no page, so selecting it does nothing, the same
                ' as the group nodes.
                myURI_MetroApp = ""
            Case "Node_3"
                myURI_MetroApp = ""
            Case "Node_3_0"
                myURI_MetroApp = "ms-settings:network-status"
            'ネットワークの状態
            Case "Node_3_1"
                ' Example: selecting Node_3_1 sets the 24-character string
                ' ms-settings:network-wifi, so the Length test below passes and Settings opens at
                ' the Wi-Fi page.
                myURI_MetroApp = "ms-settings:network-wifi" 'Wi-Fi
            Case "Node_3_2"
                myURI_MetroApp = "ms-settings:network-ethernet"
            'イーサネット
            Case "Node_3_3"
                myURI_MetroApp = "ms-settings:network-dialup" 'ダイヤルアップ
            Case "Node_3_4"
                myURI_MetroApp = "ms-settings:network-vpn" 'VPN
            Case "Node_3_5"
                myURI_MetroApp = "ms-settings:network-airplanemode"
            '機内モード
            Case "Node_3_6"
                myURI_MetroApp = "ms-settings:network-mobilehotspot"
            'モバイル ホットスポット
            Case "Node_3_7"
                myURI_MetroApp = "ms-settings:network-proxy"
            'プロキシ
            Case "Node_4"
                myURI_MetroApp = ""
            Case "Node_4_0"
                myURI_MetroApp = "ms-settings:personalization-background"
            '背景
            Case "Node_4_1"
                myURI_MetroApp = "ms-settings:personalization-colors" '色
            Case "Node_4_2"
                myURI_MetroApp = "ms-settings:lockscreen" 'ロック画面
            Case "Node_4_3"
                myURI_MetroApp = "ms-settings:themes" 'テーマ
            Case "Node_4_4"
                myURI_MetroApp = "ms-settings:fonts" 'フォント
            Case "Node_4_5"
                myURI_MetroApp = "ms-settings:personalization-start"
            'スタート
            Case "Node_4_6"
                myURI_MetroApp = "ms-settings:taskbar" 'タスクバー
            Case "Node_5"
                myURI_MetroApp = ""
            Case "Node_5_0"
                myURI_MetroApp = "ms-settings:appsfeatures" 'アプリと機能
            Case "Node_5_1"
                myURI_MetroApp = "ms-settings:defaultapps" '既定のアプリ
            Case "Node_5_2"
                myURI_MetroApp = "ms-settings:maps" 'オフラインマップ
            Case "Node_5_3"
                myURI_MetroApp = "ms-settings:appsforwebsites"
            'Web サイト用アプリ
            Case "Node_5_4"
                myURI_MetroApp = "ms-settings:videoplayback" 'ビデオ再生
            Case "Node_5_5"
                myURI_MetroApp = "ms-settings:startupapps" 'スタートアップ
            Case "Node_6"
                myURI_MetroApp = ""
            Case "Node_6_0"
                myURI_MetroApp = "ms-settings:yourinfo" 'ユーザー情報
            Case "Node_6_1"
                myURI_MetroApp = "ms-settings:emailandaccounts"
            'メールとアカウント
            Case "Node_6_2"
                myURI_MetroApp = "ms-settings:signinoptions"
            'サインイン オプション
            Case "Node_6_3"
                myURI_MetroApp = "ms-settings:workplace" 'ワークプレース
            Case "Node_6_4"
                myURI_MetroApp = "ms-settings:otherusers" '家族とその他のユーザー
            Case "Node_6_5"
                myURI_MetroApp = "ms-settings:sync" '設定の同期
            Case "Node_7"
                myURI_MetroApp = ""
            Case "Node_7_0"
                myURI_MetroApp = "ms-settings:dateandtime"
            '日付と時刻
            Case "Node_7_1"
            ' Node_7_1 and Node_7_2 have empty bodies. VB Select Case never falls through to the
            ' next Case, so they keep the initial empty string and launch nothing; they do not
            ' pick up the speech URI below.
            Case "Node_7_2"
            Case "Node_7_3"
                ' ms-settings:speech is also assigned for Node_9_9, so two nodes in different
                ' groups open the same page.
                myURI_MetroApp = "ms-settings:speech" '音声による入力
            Case "Node_8"
                myURI_MetroApp = ""
            Case "Node_8_0"
                myURI_MetroApp = "ms-settings:gaming-gamebar"
            'Xbox Game Bar
            Case "Node_8_1"
            ' This is an empty body like Node_7_1: the URI stays empty and nothing is launched.
            Case "Node_8_2"
                myURI_MetroApp = "ms-settings:gaming-gamemode" 'ゲーム モード
            Case "Node_8_3"
                myURI_MetroApp = "ms-settings:gaming-xboxnetworking"
            'Xbox Networking
            Case "Node_9"
                myURI_MetroApp = ""
            Case "Node_9_0"
                myURI_MetroApp = "ms-settings:easeofaccess-display" '簡易設定（表示）
            Case "Node_9_1"
            ' This is an empty body as well, so Node_9_1 opens nothing, while its neighbours on
            ' either side each open a page.
            Case "Node_9_2"
                myURI_MetroApp = "ms-settings:easeofaccess-cursor" 'マウスポインタ
            Case "Node_9_3"
                myURI_MetroApp = "ms-settings:easeofaccess-magnifier"
            '拡大鏡
            Case "Node_9_4"
                myURI_MetroApp = "ms-settings:easeofaccess-colorfilter"
            'カラーフィルター
            Case "Node_9_5"
                myURI_MetroApp = "ms-settings:easeofaccess-highcontrast"
            'ハイコントラスト
            Case "Node_9_6"
                myURI_MetroApp = "ms-settings:easeofaccess-narrator"
            'ナレーター
            Case "Node_9_7"
                myURI_MetroApp = "ms-settings:easeofaccess-audio" 'オーディオ
            Case "Node_9_8"
                myURI_MetroApp = "ms-settings:easeofaccess-closedcaptioning"
            'クローズドキャプション
            Case "Node_9_9"
                myURI_MetroApp = "ms-settings:speech" '音声認識
            Case "Node_9_10"
                myURI_MetroApp = "ms-settings:easeofaccess-keyboard"
            'キーボード
            Case "Node_9_11"
                myURI_MetroApp = "ms-settings:easeofaccess-mouse"
            'マウス
            Case "Node_9_12"
                myURI_MetroApp = "ms-settings:easeofaccess-eyecontrol"
            '視線入力
            Case "Node_10"
                myURI_MetroApp = ""
            Case "Node_10_0"
                myURI_MetroApp = "ms-settings:search-permissions" 'アクセス許可
            Case "Node_10_1"
                ' Node_10_1 is explicitly set to an empty string, which has the same effect as an
                ' empty Case body.
                myURI_MetroApp = ""
            Case "Node_10_2"
                myURI_MetroApp = "ms-settings:search-moredetails" '詳細
            Case "Node_11"
                myURI_MetroApp = ""
            Case "Node_11_0"
                myURI_MetroApp = "ms-settings:privacy-general" '全般
            Case "Node_11_1"
                myURI_MetroApp = "ms-settings:privacy-speech" '音声認識
            Case "Node_11_2"
                myURI_MetroApp = "ms-settings:privacy-speechtyping"
            '言葉と手書き入力
            Case "Node_11_3"
                myURI_MetroApp = "ms-settings:privacy-feedback"
            'フィードバックと診断
            Case "Node_11_4"
                myURI_MetroApp = "ms-settings:privacy-activityhistory"
            'アクティビティの履歴
            Case "Node_11_5"
                myURI_MetroApp = "ms-settings:privacy-location" 'Location
            Case "Node_11_6"
                myURI_MetroApp = "ms-settings:privacy-webcam" 'カメラ
            Case "Node_11_7"
                myURI_MetroApp = "ms-settings:privacy-microphone"
            'マイク
            Case "Node_11_8"
                myURI_MetroApp = "ms-settings:privacy-voiceactivation"
            '音声認識
            Case "Node_11_9"
                myURI_MetroApp = "ms-settings:privacy-notifications"
            '通知
            Case "Node_11_10"
                myURI_MetroApp = "ms-settings:privacy-accountinfo"
            'アカウント情報
            Case "Node_11_11"
                myURI_MetroApp = "ms-settings:privacy-contacts" '連絡先
            Case "Node_11_12"
                myURI_MetroApp = "ms-settings:privacy-calendar" '予定表
            Case "Node_11_13"
                myURI_MetroApp = "ms-settings:privacy-phonecalls" '通話履歴
            Case "Node_11_14"
                ' Node_11_14 uses privacy-callhistory and Node_11_13 uses privacy-phonecalls, so
                ' these two neighbouring nodes open different pages.
                myURI_MetroApp = "ms-settings:privacy-callhistory"
            Case "Node_11_15"
                myURI_MetroApp = "ms-settings:privacy-email" 'メール
            Case "Node_11_16"
                myURI_MetroApp = "ms-settings:privacy-tasks" 'タスク
            Case "Node_11_17"
                myURI_MetroApp = "ms-settings:privacy-messaging"
            'Messaging
            Case "Node_11_18"
                myURI_MetroApp = "ms-settings:privacy-radios" '無線
            Case "Node_11_19"
                myURI_MetroApp = "ms-settings:privacy-customdevices" 'その他のデバイス
            Case "Node_11_20"
                myURI_MetroApp = "ms-settings:privacy-backgroundapps" 'バックグラウンド アプリ
            Case "Node_11_21"
                myURI_MetroApp = "ms-settings:privacy-appdiagnostics" '診断情報
            Case "Node_11_22"
                myURI_MetroApp = "ms-settings:privacy-automaticfiledownloads"
            '自動ファイルのダウンロード
            Case "Node_11_23"
                myURI_MetroApp = "ms-settings:privacy-documents"
            '文書に関するファイル アクセス許可を変更します
            Case "Node_11_24"
                myURI_MetroApp = "ms-settings:privacy-pictures"
            '画像に関するファイル アクセス許可を変更します
            Case "Node_11_25"
                myURI_MetroApp = "ms-settings:privacy-videos"
            'ビデオに関するファイル アクセス許可を変更します
            Case "Node_11_26"
                ' Node_11_26 maps to no page, so it ends the privacy group without launching
                ' anything.
                myURI_MetroApp = ""
            Case "Node_12"
                myURI_MetroApp = ""
            Case "Node_12_0"
                myURI_MetroApp = "ms-settings:windowsupdate" 'Windows Update
            Case "Node_12_1"
                myURI_MetroApp = "ms-settings:delivery-optimization"
            '配信の最適化
            Case "Node_12_2"
                myURI_MetroApp = "ms-settings:windowsdefender" 'Windows セキュリティ
            Case "Node_12_3"
                myURI_MetroApp = "ms-settings:backup" 'バックアップ
            Case "Node_12_4"
                myURI_MetroApp = "ms-settings:troubleshoot" 'トラブルシューティング
            Case "Node_12_5"
                myURI_MetroApp = "ms-settings:recovery" '回復
            Case "Node_12_6"
                myURI_MetroApp = "ms-settings:activation" 'ライセンス認証
            Case "Node_12_7"
                myURI_MetroApp = "ms-settings:findmydevice"
            '探しているデバイスの場所を見つける
            Case "Node_12_8"
                myURI_MetroApp = "ms-settings:developers"
            '開発者向け
            Case "Node_12_9"
                myURI_MetroApp = "ms-settings:windowsinsider"
            'Windows Insider Program
        End Select

        ' Only a non-empty URI is launched. The variable is never Nothing here, because it starts
        ' as an empty string and every Case that assigns it uses a literal.
        If (myURI_MetroApp.Length > 0) Then
            ' The URI goes in FileName rather than Arguments, so the system resolves the
            ' ms-settings scheme through its registered protocol handler instead of looking for an
            ' executable.
            myProcess.StartInfo.FileName = myURI_MetroApp
            ' Start does not wait for the Settings window. There is no exception handler here, so
            ' any exception it raises propagates to the caller.
            myProcess.Start()
        End If
        ' Dispose releases only this Process object's resources; the Settings app it opened keeps
        ' running.
        myProcess.Dispose()

    End Sub

End Class
