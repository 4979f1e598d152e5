''' <summary>
''' The plug-in as the host program knows it: Name is the title a user sees, PluginName the key
''' that its saved values are filed under.
''' </summary>
Public Class Plugin
    Public ReadOnly Property Name As String = "リバースサーキュレーション工 数量計算"
    Public ReadOnly Property PluginName As String = "ReverseCirculation"
End Class
