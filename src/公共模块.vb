Module 公共模块

    '按键精灵播放状态位
    Public pmsfys As Boolean = False
    '屏幕是否发生改变
    Public sfkshjx As Boolean = False
    '鼠标是否抹平格点
    Public mmkjpjh As Boolean = False
    '是否执行刷新
    Public sfksbs As Boolean = False
    '是否执行录制
    Public sfksld As Boolean = False
    '屏幕时漂移值和坐标漂移值
    Public spckjb As Int32
    Public zzckjb As Int32
    '屏幕宽度和屏幕高度
    Public 屏幕宽度 As Int32 = Screen.PrimaryScreen.Bounds.Width
    Public 屏幕高度 As Int32 = Screen.PrimaryScreen.Bounds.Height    '自定义延时函数
    ''' <summary>
    ''' Interval is in milliseconds; zero or negative returns without waiting.
    ''' </summary>
    Public Sub 延时(ByVal Interval As Int32)
        Dim cc As Long
        Dim starttime As DateTime = DateTime.Now
        ' A tick is 100 ns, so 10000 per millisecond: 500 gives 5,000,000 ticks.
        cc = Interval * TimeSpan.TicksPerMillisecond
        Do While (DateTime.Now.Ticks - starttime.Ticks) < (cc)
            '使用这个延时很重要，等待期间继续处理界面消息，防止程序失去响应
            Application.DoEvents()
        Loop
    End Sub

End Module
