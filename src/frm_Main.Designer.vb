Partial Public Class frm_Main
    Inherits Form

    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents lbl_Bottom As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Menu_Node As ToolStripMenuItem
    Friend WithEvents Node_Expand_Parent As ToolStripMenuItem
    Friend WithEvents Node_Expande_All As ToolStripMenuItem
    Friend WithEvents Node_Collapse_All As ToolStripMenuItem
    Friend WithEvents pct_Flag As PictureBox
    Friend WithEvents Menu_CoffeeWare As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStrip_btnExpandAll As ToolStripButton
    Friend WithEvents ToolStrip_btnExpandParents As ToolStripButton
    Friend WithEvents ToolStrip_btnCollapseAll As ToolStripButton
    Friend WithEvents ToolStrip_btnCoffeeWare As ToolStripButton
    Friend WithEvents TreeView_1903_JP As TreeView
    Friend WithEvents TreeView_1909_JP As TreeView
    Friend WithEvents TreeView_2004_JP As TreeView
    Friend WithEvents TreeView_20H2_JP As TreeView
    Friend WithEvents TreeView_21H1_JP As TreeView
    Friend WithEvents TreeView_21H2_JP As TreeView
    Friend WithEvents TV_W11_22H2 As TreeView
    Friend WithEvents TV_W10_22H2 As TreeView
    Friend WithEvents TV_W11_23H2 As TreeView
    Friend WithEvents TV_W11_24H2 As TreeView

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lbl_Bottom = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Menu_Node = New System.Windows.Forms.ToolStripMenuItem()
        Me.Node_Expand_Parent = New System.Windows.Forms.ToolStripMenuItem()
        Me.Node_Expande_All = New System.Windows.Forms.ToolStripMenuItem()
        Me.Node_Collapse_All = New System.Windows.Forms.ToolStripMenuItem()
        Me.pct_Flag = New System.Windows.Forms.PictureBox()
        Me.Menu_CoffeeWare = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip_btnExpandAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip_btnExpandParents = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip_btnCollapseAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip_btnCoffeeWare = New System.Windows.Forms.ToolStripButton()
        Me.TreeView_1903_JP = New System.Windows.Forms.TreeView()
        Me.TreeView_1909_JP = New System.Windows.Forms.TreeView()
        Me.TreeView_2004_JP = New System.Windows.Forms.TreeView()
        Me.TreeView_20H2_JP = New System.Windows.Forms.TreeView()
        Me.TreeView_21H1_JP = New System.Windows.Forms.TreeView()
        Me.TreeView_21H2_JP = New System.Windows.Forms.TreeView()
        Me.TV_W11_22H2 = New System.Windows.Forms.TreeView()
        Me.TV_W10_22H2 = New System.Windows.Forms.TreeView()
        Me.TV_W11_23H2 = New System.Windows.Forms.TreeView()
        Me.TV_W11_24H2 = New System.Windows.Forms.TreeView()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pct_Flag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 239)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(384, 22)
        Me.StatusStrip1.TabIndex = 12
        '
        'lbl_Bottom
        '
        Me.lbl_Bottom.AutoSize = True
        Me.lbl_Bottom.Name = "lbl_Bottom"
        Me.lbl_Bottom.TabIndex = 11
        Me.lbl_Bottom.Text = "ダブルクリックで「設定」の当該ページを開きます"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Node, Me.Menu_CoffeeWare})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(384, 24)
        Me.MenuStrip1.TabIndex = 14
        '
        'Menu_Node
        '
        Me.Menu_Node.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Node_Expande_All, Me.Node_Expand_Parent, Me.Node_Collapse_All})
        Me.Menu_Node.Name = "Menu_Node"
        Me.Menu_Node.Text = "Node (&N)"
        '
        'Node_Expande_All
        '
        Me.Node_Expande_All.Image = Global.tvSettings.My.Resources.Expand_All
        Me.Node_Expande_All.Name = "Node_Expande_All"
        Me.Node_Expande_All.Text = "Expand all (&E)"
        '
        'Node_Expand_Parent
        '
        Me.Node_Expand_Parent.Image = Global.tvSettings.My.Resources.Expand_Parent
        Me.Node_Expand_Parent.Name = "Node_Expand_Parent"
        Me.Node_Expand_Parent.Text = "Expand parents (&P)"
        '
        'Node_Collapse_All
        '
        Me.Node_Collapse_All.Image = Global.tvSettings.My.Resources.Collapse_All
        Me.Node_Collapse_All.Name = "Node_Collapse_All"
        Me.Node_Collapse_All.Text = "Collapse all (&C)"
        '
        'Menu_CoffeeWare
        '
        Me.Menu_CoffeeWare.Name = "Menu_CoffeeWare"
        Me.Menu_CoffeeWare.Text = "Donate (&D)"
        '
        'pct_Flag
        '
        Me.pct_Flag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pct_Flag.Name = "pct_Flag"
        Me.pct_Flag.Size = New System.Drawing.Size(40, 14)
        Me.pct_Flag.TabIndex = 10
        Me.pct_Flag.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_btnExpandAll, Me.ToolStrip_btnExpandParents, Me.ToolStrip_btnCollapseAll, Me.ToolStrip_btnCoffeeWare})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(384, 25)
        Me.ToolStrip1.TabIndex = 13
        '
        'ToolStrip_btnExpandAll
        '
        Me.ToolStrip_btnExpandAll.Image = Global.tvSettings.My.Resources.Expand_All
        Me.ToolStrip_btnExpandAll.Name = "ToolStrip_btnExpandAll"
        Me.ToolStrip_btnExpandAll.Text = "すべてを展開"
        '
        'ToolStrip_btnExpandParents
        '
        Me.ToolStrip_btnExpandParents.Image = Global.tvSettings.My.Resources.Expand_Parent
        Me.ToolStrip_btnExpandParents.Name = "ToolStrip_btnExpandParents"
        Me.ToolStrip_btnExpandParents.Text = "親だけを展開"
        '
        'ToolStrip_btnCollapseAll
        '
        Me.ToolStrip_btnCollapseAll.Image = Global.tvSettings.My.Resources.Collapse_All
        Me.ToolStrip_btnCollapseAll.Name = "ToolStrip_btnCollapseAll"
        Me.ToolStrip_btnCollapseAll.Text = "すべてを折りたたみ"
        '
        'ToolStrip_btnCoffeeWare
        '
        Me.ToolStrip_btnCoffeeWare.Image = Global.tvSettings.My.Resources.pct_Coffee
        Me.ToolStrip_btnCoffeeWare.Name = "ToolStrip_btnCoffeeWare"
        Me.ToolStrip_btnCoffeeWare.Text = "寄付"
        '
        'TreeView_1903_JP
        '
        Me.TreeView_1903_JP.Location = New System.Drawing.Point(0, 52)
        Me.TreeView_1903_JP.Name = "TreeView_1903_JP"
        Me.TreeView_1903_JP.Size = New System.Drawing.Size(384, 200)
        Me.TreeView_1903_JP.TabIndex = 0
        With Me.TreeView_1903_JP.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知とアクション")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とスリープ")
                .Add("Node_0_5", "バッテリー節約機能")
                .Add("Node_0_6", "記憶域")
                .Add("Node_0_7", "タブレット")
                .Add("Node_0_8", "マルチタスク")
                .Add("Node_0_9", "このPCへのプロジェクション")
                .Add("Node_0_10", "共有エクスペリエンス")
                .Add("Node_0_11", "クリップボード")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "バージョン情報")
            End With
            With .Add("Node_1", "デバイス").Nodes
                .Add("Node_1_0", "Bluetooth とその他のデバイス")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "マウス")
                .Add("Node_1_3", "タッチパッド")
                .Add("Node_1_4", "入力")
                .Add("Node_1_5", "ペンと Windows Ink")
                .Add("Node_1_6", "自動再生")
                .Add("Node_1_7", "USB")
            End With
            With .Add("Node_2", "電話").Nodes
                .Add("Node_2_0", "スマートフォン")
            End With
            With .Add("Node_3", "ネットワークとインターネット").Nodes
                .Add("Node_3_0", "状態")
                .Add("Node_3_1", "Wi-Fi")
                .Add("Node_3_2", "イーサネット")
                .Add("Node_3_3", "ダイヤルアップ")
                .Add("Node_3_4", "VPN")
                .Add("Node_3_5", "機内モード")
                .Add("Node_3_6", "モバイル ホットスポット")
                .Add("Node_3_7", "データ使用状況")
                .Add("Node_3_8", "プロキシ")
            End With
            With .Add("Node_4", "個人用設定").Nodes
                .Add("Node_4_0", "背景")
                .Add("Node_4_1", "色")
                .Add("Node_4_2", "ロック画面")
                .Add("Node_4_3", "テーマ")
                .Add("Node_4_4", "フォント")
                .Add("Node_4_5", "スタート")
                .Add("Node_4_6", "タスク バー")
            End With
            With .Add("Node_5", "アプリ").Nodes
                .Add("Node_5_0", "アプリと機能")
                .Add("Node_5_1", "既定のアプリ")
                .Add("Node_5_2", "オフライン マップ")
                .Add("Node_5_3", "Web サイト用のアプリ")
                .Add("Node_5_4", "ビデオの再生")
                .Add("Node_5_5", "スタートアップ")
            End With
            With .Add("Node_6", "アカウント").Nodes
                .Add("Node_6_0", "ユーザーの情報")
                .Add("Node_6_1", "メールとアカウント")
                .Add("Node_6_2", "サインイン オプション")
                .Add("Node_6_3", "職場または学校にアクセスする")
                .Add("Node_6_4", "家族とその他のユーザー")
                .Add("Node_6_5", "設定の同期")
            End With
            With .Add("Node_7", "時刻と言語").Nodes
                .Add("Node_7_0", "日付と時刻")
                .Add("Node_7_1", "地域")
                .Add("Node_7_2", "言語")
                .Add("Node_7_3", "音声認識")
            End With
            With .Add("Node_8", "ゲーム").Nodes
                .Add("Node_8_0", "Xbox Game Bar")
                .Add("Node_8_1", "キャプチャ")
                .Add("Node_8_2", "ブロードキャスト")
                .Add("Node_8_3", "ゲーム モード")
                .Add("Node_8_4", "Xbox ネットワーク")
            End With
            With .Add("Node_9", "簡単操作").Nodes
                .Add("Node_9_0", "ディスプレイ")
                .Add("Node_9_1", "カーソルとポインター")
                .Add("Node_9_2", "拡大鏡")
                .Add("Node_9_3", "カラー フィルター")
                .Add("Node_9_4", "ハイ コントラスト")
                .Add("Node_9_5", "ナレーター")
                .Add("Node_9_6", "オーディオ")
                .Add("Node_9_7", "字幕")
                .Add("Node_9_8", "音声認識")
                .Add("Node_9_9", "キーボード")
                .Add("Node_9_10", "マウス")
                .Add("Node_9_11", "視線制御")
            End With
            With .Add("Node_10", "検索").Nodes
                .Add("Node_10_0", "アクセス許可と履歴")
                .Add("Node_10_1", "Windows の検索")
                .Add("Node_10_2", "詳細情報")
            End With
            With .Add("Node_11", "Cortana").Nodes
                .Add("Node_11_0", "Cortana に話しかける")
                .Add("Node_11_1", "アクセス許可と履歴")
                .Add("Node_11_2", "詳細情報")
            End With
            With .Add("Node_12", "プライバシー").Nodes
                .Add("Node_12_0", "全般")
                .Add("Node_12_1", "音声認識")
                .Add("Node_12_2", "手書き入力と入力の個人用設定")
                .Add("Node_12_3", "診断とフィードバック")
                .Add("Node_12_4", "アクティビティの履歴")
                .Add("Node_12_5", "位置情報")
                .Add("Node_12_6", "カメラ")
                .Add("Node_12_7", "マイク")
                .Add("Node_12_8", "音声によるアクティブ化")
                .Add("Node_12_9", "通知")
                .Add("Node_12_10", "アカウント情報")
                .Add("Node_12_11", "連絡先")
                .Add("Node_12_12", "カレンダー")
                .Add("Node_12_13", "電話をかける")
                .Add("Node_12_14", "通話履歴")
                .Add("Node_12_15", "メール")
                .Add("Node_12_16", "タスク")
                .Add("Node_12_17", "メッセージング")
                .Add("Node_12_18", "無線")
                .Add("Node_12_19", "他のデバイス")
                .Add("Node_12_20", "バックグラウンド アプリ")
                .Add("Node_12_21", "アプリの診断")
                .Add("Node_12_22", "ファイルの自動ダウンロード")
                .Add("Node_12_23", "ドキュメント")
                .Add("Node_12_24", "ピクチャ")
                .Add("Node_12_25", "ビデオ")
                .Add("Node_12_26", "ファイル システム")
            End With
            With .Add("Node_13", "更新とセキュリティ").Nodes
                .Add("Node_13_0", "Windows Update")
                .Add("Node_13_1", "配信の最適化")
                .Add("Node_13_2", "Windows セキュリティ")
                .Add("Node_13_3", "バックアップ")
                .Add("Node_13_4", "トラブルシューティング")
                .Add("Node_13_5", "回復")
                .Add("Node_13_6", "ライセンス認証")
                .Add("Node_13_7", "デバイスの検索")
                .Add("Node_13_8", "開発者向け")
                .Add("Node_13_9", "Windows Insider Program")
            End With
        End With
        '
        'TreeView_1909_JP
        '
        Me.TreeView_1909_JP.Location = New System.Drawing.Point(0, 52)
        Me.TreeView_1909_JP.Name = "TreeView_1909_JP"
        Me.TreeView_1909_JP.Size = New System.Drawing.Size(384, 200)
        Me.TreeView_1909_JP.TabIndex = 1
        With Me.TreeView_1909_JP.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知とアクション")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とスリープ")
                .Add("Node_0_5", "バッテリー節約機能")
                .Add("Node_0_6", "記憶域")
                .Add("Node_0_7", "タブレット")
                .Add("Node_0_8", "マルチタスク")
                .Add("Node_0_9", "このPCへのプロジェクション")
                .Add("Node_0_10", "共有エクスペリエンス")
                .Add("Node_0_11", "クリップボード")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "バージョン情報")
            End With
            With .Add("Node_1", "デバイス").Nodes
                .Add("Node_1_0", "Bluetooth とその他のデバイス")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "マウス")
                .Add("Node_1_3", "タッチパッド")
                .Add("Node_1_4", "入力")
                .Add("Node_1_5", "ペンと Windows Ink")
                .Add("Node_1_6", "自動再生")
                .Add("Node_1_7", "USB")
            End With
            With .Add("Node_2", "電話").Nodes
                .Add("Node_2_0", "スマートフォン")
            End With
            With .Add("Node_3", "ネットワークとインターネット").Nodes
                .Add("Node_3_0", "状態")
                .Add("Node_3_1", "Wi-Fi")
                .Add("Node_3_2", "イーサネット")
                .Add("Node_3_3", "ダイヤルアップ")
                .Add("Node_3_4", "VPN")
                .Add("Node_3_5", "機内モード")
                .Add("Node_3_6", "モバイル ホットスポット")
                .Add("Node_3_7", "データ使用状況")
                .Add("Node_3_8", "プロキシ")
            End With
            With .Add("Node_4", "個人用設定").Nodes
                .Add("Node_4_0", "背景")
                .Add("Node_4_1", "色")
                .Add("Node_4_2", "ロック画面")
                .Add("Node_4_3", "テーマ")
                .Add("Node_4_4", "フォント")
                .Add("Node_4_5", "スタート")
                .Add("Node_4_6", "タスク バー")
            End With
            With .Add("Node_5", "アプリ").Nodes
                .Add("Node_5_0", "アプリと機能")
                .Add("Node_5_1", "既定のアプリ")
                .Add("Node_5_2", "オフライン マップ")
                .Add("Node_5_3", "Web サイト用のアプリ")
                .Add("Node_5_4", "ビデオの再生")
                .Add("Node_5_5", "スタートアップ")
            End With
            With .Add("Node_6", "アカウント").Nodes
                .Add("Node_6_0", "ユーザーの情報")
                .Add("Node_6_1", "メールとアカウント")
                .Add("Node_6_2", "サインイン オプション")
                .Add("Node_6_3", "職場または学校にアクセスする")
                .Add("Node_6_4", "家族とその他のユーザー")
                .Add("Node_6_5", "設定の同期")
            End With
            With .Add("Node_7", "時刻と言語").Nodes
                .Add("Node_7_0", "日付と時刻")
                .Add("Node_7_1", "地域")
                .Add("Node_7_2", "言語")
                .Add("Node_7_3", "音声認識")
            End With
            With .Add("Node_8", "ゲーム").Nodes
                .Add("Node_8_0", "Xbox Game Bar")
                .Add("Node_8_1", "キャプチャ")
                .Add("Node_8_2", "ブロードキャスト")
                .Add("Node_8_3", "ゲーム モード")
                .Add("Node_8_4", "Xbox ネットワーク")
            End With
            With .Add("Node_9", "簡単操作").Nodes
                .Add("Node_9_0", "ディスプレイ")
                .Add("Node_9_1", "カーソルとポインター")
                .Add("Node_9_2", "拡大鏡")
                .Add("Node_9_3", "カラー フィルター")
                .Add("Node_9_4", "ハイ コントラスト")
                .Add("Node_9_5", "ナレーター")
                .Add("Node_9_6", "オーディオ")
                .Add("Node_9_7", "字幕")
                .Add("Node_9_8", "音声認識")
                .Add("Node_9_9", "キーボード")
                .Add("Node_9_10", "マウス")
                .Add("Node_9_11", "視線制御")
            End With
            With .Add("Node_10", "検索").Nodes
                .Add("Node_10_0", "アクセス許可と履歴")
                .Add("Node_10_1", "Windows の検索")
                .Add("Node_10_2", "詳細情報")
            End With
            With .Add("Node_11", "Cortana").Nodes
                .Add("Node_11_0", "Cortana に話しかける")
                .Add("Node_11_1", "アクセス許可と履歴")
                .Add("Node_11_2", "詳細情報")
            End With
            With .Add("Node_12", "プライバシー").Nodes
                .Add("Node_12_0", "全般")
                .Add("Node_12_1", "音声認識")
                .Add("Node_12_2", "手書き入力と入力の個人用設定")
                .Add("Node_12_3", "診断とフィードバック")
                .Add("Node_12_4", "アクティビティの履歴")
                .Add("Node_12_5", "位置情報")
                .Add("Node_12_6", "カメラ")
                .Add("Node_12_7", "マイク")
                .Add("Node_12_8", "音声によるアクティブ化")
                .Add("Node_12_9", "通知")
                .Add("Node_12_10", "アカウント情報")
                .Add("Node_12_11", "連絡先")
                .Add("Node_12_12", "カレンダー")
                .Add("Node_12_13", "電話をかける")
                .Add("Node_12_14", "通話履歴")
                .Add("Node_12_15", "メール")
                .Add("Node_12_16", "タスク")
                .Add("Node_12_17", "メッセージング")
                .Add("Node_12_18", "無線")
                .Add("Node_12_19", "他のデバイス")
                .Add("Node_12_20", "バックグラウンド アプリ")
                .Add("Node_12_21", "アプリの診断")
                .Add("Node_12_22", "ファイルの自動ダウンロード")
                .Add("Node_12_23", "ドキュメント")
                .Add("Node_12_24", "ピクチャ")
                .Add("Node_12_25", "ビデオ")
                .Add("Node_12_26", "ファイル システム")
            End With
            With .Add("Node_13", "更新とセキュリティ").Nodes
                .Add("Node_13_0", "Windows Update")
                .Add("Node_13_1", "配信の最適化")
                .Add("Node_13_2", "Windows セキュリティ")
                .Add("Node_13_3", "バックアップ")
                .Add("Node_13_4", "トラブルシューティング")
                .Add("Node_13_5", "回復")
                .Add("Node_13_6", "ライセンス認証")
                .Add("Node_13_7", "デバイスの検索")
                .Add("Node_13_8", "開発者向け")
                .Add("Node_13_9", "Windows Insider Program")
            End With
        End With
        '
        'TreeView_2004_JP
        '
        Me.TreeView_2004_JP.Location = New System.Drawing.Point(0, 52)
        Me.TreeView_2004_JP.Name = "TreeView_2004_JP"
        Me.TreeView_2004_JP.Size = New System.Drawing.Size(384, 200)
        Me.TreeView_2004_JP.TabIndex = 2
        With Me.TreeView_2004_JP.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知とアクション")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とスリープ")
                .Add("Node_0_5", "バッテリー節約機能")
                .Add("Node_0_6", "記憶域")
                .Add("Node_0_7", "タブレット")
                .Add("Node_0_8", "マルチタスク")
                .Add("Node_0_9", "このPCへのプロジェクション")
                .Add("Node_0_10", "共有エクスペリエンス")
                .Add("Node_0_11", "クリップボード")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "バージョン情報")
            End With
            With .Add("Node_1", "デバイス").Nodes
                .Add("Node_1_0", "Bluetooth とその他のデバイス")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "マウス")
                .Add("Node_1_3", "タッチパッド")
                .Add("Node_1_4", "入力")
                .Add("Node_1_5", "ペンと Windows Ink")
                .Add("Node_1_6", "自動再生")
                .Add("Node_1_7", "USB")
            End With
            With .Add("Node_2", "電話").Nodes
                .Add("Node_2_0", "スマートフォン")
            End With
            With .Add("Node_3", "ネットワークとインターネット").Nodes
                .Add("Node_3_0", "状態")
                .Add("Node_3_1", "Wi-Fi")
                .Add("Node_3_2", "イーサネット")
                .Add("Node_3_3", "ダイヤルアップ")
                .Add("Node_3_4", "VPN")
                .Add("Node_3_5", "機内モード")
                .Add("Node_3_6", "モバイル ホットスポット")
                .Add("Node_3_7", "プロキシ")
            End With
            With .Add("Node_4", "個人用設定").Nodes
                .Add("Node_4_0", "背景")
                .Add("Node_4_1", "色")
                .Add("Node_4_2", "ロック画面")
                .Add("Node_4_3", "テーマ")
                .Add("Node_4_4", "フォント")
                .Add("Node_4_5", "スタート")
                .Add("Node_4_6", "タスク バー")
            End With
            With .Add("Node_5", "アプリ").Nodes
                .Add("Node_5_0", "アプリと機能")
                .Add("Node_5_1", "既定のアプリ")
                .Add("Node_5_2", "オフライン マップ")
                .Add("Node_5_3", "Web サイト用のアプリ")
                .Add("Node_5_4", "ビデオの再生")
                .Add("Node_5_5", "スタートアップ")
            End With
            With .Add("Node_6", "アカウント").Nodes
                .Add("Node_6_0", "ユーザーの情報")
                .Add("Node_6_1", "メールとアカウント")
                .Add("Node_6_2", "サインイン オプション")
                .Add("Node_6_3", "職場または学校にアクセスする")
                .Add("Node_6_4", "家族とその他のユーザー")
                .Add("Node_6_5", "設定の同期")
            End With
            With .Add("Node_7", "時刻と言語").Nodes
                .Add("Node_7_0", "日付と時刻")
                .Add("Node_7_1", "地域")
                .Add("Node_7_2", "言語")
                .Add("Node_7_3", "音声認識")
            End With
            With .Add("Node_8", "ゲーム").Nodes
                .Add("Node_8_0", "Xbox Game Bar")
                .Add("Node_8_1", "キャプチャ")
                .Add("Node_8_2", "ゲーム モード")
                .Add("Node_8_3", "Xbox ネットワーク")
            End With
            With .Add("Node_9", "簡単操作").Nodes
                .Add("Node_9_0", "ディスプレイ")
                .Add("Node_9_1", "マウス ポインター")
                .Add("Node_9_2", "テキスト カーソル")
                .Add("Node_9_3", "拡大鏡")
                .Add("Node_9_4", "カラー フィルター")
                .Add("Node_9_5", "ハイ コントラスト")
                .Add("Node_9_6", "ナレーター")
                .Add("Node_9_7", "オーディオ")
                .Add("Node_9_8", "字幕")
                .Add("Node_9_9", "音声認識")
                .Add("Node_9_10", "キーボード")
                .Add("Node_9_11", "マウス")
                .Add("Node_9_12", "視線制御")
            End With
            With .Add("Node_10", "検索").Nodes
                .Add("Node_10_0", "アクセス許可と履歴")
                .Add("Node_10_1", "Windows の検索")
                .Add("Node_10_2", "詳細情報")
            End With
            With .Add("Node_11", "プライバシー").Nodes
                .Add("Node_11_0", "全般")
                .Add("Node_11_1", "音声認識")
                .Add("Node_11_2", "手書き入力と入力の個人用設定")
                .Add("Node_11_3", "診断とフィードバック")
                .Add("Node_11_4", "アクティビティの履歴")
                .Add("Node_11_5", "位置情報")
                .Add("Node_11_6", "カメラ")
                .Add("Node_11_7", "マイク")
                .Add("Node_11_8", "音声によるアクティブ化")
                .Add("Node_11_9", "通知")
                .Add("Node_11_10", "アカウント情報")
                .Add("Node_11_11", "連絡先")
                .Add("Node_11_12", "カレンダー")
                .Add("Node_11_13", "電話をかける")
                .Add("Node_11_14", "通話履歴")
                .Add("Node_11_15", "メール")
                .Add("Node_11_16", "タスク")
                .Add("Node_11_17", "メッセージング")
                .Add("Node_11_18", "無線")
                .Add("Node_11_19", "他のデバイス")
                .Add("Node_11_20", "バックグラウンド アプリ")
                .Add("Node_11_21", "アプリの診断")
                .Add("Node_11_22", "ファイルの自動ダウンロード")
                .Add("Node_11_23", "ドキュメント")
                .Add("Node_11_24", "ピクチャ")
                .Add("Node_11_25", "ビデオ")
                .Add("Node_11_26", "ファイル システム")
            End With
            With .Add("Node_12", "更新とセキュリティ").Nodes
                .Add("Node_12_0", "Windows Update")
                .Add("Node_12_1", "配信の最適化")
                .Add("Node_12_2", "Windows セキュリティ")
                .Add("Node_12_3", "バックアップ")
                .Add("Node_12_4", "トラブルシューティング")
                .Add("Node_12_5", "回復")
                .Add("Node_12_6", "ライセンス認証")
                .Add("Node_12_7", "デバイスの検索")
                .Add("Node_12_8", "開発者向け")
                .Add("Node_12_9", "Windows Insider Program")
            End With
        End With
        '
        'TreeView_20H2_JP
        '
        Me.TreeView_20H2_JP.Location = New System.Drawing.Point(0, 52)
        Me.TreeView_20H2_JP.Name = "TreeView_20H2_JP"
        Me.TreeView_20H2_JP.Size = New System.Drawing.Size(384, 200)
        Me.TreeView_20H2_JP.TabIndex = 3
        With Me.TreeView_20H2_JP.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知とアクション")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とスリープ")
                .Add("Node_0_5", "バッテリー節約機能")
                .Add("Node_0_6", "記憶域")
                .Add("Node_0_7", "タブレット")
                .Add("Node_0_8", "マルチタスク")
                .Add("Node_0_9", "このPCへのプロジェクション")
                .Add("Node_0_10", "共有エクスペリエンス")
                .Add("Node_0_11", "クリップボード")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "バージョン情報")
            End With
            With .Add("Node_1", "デバイス").Nodes
                .Add("Node_1_0", "Bluetooth とその他のデバイス")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "マウス")
                .Add("Node_1_3", "タッチパッド")
                .Add("Node_1_4", "入力")
                .Add("Node_1_5", "ペンと Windows Ink")
                .Add("Node_1_6", "自動再生")
                .Add("Node_1_7", "USB")
            End With
            With .Add("Node_2", "電話").Nodes
                .Add("Node_2_0", "スマートフォン")
            End With
            With .Add("Node_3", "ネットワークとインターネット").Nodes
                .Add("Node_3_0", "状態")
                .Add("Node_3_1", "Wi-Fi")
                .Add("Node_3_2", "イーサネット")
                .Add("Node_3_3", "ダイヤルアップ")
                .Add("Node_3_4", "VPN")
                .Add("Node_3_5", "機内モード")
                .Add("Node_3_6", "モバイル ホットスポット")
                .Add("Node_3_7", "プロキシ")
            End With
            With .Add("Node_4", "個人用設定").Nodes
                .Add("Node_4_0", "背景")
                .Add("Node_4_1", "色")
                .Add("Node_4_2", "ロック画面")
                .Add("Node_4_3", "テーマ")
                .Add("Node_4_4", "フォント")
                .Add("Node_4_5", "スタート")
                .Add("Node_4_6", "タスク バー")
            End With
            With .Add("Node_5", "アプリ").Nodes
                .Add("Node_5_0", "アプリと機能")
                .Add("Node_5_1", "既定のアプリ")
                .Add("Node_5_2", "オフライン マップ")
                .Add("Node_5_3", "Web サイト用のアプリ")
                .Add("Node_5_4", "ビデオの再生")
                .Add("Node_5_5", "スタートアップ")
            End With
            With .Add("Node_6", "アカウント").Nodes
                .Add("Node_6_0", "ユーザーの情報")
                .Add("Node_6_1", "メールとアカウント")
                .Add("Node_6_2", "サインイン オプション")
                .Add("Node_6_3", "職場または学校にアクセスする")
                .Add("Node_6_4", "家族とその他のユーザー")
                .Add("Node_6_5", "設定の同期")
            End With
            With .Add("Node_7", "時刻と言語").Nodes
                .Add("Node_7_0", "日付と時刻")
                .Add("Node_7_1", "地域")
                .Add("Node_7_2", "言語")
                .Add("Node_7_3", "音声認識")
            End With
            With .Add("Node_8", "ゲーム").Nodes
                .Add("Node_8_0", "Xbox Game Bar")
                .Add("Node_8_1", "キャプチャ")
                .Add("Node_8_2", "ゲーム モード")
                .Add("Node_8_3", "Xbox ネットワーク")
            End With
            With .Add("Node_9", "簡単操作").Nodes
                .Add("Node_9_0", "ディスプレイ")
                .Add("Node_9_1", "マウス ポインター")
                .Add("Node_9_2", "テキスト カーソル")
                .Add("Node_9_3", "拡大鏡")
                .Add("Node_9_4", "カラー フィルター")
                .Add("Node_9_5", "ハイ コントラスト")
                .Add("Node_9_6", "ナレーター")
                .Add("Node_9_7", "オーディオ")
                .Add("Node_9_8", "字幕")
                .Add("Node_9_9", "音声認識")
                .Add("Node_9_10", "キーボード")
                .Add("Node_9_11", "マウス")
                .Add("Node_9_12", "視線制御")
            End With
            With .Add("Node_10", "検索").Nodes
                .Add("Node_10_0", "アクセス許可と履歴")
                .Add("Node_10_1", "Windows の検索")
                .Add("Node_10_2", "詳細情報")
            End With
            With .Add("Node_11", "プライバシー").Nodes
                .Add("Node_11_0", "全般")
                .Add("Node_11_1", "音声認識")
                .Add("Node_11_2", "手書き入力と入力の個人用設定")
                .Add("Node_11_3", "診断とフィードバック")
                .Add("Node_11_4", "アクティビティの履歴")
                .Add("Node_11_5", "位置情報")
                .Add("Node_11_6", "カメラ")
                .Add("Node_11_7", "マイク")
                .Add("Node_11_8", "音声によるアクティブ化")
                .Add("Node_11_9", "通知")
                .Add("Node_11_10", "アカウント情報")
                .Add("Node_11_11", "連絡先")
                .Add("Node_11_12", "カレンダー")
                .Add("Node_11_13", "電話をかける")
                .Add("Node_11_14", "通話履歴")
                .Add("Node_11_15", "メール")
                .Add("Node_11_16", "タスク")
                .Add("Node_11_17", "メッセージング")
                .Add("Node_11_18", "無線")
                .Add("Node_11_19", "他のデバイス")
                .Add("Node_11_20", "バックグラウンド アプリ")
                .Add("Node_11_21", "アプリの診断")
                .Add("Node_11_22", "ファイルの自動ダウンロード")
                .Add("Node_11_23", "ドキュメント")
                .Add("Node_11_24", "ピクチャ")
                .Add("Node_11_25", "ビデオ")
                .Add("Node_11_26", "ファイル システム")
            End With
            With .Add("Node_12", "更新とセキュリティ").Nodes
                .Add("Node_12_0", "Windows Update")
                .Add("Node_12_1", "配信の最適化")
                .Add("Node_12_2", "Windows セキュリティ")
                .Add("Node_12_3", "バックアップ")
                .Add("Node_12_4", "トラブルシューティング")
                .Add("Node_12_5", "回復")
                .Add("Node_12_6", "ライセンス認証")
                .Add("Node_12_7", "デバイスの検索")
                .Add("Node_12_8", "開発者向け")
                .Add("Node_12_9", "Windows Insider Program")
            End With
        End With
        '
        'TreeView_21H1_JP
        '
        Me.TreeView_21H1_JP.Location = New System.Drawing.Point(0, 52)
        Me.TreeView_21H1_JP.Name = "TreeView_21H1_JP"
        Me.TreeView_21H1_JP.Size = New System.Drawing.Size(384, 200)
        Me.TreeView_21H1_JP.TabIndex = 4
        With Me.TreeView_21H1_JP.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知とアクション")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とスリープ")
                .Add("Node_0_5", "バッテリー節約機能")
                .Add("Node_0_6", "記憶域")
                .Add("Node_0_7", "タブレット")
                .Add("Node_0_8", "マルチタスク")
                .Add("Node_0_9", "このPCへのプロジェクション")
                .Add("Node_0_10", "共有エクスペリエンス")
                .Add("Node_0_11", "クリップボード")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "バージョン情報")
            End With
            With .Add("Node_1", "デバイス").Nodes
                .Add("Node_1_0", "Bluetooth とその他のデバイス")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "マウス")
                .Add("Node_1_3", "タッチパッド")
                .Add("Node_1_4", "入力")
                .Add("Node_1_5", "ペンと Windows Ink")
                .Add("Node_1_6", "自動再生")
                .Add("Node_1_7", "USB")
            End With
            With .Add("Node_2", "電話").Nodes
                .Add("Node_2_0", "スマートフォン")
            End With
            With .Add("Node_3", "ネットワークとインターネット").Nodes
                .Add("Node_3_0", "状態")
                .Add("Node_3_1", "Wi-Fi")
                .Add("Node_3_2", "イーサネット")
                .Add("Node_3_3", "ダイヤルアップ")
                .Add("Node_3_4", "VPN")
                .Add("Node_3_5", "機内モード")
                .Add("Node_3_6", "モバイル ホットスポット")
                .Add("Node_3_7", "プロキシ")
            End With
            With .Add("Node_4", "個人用設定").Nodes
                .Add("Node_4_0", "背景")
                .Add("Node_4_1", "色")
                .Add("Node_4_2", "ロック画面")
                .Add("Node_4_3", "テーマ")
                .Add("Node_4_4", "フォント")
                .Add("Node_4_5", "スタート")
                .Add("Node_4_6", "タスク バー")
            End With
            With .Add("Node_5", "アプリ").Nodes
                .Add("Node_5_0", "アプリと機能")
                .Add("Node_5_1", "既定のアプリ")
                .Add("Node_5_2", "オフライン マップ")
                .Add("Node_5_3", "Web サイト用のアプリ")
                .Add("Node_5_4", "ビデオの再生")
                .Add("Node_5_5", "スタートアップ")
            End With
            With .Add("Node_6", "アカウント").Nodes
                .Add("Node_6_0", "ユーザーの情報")
                .Add("Node_6_1", "メールとアカウント")
                .Add("Node_6_2", "サインイン オプション")
                .Add("Node_6_3", "職場または学校にアクセスする")
                .Add("Node_6_4", "家族とその他のユーザー")
                .Add("Node_6_5", "設定の同期")
            End With
            With .Add("Node_7", "時刻と言語").Nodes
                .Add("Node_7_0", "日付と時刻")
                .Add("Node_7_1", "地域")
                .Add("Node_7_2", "言語")
                .Add("Node_7_3", "音声認識")
            End With
            With .Add("Node_8", "ゲーム").Nodes
                .Add("Node_8_0", "Xbox Game Bar")
                .Add("Node_8_1", "キャプチャ")
                .Add("Node_8_2", "ゲーム モード")
                .Add("Node_8_3", "Xbox ネットワーク")
            End With
            With .Add("Node_9", "簡単操作").Nodes
                .Add("Node_9_0", "ディスプレイ")
                .Add("Node_9_1", "マウス ポインター")
                .Add("Node_9_2", "テキスト カーソル")
                .Add("Node_9_3", "拡大鏡")
                .Add("Node_9_4", "カラー フィルター")
                .Add("Node_9_5", "ハイ コントラスト")
                .Add("Node_9_6", "ナレーター")
                .Add("Node_9_7", "オーディオ")
                .Add("Node_9_8", "字幕")
                .Add("Node_9_9", "音声認識")
                .Add("Node_9_10", "キーボード")
                .Add("Node_9_11", "マウス")
                .Add("Node_9_12", "視線制御")
            End With
            With .Add("Node_10", "検索").Nodes
                .Add("Node_10_0", "アクセス許可と履歴")
                .Add("Node_10_1", "Windows の検索")
                .Add("Node_10_2", "詳細情報")
            End With
            With .Add("Node_11", "プライバシー").Nodes
                .Add("Node_11_0", "全般")
                .Add("Node_11_1", "音声認識")
                .Add("Node_11_2", "手書き入力と入力の個人用設定")
                .Add("Node_11_3", "診断とフィードバック")
                .Add("Node_11_4", "アクティビティの履歴")
                .Add("Node_11_5", "位置情報")
                .Add("Node_11_6", "カメラ")
                .Add("Node_11_7", "マイク")
                .Add("Node_11_8", "音声によるアクティブ化")
                .Add("Node_11_9", "通知")
                .Add("Node_11_10", "アカウント情報")
                .Add("Node_11_11", "連絡先")
                .Add("Node_11_12", "カレンダー")
                .Add("Node_11_13", "電話をかける")
                .Add("Node_11_14", "通話履歴")
                .Add("Node_11_15", "メール")
                .Add("Node_11_16", "タスク")
                .Add("Node_11_17", "メッセージング")
                .Add("Node_11_18", "無線")
                .Add("Node_11_19", "他のデバイス")
                .Add("Node_11_20", "バックグラウンド アプリ")
                .Add("Node_11_21", "アプリの診断")
                .Add("Node_11_22", "ファイルの自動ダウンロード")
                .Add("Node_11_23", "ドキュメント")
                .Add("Node_11_24", "ピクチャ")
                .Add("Node_11_25", "ビデオ")
                .Add("Node_11_26", "ファイル システム")
            End With
            With .Add("Node_12", "更新とセキュリティ").Nodes
                .Add("Node_12_0", "Windows Update")
                .Add("Node_12_1", "配信の最適化")
                .Add("Node_12_2", "Windows セキュリティ")
                .Add("Node_12_3", "バックアップ")
                .Add("Node_12_4", "トラブルシューティング")
                .Add("Node_12_5", "回復")
                .Add("Node_12_6", "ライセンス認証")
                .Add("Node_12_7", "デバイスの検索")
                .Add("Node_12_8", "開発者向け")
                .Add("Node_12_9", "Windows Insider Program")
            End With
        End With
        '
        'TreeView_21H2_JP
        '
        Me.TreeView_21H2_JP.Location = New System.Drawing.Point(0, 52)
        Me.TreeView_21H2_JP.Name = "TreeView_21H2_JP"
        Me.TreeView_21H2_JP.Size = New System.Drawing.Size(384, 200)
        Me.TreeView_21H2_JP.TabIndex = 5
        With Me.TreeView_21H2_JP.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知とアクション")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とスリープ")
                .Add("Node_0_5", "バッテリー節約機能")
                .Add("Node_0_6", "記憶域")
                .Add("Node_0_7", "タブレット")
                .Add("Node_0_8", "マルチタスク")
                .Add("Node_0_9", "このPCへのプロジェクション")
                .Add("Node_0_10", "共有エクスペリエンス")
                .Add("Node_0_11", "クリップボード")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "バージョン情報")
            End With
            With .Add("Node_1", "デバイス").Nodes
                .Add("Node_1_0", "Bluetooth とその他のデバイス")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "マウス")
                .Add("Node_1_3", "タッチパッド")
                .Add("Node_1_4", "入力")
                .Add("Node_1_5", "ペンと Windows Ink")
                .Add("Node_1_6", "自動再生")
                .Add("Node_1_7", "USB")
            End With
            With .Add("Node_2", "電話").Nodes
                .Add("Node_2_0", "スマートフォン")
            End With
            With .Add("Node_3", "ネットワークとインターネット").Nodes
                .Add("Node_3_0", "状態")
                .Add("Node_3_1", "Wi-Fi")
                .Add("Node_3_2", "イーサネット")
                .Add("Node_3_3", "ダイヤルアップ")
                .Add("Node_3_4", "VPN")
                .Add("Node_3_5", "機内モード")
                .Add("Node_3_6", "モバイル ホットスポット")
                .Add("Node_3_7", "プロキシ")
            End With
            With .Add("Node_4", "個人用設定").Nodes
                .Add("Node_4_0", "背景")
                .Add("Node_4_1", "色")
                .Add("Node_4_2", "ロック画面")
                .Add("Node_4_3", "テーマ")
                .Add("Node_4_4", "フォント")
                .Add("Node_4_5", "スタート")
                .Add("Node_4_6", "タスク バー")
            End With
            With .Add("Node_5", "アプリ").Nodes
                .Add("Node_5_0", "アプリと機能")
                .Add("Node_5_1", "既定のアプリ")
                .Add("Node_5_2", "オフライン マップ")
                .Add("Node_5_3", "Web サイト用のアプリ")
                .Add("Node_5_4", "ビデオの再生")
                .Add("Node_5_5", "スタートアップ")
            End With
            With .Add("Node_6", "アカウント").Nodes
                .Add("Node_6_0", "ユーザーの情報")
                .Add("Node_6_1", "メールとアカウント")
                .Add("Node_6_2", "サインイン オプション")
                .Add("Node_6_3", "職場または学校にアクセスする")
                .Add("Node_6_4", "家族とその他のユーザー")
                .Add("Node_6_5", "設定の同期")
            End With
            With .Add("Node_7", "時刻と言語").Nodes
                .Add("Node_7_0", "日付と時刻")
                .Add("Node_7_1", "地域")
                .Add("Node_7_2", "言語")
                .Add("Node_7_3", "音声認識")
            End With
            With .Add("Node_8", "ゲーム").Nodes
                .Add("Node_8_0", "Xbox Game Bar")
                .Add("Node_8_1", "キャプチャ")
                .Add("Node_8_2", "ゲーム モード")
                .Add("Node_8_3", "Xbox ネットワーク")
            End With
            With .Add("Node_9", "簡単操作").Nodes
                .Add("Node_9_0", "ディスプレイ")
                .Add("Node_9_1", "マウス ポインター")
                .Add("Node_9_2", "テキスト カーソル")
                .Add("Node_9_3", "拡大鏡")
                .Add("Node_9_4", "カラー フィルター")
                .Add("Node_9_5", "ハイ コントラスト")
                .Add("Node_9_6", "ナレーター")
                .Add("Node_9_7", "オーディオ")
                .Add("Node_9_8", "字幕")
                .Add("Node_9_9", "音声認識")
                .Add("Node_9_10", "キーボード")
                .Add("Node_9_11", "マウス")
                .Add("Node_9_12", "視線制御")
            End With
            With .Add("Node_10", "検索").Nodes
                .Add("Node_10_0", "アクセス許可と履歴")
                .Add("Node_10_1", "Windows の検索")
                .Add("Node_10_2", "詳細情報")
            End With
            With .Add("Node_11", "プライバシー").Nodes
                .Add("Node_11_0", "全般")
                .Add("Node_11_1", "音声認識")
                .Add("Node_11_2", "手書き入力と入力の個人用設定")
                .Add("Node_11_3", "診断とフィードバック")
                .Add("Node_11_4", "アクティビティの履歴")
                .Add("Node_11_5", "位置情報")
                .Add("Node_11_6", "カメラ")
                .Add("Node_11_7", "マイク")
                .Add("Node_11_8", "音声によるアクティブ化")
                .Add("Node_11_9", "通知")
                .Add("Node_11_10", "アカウント情報")
                .Add("Node_11_11", "連絡先")
                .Add("Node_11_12", "カレンダー")
                .Add("Node_11_13", "電話をかける")
                .Add("Node_11_14", "通話履歴")
                .Add("Node_11_15", "メール")
                .Add("Node_11_16", "タスク")
                .Add("Node_11_17", "メッセージング")
                .Add("Node_11_18", "無線")
                .Add("Node_11_19", "他のデバイス")
                .Add("Node_11_20", "バックグラウンド アプリ")
                .Add("Node_11_21", "アプリの診断")
                .Add("Node_11_22", "ファイルの自動ダウンロード")
                .Add("Node_11_23", "ドキュメント")
                .Add("Node_11_24", "ピクチャ")
                .Add("Node_11_25", "ビデオ")
                .Add("Node_11_26", "ファイル システム")
            End With
            With .Add("Node_12", "更新とセキュリティ").Nodes
                .Add("Node_12_0", "Windows Update")
                .Add("Node_12_1", "配信の最適化")
                .Add("Node_12_2", "Windows セキュリティ")
                .Add("Node_12_3", "バックアップ")
                .Add("Node_12_4", "トラブルシューティング")
                .Add("Node_12_5", "回復")
                .Add("Node_12_6", "ライセンス認証")
                .Add("Node_12_7", "デバイスの検索")
                .Add("Node_12_8", "開発者向け")
                .Add("Node_12_9", "Windows Insider Program")
            End With
        End With
        '
        'TV_W11_22H2
        '
        Me.TV_W11_22H2.Location = New System.Drawing.Point(0, 52)
        Me.TV_W11_22H2.Name = "TV_W11_22H2"
        Me.TV_W11_22H2.Size = New System.Drawing.Size(384, 200)
        Me.TV_W11_22H2.TabIndex = 6
        With Me.TV_W11_22H2.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とバッテリー")
                .Add("Node_0_5", "ストレージ")
                .Add("Node_0_6", "近距離共有")
                .Add("Node_0_7", "マルチタスク")
                .Add("Node_0_8", "ライセンス認証")
                .Add("Node_0_9", "トラブルシューティング")
                .Add("Node_0_10", "回復")
                .Add("Node_0_11", "このPCへのプロジェクション")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "クリップボード")
                .Add("Node_0_14", "バージョン情報")
            End With
            With .Add("Node_1", "Bluetooth とデバイス").Nodes
                .Add("Node_1_0", "Bluetooth")
                .Add("Node_1_1", "デバイス")
                .Add("Node_1_2", "プリンターとスキャナー")
                .Add("Node_1_3", "スマートフォン連携")
                .Add("Node_1_4", "カメラ")
                .Add("Node_1_5", "マウス")
                .Add("Node_1_6", "タッチパッド")
                .Add("Node_1_7", "ペンと Windows Ink")
                .Add("Node_1_8", "自動再生")
                .Add("Node_1_9", "USB")
            End With
            With .Add("Node_2", "ネットワークとインターネット").Nodes
                .Add("Node_2_0", "Wi-Fi")
                .Add("Node_2_1", "イーサネット")
                .Add("Node_2_2", "VPN")
                .Add("Node_2_3", "モバイル ホットスポット")
                .Add("Node_2_4", "機内モード")
                .Add("Node_2_5", "プロキシ")
                .Add("Node_2_6", "ダイヤルアップ")
                .Add("Node_2_7", "ネットワークの詳細設定")
            End With
            With .Add("Node_3", "個人用設定").Nodes
                .Add("Node_3_0", "背景")
                .Add("Node_3_1", "色")
                .Add("Node_3_2", "テーマ")
                .Add("Node_3_3", "ロック画面")
                .Add("Node_3_4", "テキスト入力")
                .Add("Node_3_5", "スタート")
                .Add("Node_3_6", "タスク バー")
                .Add("Node_3_7", "フォント")
                .Add("Node_3_8", "デバイスの使用状況")
            End With
            With .Add("Node_4", "アプリ").Nodes
                .Add("Node_4_0", "インストールされているアプリ")
                .Add("Node_4_1", "アプリの詳細設定")
                .Add("Node_4_2", "既定のアプリ")
                .Add("Node_4_3", "オフライン マップ")
                .Add("Node_4_4", "オプション機能")
                .Add("Node_4_5", "Web サイト用のアプリ")
                .Add("Node_4_6", "ビデオの再生")
                .Add("Node_4_7", "スタートアップ")
            End With
            With .Add("Node_5", "アカウント").Nodes
                .Add("Node_5_0", "ユーザーの情報")
                .Add("Node_5_1", "サインイン オプション")
                .Add("Node_5_2", "メールとアカウント")
                .Add("Node_5_3", "設定の同期")
                .Add("Node_5_4", "バックアップ")
                .Add("Node_5_5", "他のユーザー")
                .Add("Node_5_6", "職場または学校にアクセスする")
                .Add("Node_5_7", "Microsoft Rewards")
                .Add("Node_5_8", "Bing 検索")
                .Add("Node_5_9", "Windows Hello")
                .Add("Node_5_10", "動的ロック")
                .Add("Node_5_11", "他のデバイスとのメッセージ")
                .Add("Node_5_12", "レジストリ エディター")
            End With
            With .Add("Node_6", "時刻と言語").Nodes
                .Add("Node_6_0", "日付と時刻")
                .Add("Node_6_1", "言語と地域")
                .Add("Node_6_2", "入力")
                .Add("Node_6_3", "音声認識")
            End With
            With .Add("Node_7", "ゲーム").Nodes
                .Add("Node_7_0", "Xbox Game Bar")
                .Add("Node_7_1", "キャプチャ")
                .Add("Node_7_2", "ゲーム モード")
            End With
            With .Add("Node_8", "アクセシビリティ").Nodes
                .Add("Node_8_0", "テキストのサイズ")
                .Add("Node_8_1", "視覚効果")
                .Add("Node_8_2", "マウス ポインターとタッチ")
                .Add("Node_8_3", "テキスト カーソル")
                .Add("Node_8_4", "拡大鏡")
                .Add("Node_8_5", "カラー フィルター")
                .Add("Node_8_6", "コントラスト テーマ")
                .Add("Node_8_7", "ナレーター")
                .Add("Node_8_8", "オーディオ")
                .Add("Node_8_9", "字幕")
                .Add("Node_8_10", "音声認識")
                .Add("Node_8_11", "キーボード")
                .Add("Node_8_12", "マウス")
                .Add("Node_8_13", "視線制御")
            End With
            With .Add("Node_9", "プライバシーとセキュリティ").Nodes
                .Add("Node_9_0", "Windows セキュリティ")
                .Add("Node_9_1", "Web ブラウザー")
                .Add("Node_9_2", "応答不可")
                .Add("Node_9_3", "全般")
                .Add("Node_9_4", "音声認識")
                .Add("Node_9_5", "パフォーマンス")
                .Add("Node_9_6", "診断とフィードバック")
                .Add("Node_9_7", "アクティビティの履歴")
                .Add("Node_9_8", "手書き入力と入力の個人用設定")
                .Add("Node_9_9", "アプリの診断")
                .Add("Node_9_10", "位置情報")
                .Add("Node_9_11", "バックグラウンド アプリ")
                .Add("Node_9_12", "マイク")
                .Add("Node_9_13", "音声によるアクティブ化")
                .Add("Node_9_14", "通知")
                .Add("Node_9_15", "アカウント情報")
                .Add("Node_9_16", "連絡先")
                .Add("Node_9_17", "カレンダー")
                .Add("Node_9_18", "電話をかける")
                .Add("Node_9_19", "通話履歴")
                .Add("Node_9_20", "メール")
                .Add("Node_9_21", "タスク")
                .Add("Node_9_22", "メッセージング")
                .Add("Node_9_23", "無線")
                .Add("Node_9_24", "他のデバイス")
                .Add("Node_9_25", "ファイル システム")
                .Add("Node_9_26", "ファイルの自動ダウンロード")
                .Add("Node_9_27", "ドキュメント")
                .Add("Node_9_28", "ダウンロード フォルダー")
                .Add("Node_9_29", "ミュージック ライブラリ")
                .Add("Node_9_30", "ピクチャ")
                .Add("Node_9_31", "ビデオ")
                .Add("Node_9_32", "TRS")
                .Add("Node_9_33", "Wi-Fi の設定")
                .Add("Node_9_34", "アプリのアクセス許可")
            End With
            With .Add("Node_10", "Windows Update").Nodes
                .Add("Node_10_0", "更新の一時停止")
                .Add("Node_10_1", "更新の履歴")
                .Add("Node_10_2", "詳細オプション")
                .Add("Node_10_3", "Windows Insider Program")
            End With
        End With
        '
        'TV_W10_22H2
        '
        Me.TV_W10_22H2.Location = New System.Drawing.Point(0, 52)
        Me.TV_W10_22H2.Name = "TV_W10_22H2"
        Me.TV_W10_22H2.Size = New System.Drawing.Size(384, 200)
        Me.TV_W10_22H2.TabIndex = 7
        With Me.TV_W10_22H2.Nodes.Add("Root", "設定").Nodes
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知とアクション")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とスリープ")
                .Add("Node_0_5", "バッテリー節約機能")
                .Add("Node_0_6", "記憶域")
                .Add("Node_0_7", "タブレット")
                .Add("Node_0_8", "マルチタスク")
                .Add("Node_0_9", "このPCへのプロジェクション")
                .Add("Node_0_10", "共有エクスペリエンス")
                .Add("Node_0_11", "クリップボード")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "バージョン情報")
            End With
            With .Add("Node_1", "デバイス").Nodes
                .Add("Node_1_0", "Bluetooth とその他のデバイス")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "マウス")
                .Add("Node_1_3", "タッチパッド")
                .Add("Node_1_4", "入力")
                .Add("Node_1_5", "ペンと Windows Ink")
                .Add("Node_1_6", "自動再生")
                .Add("Node_1_7", "USB")
            End With
            With .Add("Node_2", "電話").Nodes
                .Add("Node_2_0", "スマートフォン")
            End With
            With .Add("Node_3", "ネットワークとインターネット").Nodes
                .Add("Node_3_0", "状態")
                .Add("Node_3_1", "Wi-Fi")
                .Add("Node_3_2", "イーサネット")
                .Add("Node_3_3", "ダイヤルアップ")
                .Add("Node_3_4", "VPN")
                .Add("Node_3_5", "機内モード")
                .Add("Node_3_6", "モバイル ホットスポット")
                .Add("Node_3_7", "プロキシ")
            End With
            With .Add("Node_4", "個人用設定").Nodes
                .Add("Node_4_0", "背景")
                .Add("Node_4_1", "色")
                .Add("Node_4_2", "ロック画面")
                .Add("Node_4_3", "テーマ")
                .Add("Node_4_4", "フォント")
                .Add("Node_4_5", "スタート")
                .Add("Node_4_6", "タスク バー")
            End With
            With .Add("Node_5", "アプリ").Nodes
                .Add("Node_5_0", "アプリと機能")
                .Add("Node_5_1", "既定のアプリ")
                .Add("Node_5_2", "オフライン マップ")
                .Add("Node_5_3", "Web サイト用のアプリ")
                .Add("Node_5_4", "ビデオの再生")
                .Add("Node_5_5", "スタートアップ")
            End With
            With .Add("Node_6", "アカウント").Nodes
                .Add("Node_6_0", "ユーザーの情報")
                .Add("Node_6_1", "メールとアカウント")
                .Add("Node_6_2", "サインイン オプション")
                .Add("Node_6_3", "職場または学校にアクセスする")
                .Add("Node_6_4", "家族とその他のユーザー")
                .Add("Node_6_5", "設定の同期")
            End With
            With .Add("Node_7", "時刻と言語").Nodes
                .Add("Node_7_0", "日付と時刻")
                .Add("Node_7_1", "地域")
                .Add("Node_7_2", "言語")
                .Add("Node_7_3", "音声認識")
            End With
            With .Add("Node_8", "ゲーム").Nodes
                .Add("Node_8_0", "Xbox Game Bar")
                .Add("Node_8_1", "キャプチャ")
                .Add("Node_8_2", "ゲーム モード")
                .Add("Node_8_3", "Xbox ネットワーク")
            End With
            With .Add("Node_9", "簡単操作").Nodes
                .Add("Node_9_0", "ディスプレイ")
                .Add("Node_9_1", "マウス ポインター")
                .Add("Node_9_2", "テキスト カーソル")
                .Add("Node_9_3", "拡大鏡")
                .Add("Node_9_4", "カラー フィルター")
                .Add("Node_9_5", "ハイ コントラスト")
                .Add("Node_9_6", "ナレーター")
                .Add("Node_9_7", "オーディオ")
                .Add("Node_9_8", "字幕")
                .Add("Node_9_9", "音声認識")
                .Add("Node_9_10", "キーボード")
                .Add("Node_9_11", "マウス")
                .Add("Node_9_12", "視線制御")
            End With
            With .Add("Node_10", "検索").Nodes
                .Add("Node_10_0", "アクセス許可と履歴")
                .Add("Node_10_1", "Windows の検索")
            End With
            With .Add("Node_11", "プライバシー").Nodes
                .Add("Node_11_0", "全般")
                .Add("Node_11_1", "音声認識")
                .Add("Node_11_2", "手書き入力と入力の個人用設定")
                .Add("Node_11_3", "診断とフィードバック")
                .Add("Node_11_4", "アクティビティの履歴")
                .Add("Node_11_5", "位置情報")
                .Add("Node_11_6", "カメラ")
                .Add("Node_11_7", "マイク")
                .Add("Node_11_8", "音声によるアクティブ化")
                .Add("Node_11_9", "通知")
                .Add("Node_11_10", "アカウント情報")
                .Add("Node_11_11", "連絡先")
                .Add("Node_11_12", "カレンダー")
                .Add("Node_11_13", "電話をかける")
                .Add("Node_11_14", "通話履歴")
                .Add("Node_11_15", "メール")
                .Add("Node_11_16", "タスク")
                .Add("Node_11_17", "メッセージング")
                .Add("Node_11_18", "無線")
                .Add("Node_11_19", "他のデバイス")
                .Add("Node_11_20", "バックグラウンド アプリ")
                .Add("Node_11_21", "アプリの診断")
                .Add("Node_11_22", "ファイルの自動ダウンロード")
                .Add("Node_11_23", "ドキュメント")
                .Add("Node_11_24", "ピクチャ")
                .Add("Node_11_25", "ビデオ")
                .Add("Node_11_26", "ファイル システム")
            End With
            With .Add("Node_12", "更新とセキュリティ").Nodes
                .Add("Node_12_0", "Windows Update")
                .Add("Node_12_1", "配信の最適化")
                .Add("Node_12_2", "Windows セキュリティ")
                .Add("Node_12_3", "バックアップ")
                .Add("Node_12_4", "トラブルシューティング")
                .Add("Node_12_5", "回復")
                .Add("Node_12_6", "ライセンス認証")
                .Add("Node_12_7", "デバイスの検索")
                .Add("Node_12_8", "開発者向け")
                .Add("Node_12_9", "Windows Insider Program")
            End With
        End With
        '
        'TV_W11_23H2
        '
        Me.TV_W11_23H2.Location = New System.Drawing.Point(0, 52)
        Me.TV_W11_23H2.Name = "TV_W11_23H2"
        Me.TV_W11_23H2.Size = New System.Drawing.Size(384, 200)
        Me.TV_W11_23H2.TabIndex = 8
        With Me.TV_W11_23H2.Nodes.Add("Root", "設定").Nodes
            .Add("Node_home", "ホーム")
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とバッテリー")
                .Add("Node_0_5", "ストレージ")
                .Add("Node_0_6", "近距離共有")
                .Add("Node_0_7", "マルチタスク")
                .Add("Node_0_8", "ライセンス認証")
                .Add("Node_0_9", "トラブルシューティング")
                .Add("Node_0_10", "回復")
                .Add("Node_0_11", "このPCへのプロジェクション")
                .Add("Node_0_12", "リモート デスクトップ")
                .Add("Node_0_13", "クリップボード")
                .Add("Node_0_14", "バージョン情報")
            End With
            With .Add("Node_1", "Bluetooth とデバイス").Nodes
                .Add("Node_1_0", "Bluetooth")
                .Add("Node_1_1", "デバイス")
                .Add("Node_1_2", "プリンターとスキャナー")
                .Add("Node_1_3", "スマートフォン連携")
                .Add("Node_1_4", "カメラ")
                .Add("Node_1_5", "マウス")
                .Add("Node_1_6", "タッチパッド")
                .Add("Node_1_7", "ペンと Windows Ink")
                .Add("Node_1_8", "自動再生")
                .Add("Node_1_9", "USB")
            End With
            With .Add("Node_2", "ネットワークとインターネット").Nodes
                .Add("Node_2_0", "Wi-Fi")
                .Add("Node_2_1", "イーサネット")
                .Add("Node_2_2", "VPN")
                .Add("Node_2_3", "モバイル ホットスポット")
                .Add("Node_2_4", "機内モード")
                .Add("Node_2_5", "プロキシ")
                .Add("Node_2_6", "ダイヤルアップ")
                .Add("Node_2_7", "ネットワークの詳細設定")
            End With
            With .Add("Node_3", "個人用設定").Nodes
                .Add("Node_3_0", "背景")
                .Add("Node_3_1", "色")
                .Add("Node_3_2", "テーマ")
                .Add("Node_3_3", "ロック画面")
                .Add("Node_3_4", "テキスト入力")
                .Add("Node_3_5", "スタート")
                .Add("Node_3_6", "タスク バー")
                .Add("Node_3_7", "フォント")
                .Add("Node_3_8", "デバイスの使用状況")
            End With
            With .Add("Node_4", "アプリ").Nodes
                .Add("Node_4_0", "インストールされているアプリ")
                .Add("Node_4_1", "アプリの詳細設定")
                .Add("Node_4_2", "既定のアプリ")
                .Add("Node_4_3", "オフライン マップ")
                .Add("Node_4_4", "オプション機能")
                .Add("Node_4_5", "Web サイト用のアプリ")
                .Add("Node_4_6", "ビデオの再生")
                .Add("Node_4_7", "スタートアップ")
            End With
            With .Add("Node_5", "アカウント").Nodes
                .Add("Node_5_0", "ユーザーの情報")
                .Add("Node_5_1", "サインイン オプション")
                .Add("Node_5_2", "メールとアカウント")
                .Add("Node_5_3", "設定の同期")
                .Add("Node_5_4", "バックアップ")
                .Add("Node_5_5", "他のユーザー")
                .Add("Node_5_6", "職場または学校にアクセスする")
                .Add("Node_5_7", "Microsoft Rewards")
                .Add("Node_5_8", "Bing 検索")
                .Add("Node_5_9", "Windows Hello")
                .Add("Node_5_10", "動的ロック")
                .Add("Node_5_11", "他のデバイスとのメッセージ")
                .Add("Node_5_12", "レジストリ エディター")
            End With
            With .Add("Node_6", "時刻と言語").Nodes
                .Add("Node_6_0", "日付と時刻")
                .Add("Node_6_1", "言語と地域")
                .Add("Node_6_2", "入力")
                .Add("Node_6_3", "音声認識")
            End With
            With .Add("Node_7", "ゲーム").Nodes
                .Add("Node_7_0", "Xbox Game Bar")
                .Add("Node_7_1", "キャプチャ")
                .Add("Node_7_2", "ゲーム モード")
            End With
            With .Add("Node_8", "アクセシビリティ").Nodes
                .Add("Node_8_0", "テキストのサイズ")
                .Add("Node_8_1", "視覚効果")
                .Add("Node_8_2", "マウス ポインターとタッチ")
                .Add("Node_8_3", "テキスト カーソル")
                .Add("Node_8_4", "拡大鏡")
                .Add("Node_8_5", "カラー フィルター")
                .Add("Node_8_6", "コントラスト テーマ")
                .Add("Node_8_7", "ナレーター")
                .Add("Node_8_8", "オーディオ")
                .Add("Node_8_9", "字幕")
                .Add("Node_8_10", "音声認識")
                .Add("Node_8_11", "キーボード")
                .Add("Node_8_12", "マウス")
                .Add("Node_8_13", "視線制御")
            End With
            With .Add("Node_9", "プライバシーとセキュリティ").Nodes
                .Add("Node_9_0", "Windows セキュリティ")
                .Add("Node_9_1", "Web ブラウザー")
                .Add("Node_9_2", "応答不可")
                .Add("Node_9_3", "全般")
                .Add("Node_9_4", "音声認識")
                .Add("Node_9_5", "パフォーマンス")
                .Add("Node_9_6", "診断とフィードバック")
                .Add("Node_9_7", "アクティビティの履歴")
                .Add("Node_9_8", "手書き入力と入力の個人用設定")
                .Add("Node_9_9", "アプリの診断")
                .Add("Node_9_10", "位置情報")
                .Add("Node_9_11", "バックグラウンド アプリ")
                .Add("Node_9_12", "マイク")
                .Add("Node_9_13", "音声によるアクティブ化")
                .Add("Node_9_14", "通知")
                .Add("Node_9_15", "アカウント情報")
                .Add("Node_9_16", "連絡先")
                .Add("Node_9_17", "カレンダー")
                .Add("Node_9_18", "電話をかける")
                .Add("Node_9_19", "通話履歴")
                .Add("Node_9_20", "メール")
                .Add("Node_9_21", "タスク")
                .Add("Node_9_22", "メッセージング")
                .Add("Node_9_23", "無線")
                .Add("Node_9_24", "他のデバイス")
                .Add("Node_9_25", "ファイル システム")
                .Add("Node_9_26", "ファイルの自動ダウンロード")
                .Add("Node_9_27", "ドキュメント")
                .Add("Node_9_28", "ダウンロード フォルダー")
                .Add("Node_9_29", "ミュージック ライブラリ")
                .Add("Node_9_30", "ピクチャ")
                .Add("Node_9_31", "ビデオ")
                .Add("Node_9_32", "TRS")
                .Add("Node_9_33", "Wi-Fi の設定")
                .Add("Node_9_34", "アプリのアクセス許可")
            End With
            With .Add("Node_10", "Windows Update").Nodes
                .Add("Node_10_0", "更新の一時停止")
                .Add("Node_10_1", "更新の履歴")
                .Add("Node_10_2", "詳細オプション")
                .Add("Node_10_3", "Windows Insider Program")
            End With
        End With
        '
        'TV_W11_24H2
        '
        Me.TV_W11_24H2.Location = New System.Drawing.Point(0, 52)
        Me.TV_W11_24H2.Name = "TV_W11_24H2"
        Me.TV_W11_24H2.Size = New System.Drawing.Size(384, 200)
        Me.TV_W11_24H2.TabIndex = 9
        With Me.TV_W11_24H2.Nodes.Add("Root", "設定").Nodes
            .Add("Node_home", "ホーム")
            With .Add("Node_0", "システム").Nodes
                .Add("Node_0_0", "ディスプレイ")
                .Add("Node_0_1", "サウンド")
                .Add("Node_0_2", "通知")
                .Add("Node_0_3", "集中モード")
                .Add("Node_0_4", "電源とバッテリー")
                .Add("Node_0_5", "ストレージ")
                .Add("Node_0_6", "近距離共有")
                .Add("Node_0_7", "マルチタスク")
                .Add("Node_0_8", "開発者向け")
                .Add("Node_0_9", "ライセンス認証")
                .Add("Node_0_10", "トラブルシューティング")
                .Add("Node_0_11", "回復")
                .Add("Node_0_12", "このPCへのプロジェクション")
                .Add("Node_0_13", "リモート デスクトップ")
                .Add("Node_0_14", "クリップボード")
                .Add("Node_0_15", "システム コンポーネント")
                .Add("Node_0_16", "AI コンポーネント")
                .Add("Node_0_17", "オプション機能")
                .Add("Node_0_18", "バージョン情報")
            End With
            With .Add("Node_1", "Bluetooth とデバイス").Nodes
                .Add("Node_1_0", "Bluetooth")
                .Add("Node_1_1", "プリンターとスキャナー")
                .Add("Node_1_2", "モバイル デバイス")
                .Add("Node_1_3", "カメラ")
                .Add("Node_1_4", "マウス")
                .Add("Node_1_5", "タッチパッド")
                .Add("Node_1_6", "ペンと Windows Ink")
                .Add("Node_1_7", "自動再生")
                .Add("Node_1_8", "USB")
            End With
            With .Add("Node_2", "ネットワークとインターネット").Nodes
                .Add("Node_2_0", "Wi-Fi")
                .Add("Node_2_1", "イーサネット")
                .Add("Node_2_2", "VPN")
                .Add("Node_2_3", "モバイル ホットスポット")
                .Add("Node_2_4", "機内モード")
                .Add("Node_2_5", "プロキシ")
                .Add("Node_2_6", "ダイヤルアップ")
                .Add("Node_2_7", "ネットワークの詳細設定")
            End With
            With .Add("Node_3", "個人用設定").Nodes
                .Add("Node_3_0", "背景")
                .Add("Node_3_1", "色")
                .Add("Node_3_2", "テーマ")
                .Add("Node_3_3", "動的ライティング")
                .Add("Node_3_4", "ロック画面")
                .Add("Node_3_5", "テキスト入力")
                .Add("Node_3_6", "スタート")
                .Add("Node_3_7", "タスク バー")
                .Add("Node_3_8", "フォント")
                .Add("Node_3_9", "デバイスの使用状況")
            End With
            With .Add("Node_4", "アプリ").Nodes
                .Add("Node_4_0", "インストールされているアプリ")
                .Add("Node_4_1", "アプリの詳細設定")
                .Add("Node_4_2", "既定のアプリ")
                .Add("Node_4_3", "アクション")
                .Add("Node_4_4", "オフライン マップ")
                .Add("Node_4_5", "Web サイト用のアプリ")
                .Add("Node_4_6", "ビデオの再生")
                .Add("Node_4_7", "スタートアップ")
                .Add("Node_4_8", "再開")
            End With
            With .Add("Node_5", "アカウント").Nodes
                .Add("Node_5_0", "ユーザーの情報")
                .Add("Node_5_1", "サインイン オプション")
                .Add("Node_5_2", "リンクされたデバイス")
                .Add("Node_5_3", "メールとアカウント")
                .Add("Node_5_4", "家族")
                .Add("Node_5_5", "バックアップ")
                .Add("Node_5_6", "他のユーザー")
                .Add("Node_5_7", "職場または学校にアクセスする")
                .Add("Node_5_8", "パスキー")
                .Add("Node_5_9", "Microsoft アカウント")
                .Add("Node_5_10", "サブスクリプション")
                .Add("Node_5_11", "OneDrive")
                .Add("Node_5_12", "Microsoft Rewards")
                .Add("Node_5_13", "Xbox")
                .Add("Node_5_14", "Windows 365")
            End With
            With .Add("Node_6", "時刻と言語").Nodes
                .Add("Node_6_0", "日付と時刻")
                .Add("Node_6_1", "言語と地域")
                .Add("Node_6_2", "入力")
                .Add("Node_6_3", "音声認識")
            End With
            With .Add("Node_7", "ゲーム").Nodes
                .Add("Node_7_0", "Xbox Game Bar")
                .Add("Node_7_1", "キャプチャ")
                .Add("Node_7_2", "ゲーム モード")
            End With
            With .Add("Node_8", "アクセシビリティ").Nodes
                .Add("Node_8_0", "ディスプレイ")
                .Add("Node_8_1", "視覚効果")
                .Add("Node_8_2", "マウス ポインターとタッチ")
                .Add("Node_8_3", "テキスト カーソル")
                .Add("Node_8_4", "拡大鏡")
                .Add("Node_8_5", "カラー フィルター")
                .Add("Node_8_6", "コントラスト テーマ")
                .Add("Node_8_7", "ナレーター")
                .Add("Node_8_8", "オーディオ")
                .Add("Node_8_9", "補聴器")
                .Add("Node_8_10", "字幕")
                .Add("Node_8_11", "音声認識")
                .Add("Node_8_12", "キーボード")
                .Add("Node_8_13", "マウス")
                .Add("Node_8_14", "視線制御")
            End With
            With .Add("Node_9", "プライバシーとセキュリティ").Nodes
                .Add("Node_9_0", "Windows セキュリティ")
                .Add("Node_9_1", "デバイスの検索")
                .Add("Node_9_2", "全般")
                .Add("Node_9_3", "音声認識")
                .Add("Node_9_4", "手書き入力と入力の個人用設定")
                .Add("Node_9_5", "診断とフィードバック")
                .Add("Node_9_6", "検索アクセス許可")
                .Add("Node_9_7", "位置情報")
                .Add("Node_9_8", "カメラ")
                .Add("Node_9_9", "マイク")
                .Add("Node_9_10", "音声によるアクティブ化")
                .Add("Node_9_11", "通知")
                .Add("Node_9_12", "アカウント情報")
                .Add("Node_9_13", "連絡先")
                .Add("Node_9_14", "カレンダー")
                .Add("Node_9_15", "電話をかける")
                .Add("Node_9_16", "通話履歴")
                .Add("Node_9_17", "メール")
                .Add("Node_9_18", "タスク")
                .Add("Node_9_19", "メッセージング")
                .Add("Node_9_20", "無線")
                .Add("Node_9_21", "他のデバイス")
                .Add("Node_9_22", "アプリの診断")
                .Add("Node_9_23", "ファイルの自動ダウンロード")
                .Add("Node_9_24", "ドキュメント")
                .Add("Node_9_25", "ダウンロード フォルダー")
                .Add("Node_9_26", "ミュージック ライブラリ")
                .Add("Node_9_27", "ピクチャ")
                .Add("Node_9_28", "ビデオ")
                .Add("Node_9_29", "ファイル システム")
                .Add("Node_9_30", "スクリーンショットの境界線")
                .Add("Node_9_31", "テキストと画像の生成")
                .Add("Node_9_32", "アプリのアクセス許可")
            End With
            With .Add("Node_10", "Windows Update").Nodes
                .Add("Node_10_0", "更新の履歴")
                .Add("Node_10_1", "詳細オプション")
                .Add("Node_10_2", "Windows Insider Program")
            End With
        End With

        '
        'frm_Main
        '
        Me.ClientSize = New System.Drawing.Size(384, 261)
        Me.Controls.Add(Me.pct_Flag)
        Me.Controls.Add(Me.lbl_Bottom)
        Me.Controls.Add(Me.TreeView_1903_JP)
        Me.Controls.Add(Me.TreeView_1909_JP)
        Me.Controls.Add(Me.TreeView_2004_JP)
        Me.Controls.Add(Me.TreeView_20H2_JP)
        Me.Controls.Add(Me.TreeView_21H1_JP)
        Me.Controls.Add(Me.TreeView_21H2_JP)
        Me.Controls.Add(Me.TV_W11_22H2)
        Me.Controls.Add(Me.TV_W10_22H2)
        Me.Controls.Add(Me.TV_W11_23H2)
        Me.Controls.Add(Me.TV_W11_24H2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_Main"
        Me.Text = "tvSettings"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pct_Flag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
