<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_CoffeeWare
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
        Me.lbl_Select = New System.Windows.Forms.Label()
        Me.lbl_Description = New System.Windows.Forms.Label()
        Me.lbx_Donate_List = New System.Windows.Forms.ListBox()
        Me.btn_Display_Bank = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_Description
        '
        Me.lbl_Description.BackColor = System.Drawing.Color.White
        Me.lbl_Description.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Description.Name = "lbl_Description"
        Me.lbl_Description.Size = New System.Drawing.Size(600, 230)
        Me.lbl_Description.TabIndex = 0
        '
        'lbl_Select
        '
        Me.lbl_Select.AutoSize = True
        Me.lbl_Select.ForeColor = System.Drawing.Color.White
        Me.lbl_Select.Location = New System.Drawing.Point(12, 256)
        Me.lbl_Select.Name = "lbl_Select"
        Me.lbl_Select.TabIndex = 1
        '
        'lbx_Donate_List
        '
        Me.lbx_Donate_List.BackColor = System.Drawing.Color.White
        Me.lbx_Donate_List.ItemHeight = 15
        Me.lbx_Donate_List.Location = New System.Drawing.Point(12, 280)
        Me.lbx_Donate_List.Name = "lbx_Donate_List"
        Me.lbx_Donate_List.Size = New System.Drawing.Size(300, 64)
        Me.lbx_Donate_List.TabIndex = 2
        '
        'btn_Display_Bank
        '
        Me.btn_Display_Bank.Location = New System.Drawing.Point(332, 280)
        Me.btn_Display_Bank.Name = "btn_Display_Bank"
        Me.btn_Display_Bank.Size = New System.Drawing.Size(180, 40)
        Me.btn_Display_Bank.TabIndex = 3
        '
        'frm_CoffeeWare
        '
        Me.BackColor = System.Drawing.Color.SaddleBrown
        Me.ClientSize = New System.Drawing.Size(624, 360)
        Me.Controls.Add(Me.btn_Display_Bank)
        Me.Controls.Add(Me.lbx_Donate_List)
        Me.Controls.Add(Me.lbl_Select)
        Me.Controls.Add(Me.lbl_Description)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_CoffeeWare"
        Me.Text = "コーヒーウェア"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_Select As Label
    Friend WithEvents lbl_Description As Label
    Friend WithEvents lbx_Donate_List As ListBox
    Friend WithEvents btn_Display_Bank As Button
End Class
