Public Class frm_CoffeeWare

    Private Sub btn_Display_Bank_Click(sender As Object, e As EventArgs) Handles btn_Display_Bank.Click      '振込先 表示をクリックした場合
        ' Owned by this TopMost form, so the bank details show above it.
        frm_BankInfo.Show(Me)
    End Sub
End Class
