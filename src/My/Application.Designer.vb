Option Strict On
Option Explicit On


Namespace My

    'NOTE: 此檔案是自動產生的，請勿直接修改。若要進行變更，
    ' 或者您在此檔案中遇到建置錯誤，請移至專案設計工具
    ' (移至專案屬性或在 [方案總管] 中按兩下 [My Project] 節點)，
    ' 然後在 [應用程式] 索引標籤上進行變更。
    '
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            ' OpeningScreen 開啟主選單後就關閉自己，所以程式要等到最後一個視窗關閉才結束。
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RW_MineCraft指令生成器.OpeningScreen
        End Sub
    End Class
End Namespace
