''' <summary>
''' Message kinds and button sets handed to fm_Message (its table: 0 資訊, 1 警告, 2 不可變更的錯誤; buttons 0 我知道了).
''' </summary>
Public Class GCN
    Public Const Cashier As Integer = 0
    Public Const Warning As Integer = 2

    Public Enum GLANG
        zh_tw = 0
    End Enum
End Class

''' <summary>Button set handed to fm_Message: 0 shows the single 我知道了 button.</summary>
Public Enum TimerInterval_
    [Default] = 0
End Enum
