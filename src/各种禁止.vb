' Ends running processes by name, grouped into web browsers, chat clients, online video players,
' download tools, the archiver and the registry editor. Each group is a shared method that calls
' 程序.结束进程 once for each name. 禁止项目数 is separate and counts how many of eleven "|"-separated flags
' in a settings string equal "1". The methods share no state and can be called in any order.
Imports System
Imports System.Management
Imports Microsoft.Win32


Public Class 各种禁止
#Region ""
    Public Shared Sub 禁止打开网页()
        '杀死所有可以打开网页的应用程序，不让它们打开网页
        程序.结束进程("iexplore") '禁止IE浏览器打开网页
        程序.结束进程("baidubrowser") '禁止百度浏览器打开网页
        程序.结束进程("360SE") '禁止360安全浏览器打开网页
        程序.结束进程("QQBrowser")  '禁止QQ浏览器打开网页
        程序.结束进程("maxthon") '禁止遨游浏览器打开网页
        程序.结束进程("Ruiying") '禁止芮影浏览器打开网页
        程序.结束进程("chrome") '禁止Chrome浏览器打开网页
        程序.结束进程("firefox") '禁止火狐浏览器打开网页
        程序.结束进程("opera") '禁止欧朋浏览器打开网页
        程序.结束进程("UCBrowser") 'UC浏览器
        程序.结束进程("liebao") '猎豹浏览器
        程序.结束进程("TheWorld") '世界之窗浏览器
        程序.结束进程("SogouExplorer") '搜狗浏览器
    End Sub
    Public Shared Sub 禁止聊天()
        '杀死聊天工具进程
        程序.结束进程("QQ") '禁止QQ聊天
        程序.结束进程("WeChat") '禁止微信聊天
        程序.结束进程("") '禁止飞秋聊天
        程序.结束进程("AliIM") '禁止阿里旺旺聊天
        程序.结束进程("YY") '禁止YY聊天
        程序.结束进程("SinaUC") '禁止新浪UC-po
    End Sub
    Public Shared Sub 禁止网络视频()
        '杀死在线视频播放器进程
        程序.结束进程("PPStream") '禁止PPS影音 播放直播
        程序.结束进程("PPSKernel") '禁止PPS影音 播放直播
        程序.结束进程("PPLive") '禁止PPS影音 播放直播
        程序.结束进程("PIPIPlayer") '禁止皮皮影视
        程序.结束进程("jfCacheMgr") '禁止网络影院
        程序.结束进程("StormPlayer") '禁止网络影院
        程序.结束进程("Funshion") '禁止风行在线影视
        程序.结束进程("XMP") '禁止迅雷看看
        程序.结束进程("QQLive") '禁止QQ直播
        程序.结束进程("CBox") '禁止CBox-点点直播
        程序.结束进程("CBoxService") '禁止CBox-点点直播
        程序.结束进程("SHPlayer") '禁止SHPlayer-舞动视频播放器
        程序.结束进程("SoHuVA") '禁止搜狐影音
        程序.结束进程("QvodPlayer") '禁止QVOD
        程序.结束进程("BaiduPlayer") '禁止百度影音
        程序.结束进程("YoukuDesktop") '禁止优酷
    End Sub
    Public Shared Sub 禁止下载()
        '杀死下载工具进程
        程序.结束进程("Thunder") '禁止迅雷
        程序.结束进程("Flashget3") '禁止快车
        程序.结束进程("emule") '禁止电骡
        程序.结束进程("QQDownload") '禁止QQ旋风
    End Sub
    ''' <summary>
    ''' Reads fields 0 to 10 of gj. If gj has fewer than 11 fields, indexing the Split result
    ''' throws, and any fields past the eleventh are ignored. Only an exact "1" counts, so " 1" or
    ''' "true" does not. Example: "1|0|1|0|0|0|0|0|0|0|1" sets s(1), s(3) and s(11), so the function
    ''' returns 3.
    ''' </summary>
    Public Shared Function 禁止项目数(ByVal gj As String) As Integer
        Dim i, gjs As Integer
        ' s(0) is never used. s(1) to s(11) hold 0 or 1 for fields 0 to 10, and all of them start
        ' at 0.
        Dim s(11) As Integer
        '设置是否选中
        If Split(gj, "|")(0) = "1" Then
            s(1) = 1
        End If
        If Split(gj, "|")(1) = "1" Then
            s(2) = 1
        End If
        If Split(gj, "|")(2) = "1" Then
            s(3) = 1
        End If
        If Split(gj, "|")(3) = "1" Then
            s(4) = 1
        End If
        If Split(gj, "|")(4) = "1" Then
            s(5) = 1
        End If
        If Split(gj, "|")(5) = "1" Then
            s(6) = 1
        End If
        If Split(gj, "|")(6) = "1" Then
            s(7) = 1
        End If
        If Split(gj, "|")(7) = "1" Then
            s(8) = 1
        End If
        If Split(gj, "|")(8) = "1" Then
            s(9) = 1
        End If
        If Split(gj, "|")(9) = "1" Then
            s(10) = 1
        End If
        If Split(gj, "|")(10) = "1" Then
            s(11) = 1
        End If
        '情况选中数
        For i = 1 To 11
            ' The sum of the eleven 0/1 entries, which is between 0 and 11.
            gjs = gjs + s(i)
        Next
        Return gjs
    End Function
    '压缩文件：winrar.exe
    '运行注册表：regedit.exe
    Public Shared Sub 禁止压缩文件()
        程序.结束进程("winrar")
    End Sub
    ''' <summary>
    ''' Process names are given without ".exe", in the same way as the browser and chat lists above.
    ''' </summary>
    Public Shared Sub 禁止运行注册表()
        程序.结束进程("regedit")
    End Sub
#End Region

End Class
