' Chooses Japanese or English display from the current UI culture, then writes Japanese text into
' the main form, the donation form, the transfer-details form and the mail form.
' prc_Get_Disp_Language only records the choice and sets MyAppName. The three prc_Display_Japanese
' routines do the text replacement and are called separately, each reaching its form through the
' form's name. Nothing here sets English text.
Option Strict On
Imports System.Diagnostics.Debug

Public Class cls_Language : Inherits frm_Main
    ''' <summary>
    ''' Holds "JP" or "US" once prc_Get_Disp_Language has run, and is Nothing before that.
    ''' </summary>
    Public Disp_Language As String
    ''' <summary>
    ''' Within this class the three message strings are assigned only by prc_Display_Japanese_Main.
    ''' </summary>
    Public msg_Open_Settings As String
    Public msg_Not_10 As String
    Public msg_PreviewBuild As String

    Public Sub New()
        MyBase.New
    End Sub
    '-------------------------------------------------------------------------------
    '   表示する言語を取得
    '-------------------------------------------------------------------------------
    Public Sub prc_Get_Disp_Language()
        Dim cultureName As String = Threading.Thread.CurrentThread.CurrentUICulture.ToString
        ' The name is compared in lower case, so "ja-JP" becomes "ja-jp" and selects JP; any other
        ' culture, including neutral "ja" or "en-US", falls to US.
        If cultureName.ToLower = "ja-jp" Then
            Disp_Language = "JP"
            frm_Main.MyAppName = "設定 一直線"
        Else
            Disp_Language = "US"
            frm_Main.MyAppName = "tvSettings"
        End If
        ' Debug.WriteLine is compiled only into debug builds, so this trace does nothing in a
        ' release build.
        WriteLine("Disp_Language = " & Disp_Language)
    End Sub
    '-------------------------------------------------------------------------------
    '   frm_Main のメッセージを日本語化
    '-------------------------------------------------------------------------------
    Public Sub prc_Display_Japanese_Main()

        '------------------------------------------------------------
        'frm_Main
        '------------------------------------------------------------
        With frm_Main
#Disable Warning IDE1006   ' 大文字と小文字を区別
            ' This overwrites the name set in prc_Get_Disp_Language, so whichever of the two runs
            ' last decides the shown name.
            .MyAppName = "設定一直線"
#Enable Warning IDE1006   ' 大文字と小文字を区別
            .pct_Flag.BackgroundImage = My.Resources.Flag_Japan
#Disable Warning IDE1006   ' 大文字と小文字を区別
            .Menu_Node.Text = "ノード (&N) "
#Enable Warning IDE1006   ' 大文字と小文字を区別
            .Node_Expande_All.Text = "すべてを展開 (&E)"
            .Node_Expand_Parent.Text = "親だけを展開 (&P)"
            .Node_Collapse_All.Text = "すべてを折りたたみ (&C)"
            .Menu_CoffeeWare.Text = "寄付 (&D)"
        End With
        '------------------------------------------------------------
        '   メッセージ関連
        '------------------------------------------------------------
#Disable Warning IDE1006   ' 大文字と小文字を区別
        msg_Open_Settings = "ダブルクリックで「設定」の当該ページを開きます"
#Enable Warning IDE1006   ' 大文字と小文字を区別
        msg_Not_10 = "このソフトは Windows 10 専用のユーティリティです。" & vbCrLf &
                      "Windows 10 以外では動作しません。"
        msg_PreviewBuild = "プレビュー版の Windows をお使いのようです。" & vbCrLf &
                            "「設定」の内容が RTM 版と異なる場合があります。" & vbCrLf &
                            "それを承知でお使いください。"
    End Sub
    Public Sub prc_Display_Japanese_CoffeeWare()
        With frm_CoffeeWare
            .lbl_Select.Text = "寄付金額をお選びください"
            ' The literal spans several source lines, so its line breaks and full-width leading
            ' spaces become part of the label text.
            .lbl_Description.Text =
"　　本ソフトウェアは、北窓舎が開発・公開しているフリーウェアです。
　　どなたでも無料でお使いいただけます。

　　とはいえ、ソフトウェア開発にはそれなりに工数がかかります。
　　そこで、本ソフトを 「コーヒー ウェア」と名づけて、
　　皆さまからのご寄付をお願いすることにしました。

　　このソフトを気に入っていただき、開発者の労をねぎらおうとのお気持ちがあれば、
　　コーヒー１杯分（あるいはもう少し）のご寄付をお願いいたします。

　　皆さまのご支援・ご協力に感謝いたします。　　　　　　　　prilavo：galnelio"


            ' Clearing first keeps the list at exactly three entries if this routine runs more
            ' than once.
            .lbx_Donate_List.Items.Clear()
            .lbx_Donate_List.Items.Add("    500円  -  コーヒー１杯")
            .lbx_Donate_List.Items.Add("  1,000円  -  コーヒー２杯")
            .lbx_Donate_List.Items.Add("  1,500円  -  コーヒーとケーキ")
            .btn_Display_Bank.Text = "　　振込先 表示"
        End With
        ' Each _A label carries a field caption and the matching _B label carries its value.
        With frm_BankInfo
#Disable Warning IDE1006   ' 大文字と小文字を区別
            .Text = "コーヒーウェアのご案内"
            .lbl_Thanks_Heading.Text = "　　「コーヒーウェア」の趣旨にご賛同いただき、誠にありがとうございます。　コーヒー代（寄付金）の振り込み先は、下記のとおりです。"
            .grp_Donate_Fee.Text = "　お選びいただいた寄付金額"
            .lbl_Donate_Fee.Text = "寄付金額"
            .grp_BankInfo.Text = "　ゆうちょ銀行（普通預金）"
            .lbl_Header_Left.Text = "ゆうちょ銀行から振込"
            .lbl_Header_L1_A.Text = "記号："
            .lbl_Header_L1_B.Text = "10000"
            .lbl_Header_L2_A.Text = "番号："
            .lbl_Header_L2_B.Text = "12345671"
            .lbl_Header_L3_A.Text = "名義："
            .lbl_Header_L3_B.Text = "lansaren　telmetec"
            .lbl_Header_Right.Text = "他行から振込"
            .lbl_Header_R1_A.Text = "店名："
            .lbl_Header_R1_B.Text = "〇〇八（ゼロゼロハチ）"
            .lbl_Header_R2_A.Text = "店番："
            .lbl_Header_R2_B.Text = "008"
            .lbl_Header_R3_A.Text = "口座："
            .lbl_Header_R3_B.Text = "1234567"
            .lbl_Header_R4_A.Text = "名義："
            .lbl_Header_R4_B.Text = "lansaren　telmetec"
            .grp_Mail.Text = "お礼メールの宛先"
            .lbl_Mail.Text = "お礼のメールをお送りいたします。" & vbCrLf &
                             "お名前とメールアドレスをお知らせください。"
            .lbl_Name.Text = "お名前"
            .lbl_NameSuffix.Text = "様"
            .lbl_Address.Text = "メールアドレス"
            .lbl_Comment.Text = "作者へのコメント"
            .btn_Submit.Text = "送信"
#Enable Warning IDE1006   ' 大文字と小文字を区別
        End With
    End Sub

    Public Sub prc_Display_Japanese_SendMail()

#Disable Warning IDE1006   ' 大文字と小文字を区別
        With frm_SendMail
            .Text = "北窓舎への連絡"
            .lbl_Msg_Header.Text = "お問い合わせ・ご要望は、本ソフトウェアの作者（prilavo）にメールでご連絡ください。" & vbCrLf &
                "お名前・メールアドレス・内容を入力し、［送信］ボタンをクリックしてください。"
            .lbl_UserName.Text = "お名前"
            .lbl_様.Text = "様"
            .lbl_address_1.Text = "メールアドレス"
            .lbl_Confirm.Text = "確認（再入力）"
            .lbl_Memo.Text = "内容"
            .lbl_Msg_Wait.Text = "メールを送信中です。10秒ほどお待ちください。"
            .btn_Submit.Text = "送信"
            .lbl_Msg_Bottom.Text = "【個人情報保護】" & vbCrLf &
                "お送り頂いた情報は、本ソフトウェアの品質向上を目的として使用いたします。" & vbCrLf &
                "それ以外の目的では使用いたしません。" & vbCrLf &
                "また、情報を第三者に渡すこともありません。　（prilavo）"
        End With
#Enable Warning IDE1006   ' 大文字と小文字を区別

    End Sub

End Class
