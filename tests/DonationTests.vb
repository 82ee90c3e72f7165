Imports tvSettings
Imports App = tvSettings.My

''' <summary>
''' The donation window, the bank details it opens and the rules of the thank-you mail form. No test
''' sends mail or shows a message box.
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
