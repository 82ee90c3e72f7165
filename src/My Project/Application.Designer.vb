Option Strict On
Option Explicit On

Namespace My

    'NOTE: このファイルは自動生成されます。直接変更しないでください。変更するには、
    ' または、ビルド エラーが発生した場合は、プロジェクト デザイナーへ移動し (プロジェクト
    ' プロパティに移動するか、ソリューション エクスプローラーのマイ プロジェクト ノード上でダブルクリックします)、
    ' [アプリケーション] タブで変更を行います。
    '
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.tvSettings.frm_Main
        End Sub
    End Class
End Namespace
