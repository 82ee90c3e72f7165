<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_SendMail
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lbl_Msg_Header = New System.Windows.Forms.Label()
        Me.lbl_UserName = New System.Windows.Forms.Label()
        Me.lbl_様 = New System.Windows.Forms.Label()
        Me.lbl_address_1 = New System.Windows.Forms.Label()
        Me.lbl_Confirm = New System.Windows.Forms.Label()
        Me.lbl_Memo = New System.Windows.Forms.Label()
        Me.lbl_Msg_Wait = New System.Windows.Forms.Label()
        Me.lbl_Msg_Bottom = New System.Windows.Forms.Label()
        Me.btn_Submit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_Msg_Header
        '
        Me.lbl_Msg_Header.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Msg_Header.Name = "lbl_Msg_Header"
        Me.lbl_Msg_Header.Size = New System.Drawing.Size(600, 48)
        Me.lbl_Msg_Header.TabIndex = 0
        '
        'lbl_UserName
        '
        Me.lbl_UserName.Location = New System.Drawing.Point(12, 76)
        Me.lbl_UserName.Name = "lbl_UserName"
        Me.lbl_UserName.Size = New System.Drawing.Size(120, 24)
        Me.lbl_UserName.TabIndex = 1
        '
        'lbl_様
        '
        Me.lbl_様.Location = New System.Drawing.Point(300, 76)
        Me.lbl_様.Name = "lbl_様"
        Me.lbl_様.Size = New System.Drawing.Size(40, 24)
        Me.lbl_様.TabIndex = 2
        '
        'lbl_address_1
        '
        Me.lbl_address_1.Location = New System.Drawing.Point(12, 108)
        Me.lbl_address_1.Name = "lbl_address_1"
        Me.lbl_address_1.Size = New System.Drawing.Size(120, 24)
        Me.lbl_address_1.TabIndex = 3
        '
        'lbl_Confirm
        '
        Me.lbl_Confirm.Location = New System.Drawing.Point(12, 140)
        Me.lbl_Confirm.Name = "lbl_Confirm"
        Me.lbl_Confirm.Size = New System.Drawing.Size(120, 24)
        Me.lbl_Confirm.TabIndex = 4
        '
        'lbl_Memo
        '
        Me.lbl_Memo.Location = New System.Drawing.Point(12, 172)
        Me.lbl_Memo.Name = "lbl_Memo"
        Me.lbl_Memo.Size = New System.Drawing.Size(120, 24)
        Me.lbl_Memo.TabIndex = 5
        '
        'lbl_Msg_Wait
        '
        Me.lbl_Msg_Wait.Location = New System.Drawing.Point(12, 330)
        Me.lbl_Msg_Wait.Name = "lbl_Msg_Wait"
        Me.lbl_Msg_Wait.Size = New System.Drawing.Size(400, 24)
        Me.lbl_Msg_Wait.TabIndex = 6
        '
        'lbl_Msg_Bottom
        '
        Me.lbl_Msg_Bottom.Location = New System.Drawing.Point(12, 366)
        Me.lbl_Msg_Bottom.Name = "lbl_Msg_Bottom"
        Me.lbl_Msg_Bottom.Size = New System.Drawing.Size(600, 90)
        Me.lbl_Msg_Bottom.TabIndex = 7
        '
        'btn_Submit
        '
        Me.btn_Submit.Location = New System.Drawing.Point(500, 290)
        Me.btn_Submit.Name = "btn_Submit"
        Me.btn_Submit.Size = New System.Drawing.Size(112, 32)
        Me.btn_Submit.TabIndex = 8
        '
        'frm_SendMail
        '
        Me.ClientSize = New System.Drawing.Size(624, 468)
        Me.Controls.Add(Me.btn_Submit)
        Me.Controls.Add(Me.lbl_Msg_Header)
        Me.Controls.Add(Me.lbl_UserName)
        Me.Controls.Add(Me.lbl_様)
        Me.Controls.Add(Me.lbl_address_1)
        Me.Controls.Add(Me.lbl_Confirm)
        Me.Controls.Add(Me.lbl_Memo)
        Me.Controls.Add(Me.lbl_Msg_Wait)
        Me.Controls.Add(Me.lbl_Msg_Bottom)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frm_SendMail"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbl_Msg_Header As Label
    Friend WithEvents lbl_UserName As Label
    Friend WithEvents lbl_様 As Label
    Friend WithEvents lbl_address_1 As Label
    Friend WithEvents lbl_Confirm As Label
    Friend WithEvents lbl_Memo As Label
    Friend WithEvents lbl_Msg_Wait As Label
    Friend WithEvents lbl_Msg_Bottom As Label
    Friend WithEvents btn_Submit As Button
End Class
