' Collects a donor's name, e-mail address (typed as a local part and a domain in two boxes) and a
' comment, checks the address, and sends a notice by SMTP. On load, the form copies the donation
' choice from frm_CoffeeWare into a label and pictures. Submit runs prc_Input_Check, which builds
' mailAddress and calls fnc_IsValidEmail; the result comes back through the shared is_Error_Exist
' flag. After the user confirms, prc_Send_Mail sends from and to the author's address, with the
' donor as Reply-To and CC, and then both forms close.
Imports System.Globalization
Imports System.Net.Mail
Imports System.Text.RegularExpressions

Public Class frm_BankInfo
    ''' <summary>
    ''' Set by prc_Input_Check and used by prc_Send_Mail as both Reply-To and CC.
    ''' </summary>
    Dim mailAddress As String
    ''' <summary>
    ''' Set by prc_Input_Check, cleared at the start of fnc_IsValidEmail and set by fnc_DomainMapper
    ''' when the domain cannot be converted; btn_Submit_Click reads it to decide whether to stop.
    ''' </summary>
    Dim is_Error_Exist As Boolean = False

    Private Sub frm_BankInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lbl_Msg.Text = ""
        lbl_Donate_Fee.Text = frm_CoffeeWare.lbx_Donate_List.Text
        btn_Submit.Enabled = False

        ' Index 0 shows one picture; 1 and 2 also show the second picture with the coffee or cake
        ' image. Any other index, including -1 when nothing is selected, leaves the designer's
        ' visibility unchanged.
        Select Case frm_CoffeeWare.lbx_Donate_List.SelectedIndex
            Case 0
                pct_Coffee.Visible = True
                pct_Coffee_Cake.Visible = False
            Case 1
                pct_Coffee.Visible = True
                pct_Coffee_Cake.Visible = True
                pct_Coffee_Cake.BackgroundImage = My.Resources.pct_Coffee
            Case 2
                pct_Coffee.Visible = True
                pct_Coffee_Cake.Visible = True
                pct_Coffee_Cake.BackgroundImage = My.Resources.pct_Cake
        End Select
    End Sub

    Private Sub txt_Address_2_TextChanged(sender As Object, e As EventArgs) Handles txt_Address_2.TextChanged

        ' Only the domain box gates the button; the name and local part are checked later, on
        ' submit.
        If txt_Address_2.Text.Length > 0 Then
            btn_Submit.Enabled = True
            btn_Submit.BackColor = Color.PaleTurquoise
        Else
            btn_Submit.Enabled = False
            btn_Submit.BackColor = Color.Peru
        End If
    End Sub

    Private Sub btn_Submit_Click(sender As Object, e As EventArgs) Handles btn_Submit.Click

        ' Must run first, because it sets both is_Error_Exist and mailAddress, which the steps
        ' below read.
        prc_Input_Check()

        If is_Error_Exist = True Then
            Exit Sub
        End If

        If MessageBox.Show("内容をご確認ください。" + Chr(13) + Chr(13) + "お名前：　" + txt_Name.Text + "  様" + Chr(13) _
                             + "アドレス：　" + mailAddress + Chr(13) + Chr(13) + "この内容で送信しますか？", _
                           "内容確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            lbl_Msg.Text = "メールを送信中です。10秒ほどお待ちください。"
            lbl_Msg.Visible = True
            ' Forces the label to paint before the synchronous send blocks the UI thread, which
            ' can last up to the 15-second timeout.
            Me.Refresh()
            prc_Send_Mail()
            ' Runs whether or not the send succeeded, because prc_Send_Mail catches its own
            ' exceptions.
            Me.Close()
            frm_CoffeeWare.Close()
        End If


    End Sub
    Private Sub prc_Input_Check()

        ' Requires a name of at least 1 character and a local part of at least 3 characters;
        ' otherwise focus returns to the name box.
        If txt_Name.Text.Length < 1 OrElse txt_Address_1.Text.Length < 3 Then
            MessageBox.Show("未入力、または文字が少なすぎる項目があります。" + Chr(13) + "入力内容を見直してください。")
            is_Error_Exist = True
            txt_Name.Select()
        Else
            mailAddress = txt_Address_1.Text.Replace(" ", "") + "@" + txt_Address_2.Text.Replace(" ", "")
            If Not fnc_IsValidEmail(mailAddress) Then
                MessageBox.Show("有効なメールアドレスではありません。" + Chr(13) + "入力された内容を見直してください。")
                is_Error_Exist = True
                txt_Address_1.Select()
            Else
                is_Error_Exist = False
            End If
        End If
    End Sub
    Private Sub prc_Send_Mail()

        Dim mail As New System.Net.Mail.MailMessage()
        Dim client As New System.Net.Mail.SmtpClient()

        ' 表示名を設定する
        Dim dspName As String
        ' This fallback name is used both as the From display name and in the subject.
        If txt_Name.Text.Length = 0 Then
            dspName = "コーヒーウェア 賛助者"
        Else
            dspName = txt_Name.Text
        End If

        With mail

            ' 送信元
            '送信元アドレスとSMTPホスト上のメールアカウントは異なっていても問題ないが、
            '送信元のドメインはSMTPホストが認めるドメインでないとエラーになる。
            '例えば、SMTPホストが example.comドメインを認めればfrom@example.comで送信出来るが、
            'sample.comドメインを認めなければfrom@sample.comでは送信は出来ない。
            'そのため送信元は作者のドメインのアドレスとし、賛助者のアドレスは返信先と CC にする。
            .From = New MailAddress("from_user@author.example", dspName)
            ' Replies go to the donor, since From must stay on a domain the SMTP host accepts.
            .ReplyToList.Add(mailAddress)

            ' 宛先に To を設定する
            .To.Add("from_user@author.example")
            '送信者をCCに設定する
            .CC.Add(mailAddress)
            ' 優先度を設定します
            .Priority = MailPriority.High
            'テキスト形式の場合
            .IsBodyHtml = False

            ' 件名に文字列を設定する
            .Subject = "【 コーヒーウェア 】 " + Format(Now, "yyyy-MM-dd") + " ： " + dspName + " 様"

            ' 本文に文字列を設定する
            .Body = "【 コーヒーウェア：賛助者のアドレス通知】" + Chr(13) _
                + "----------------------------------------" + Chr(13) _
                + "アドレス：" + mailAddress + Chr(13) _
                + "（お礼メールの宛先は上記のメールアドレスです）" + Chr(13) + Chr(13) _
                + "【コメント】" + Chr(13) + txt_Comment.Text

        End With

        With client
            .Host = "mail.author.example"
            .Port = 587
            .EnableSsl = True
            .DeliveryMethod = SmtpDeliveryMethod.Network
            .UseDefaultCredentials = False
            .Credentials = New System.Net.NetworkCredential(
                            "SMTP_ACCOUNT_PLACEHOLDER",                                  'アカウント
                            "SMTP_PASSWORD_PLACEHOLDER")                                 'パスワード

            ' The value is in milliseconds.
            .Timeout = 15000  'タイムアウトは15秒
        End With

        'try catch で例外処理をする

        Try
            ' Sends synchronously; on failure the exception text is shown, followed by a fallback
            ' contact message.
            client.Send(mail)
            MessageBox.Show("サンプル工房にメールを送信しました。" + Chr(13) + _
                             "ユーザー様にも CC でメールが届きます。" + Chr(13) + Chr(13) + _
                             "お知らせいただき、ありがとうございました。")
        Catch ex As Exception
            MessageBox.Show("［frm_Bank_Info］［送信］" + ex.Message)
            MessageBox.Show("メールが送信できませんでした。" & Chr(13) & _
                            "お手数ですが、次のアドレス宛にご連絡ください。" & Chr(13) & _
                            "from_user@author.example")
        Finally
            ' Clears the label and disposes the message and client whether or not the send
            ' succeeded.
            lbl_Msg.Text = ""
            mail.Dispose()
            client.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Validates in two stages: it first converts the domain to its ASCII (IDN) form, then matches
    ''' the whole address against a pattern. It returns False for null or empty input, on either
    ''' regex timeout, or when the domain mapper flags the domain.
    ''' </summary>
    Function fnc_IsValidEmail(strIn As String) As Boolean

        ' Cleared before Replace so that an earlier flag does not fail this call; fnc_DomainMapper
        ' may set it again.
        is_Error_Exist = False

        ' Return true if strIn is in valid e-mail format.
        If String.IsNullOrEmpty(strIn) Then
            Return False
        End If

        ' Use IdnMapping class to convert Unicode domain names.
        Try
            strIn = Regex.Replace(strIn,
                                  "(@)(.+)$",
                                  AddressOf fnc_DomainMapper,
                                  RegexOptions.None,
                                  TimeSpan.FromMilliseconds(200))
        Catch e As RegexMatchTimeoutException
            Return False
        End Try

        ' Terminates if it has invalid domain names.
        If is_Error_Exist Then
            Return False
        End If

        ' Return true if strIn is in valid e-mail format.
        Try
            ' The local part is either a quoted string, or it starts and ends with a letter or
            ' digit, allows the listed symbols and has no two dots in a row. The domain is either
            ' four dotted numbers in brackets or dotted labels ending in a 2–17 character
            ' alphanumeric top-level label. Matching ignores case.
            Return Regex.IsMatch(strIn,
                                 "^(?("")(""[^""]+?""@)|(([0-9a-z]((\.(?!\.))|[-!#\$%&'\*\+/=\?\^`\{\}\|~\w])*)(?<=[0-9a-z])@))" +
                                 "(?(\[)(\[(\d{1,3}\.){3}\d{1,3}\])|(([0-9a-z][-\w]*[0-9a-z]*\.)+[a-z0-9]{2,17}))$",
                                 RegexOptions.IgnoreCase,
                                 TimeSpan.FromMilliseconds(250))
        Catch e As RegexMatchTimeoutException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Group 1 is "@" and group 2 is the domain. If GetAscii throws ArgumentException, the domain
    ''' is returned unchanged and is_Error_Exist is set, so the caller rejects the address.
    ''' </summary>
    Private Function fnc_DomainMapper(match As Match) As String

        Dim idn As New System.Globalization.IdnMapping()

        ' IdnMappingクラスを使うとIDNをデコード・エンコードできます。
        Dim domainName As String = match.Groups(2).Value
        Try
            domainName = idn.GetAscii(domainName)    'ドメイン名をASCII文字列に変換
        Catch ex As ArgumentException
            is_Error_Exist = True
        End Try

        Return match.Groups(1).Value + domainName

    End Function

    ''' <summary>
    ''' Gives the button a hover colour; MouseLeave restores the enabled colour.
    ''' </summary>
    Private Sub btn_Submit_MouseEnter(sender As Object, e As EventArgs) Handles btn_Submit.MouseEnter
        btn_Submit.BackColor = Color.Yellow
    End Sub

    Private Sub btn_Submit_MouseLeave(sender As Object, e As EventArgs) Handles btn_Submit.MouseLeave
        btn_Submit.BackColor = Color.PaleTurquoise
    End Sub
End Class
