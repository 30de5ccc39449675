Namespace My

    '以下事件适用于 MyApplication: 程序从 Sub Main 启动，主窗体为 设鬼宝盒 的默认实例，
    '也就是 自定义网址 关闭时刷新按钮的那一个。
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Renmedor.设鬼宝盒
        End Sub
    End Class
End Namespace
