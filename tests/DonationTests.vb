Imports tvSettings
Imports App = tvSettings.My

''' <summary>
''' The donation window, the bank details it opens and the rules of the thank-you mail form. The mail
''' test sends to the mail stand-in that the README's test command starts, and answers its own
''' message boxes; no other test shows one.
''' </summary>
Public Class DonationTests

    <Fact>
    Sub ThirdAmount_ShowBank_OpensTheBankDetailsWithThatAmountAndTheCake()
        Dim f = LoadMain("11-24H2")
        Dim coffee = App.MyProject.Forms.frm_CoffeeWare
        Try
            f.Menu_CoffeeWare.PerformClick()
            Assert.Equal(3, coffee.lbx_Donate_List.Items.Count)
            coffee.lbx_Donate_List.SelectedIndex = 2
            coffee.btn_Display_Bank.PerformClick()
            Dim bank = App.MyProject.Forms.frm_BankInfo
            Assert.True(bank.Visible)
            Assert.Equal("  1,500円  -  コーヒーとケーキ", bank.lbl_Donate_Fee.Text)
            Assert.True(bank.pct_Coffee_Cake.Visible)
        Finally
            coffee.Close()
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub Submit_MailsTheDonorsAddressToTheAuthor()
        Dim folder = Environment.GetEnvironmentVariable("MAIL_STAND_IN_FOLDER")
        For Each old In IO.Directory.GetFiles(folder, "*.eml")
            IO.File.Delete(old)
        Next
        Dim f = LoadMain("11-24H2")
        ' Answers each message box as a user does with Enter: Yes to the confirmation, OK to the result.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(b) b.GetType().Name = "MessageBoxForm" AndAlso b.Visible).ToList()
                                        box.AcceptButton.PerformClick()
                                    Next
                                End Sub
        Try
            f.Menu_CoffeeWare.PerformClick()
            Dim coffee = App.MyProject.Forms.frm_CoffeeWare
            coffee.lbx_Donate_List.SelectedIndex = 0
            coffee.btn_Display_Bank.PerformClick()
            Dim bank = App.MyProject.Forms.frm_BankInfo
            bank.txt_Name.Text = "Yamada"
            bank.txt_Address_1.Text = "donor"
            bank.txt_Address_2.Text = "example.com"
            bank.txt_Comment.Text = "Thank you"
            answer.Start()
            bank.btn_Submit.PerformClick()
            Dim mail = IO.File.ReadAllText(IO.Directory.GetFiles(folder, "*.eml").Single())
            Assert.Matches("(?m)^To: from_user@author\.example\r?$", mail)
            ' The host takes only senders of its own domain: the donor's address is the one to reply to.
            Assert.Matches("(?m)^From: ""Yamada"" <from_user@author\.example>\r?$", mail)
            Assert.Matches("(?m)^Reply-To: donor@example\.com\r?$", mail)
            Assert.Matches("(?m)^Cc: donor@example\.com\r?$", mail)
            Assert.Matches("(?m)^Subject: .*Yamada", mail)
        Finally
            answer.Dispose()
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub Submit_IsEnabledOnlyWhileTheAddressAfterTheAtHasText()
        Using bank As New frm_BankInfo
            bank.Show()
            Assert.False(bank.btn_Submit.Enabled)
            bank.txt_Address_2.Text = "example.jp"
            Assert.True(bank.btn_Submit.Enabled)
            bank.txt_Address_2.Text = ""
            Assert.False(bank.btn_Submit.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData("donor@example.com", True)>
    <InlineData("donor@例え.jp", True)>
    <InlineData("donor..name@example.com", False)>
    <InlineData("donor@example", False)>
    <InlineData("", False)>
    Sub IsValidEmail_FollowsTheAddressRules(address As String, valid As Boolean)
        Using bank As New frm_BankInfo
            Assert.Equal(valid, bank.fnc_IsValidEmail(address))
        End Using
    End Sub
End Class
