' TEMPORARY scaffold (issue 4): each member here is replaced by its real code, then this file is deleted.
Partial Public Class FenriRen
    Public Sub SetExit()
        Throw New NotImplementedException()
    End Sub
    Public Sub UpdatetOnline()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetTradingSwitch(Status As Boolean, Msg As String)
        Throw New NotImplementedException()
    End Sub
    Public Sub Del_Signal_Action(Group As String)
        Throw New NotImplementedException()
    End Sub
    Public Sub Del_Signal_byModule(ModuleName As String)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetUpdateSubStatus_GPT()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSelectDelGroup()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSelectDelStrategy()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetOpacityScreen()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetBringToFront()
        Throw New NotImplementedException()
    End Sub
End Class
Public Class CTBackup
    Inherits Form
End Class
Public Class CTExchangeList
    Inherits Form
End Class
Public Class CTFollowTrading
    Inherits Form
    Public Sub SeteToroFun2(dt As DataTable, Symb As String)
        Throw New NotImplementedException()
    End Sub
    Public Sub SeteToroFun3(dt As DataTable)
        Throw New NotImplementedException()
    End Sub
End Class
Public Class CTGroupStrategyList
    Inherits Form
End Class
Public Class CTMessages
    Inherits Form
End Class
Public Class CTMessagesNotice
    Inherits Form
End Class
Public Class CTNotify
    Inherits Form
    Friend WithEvents Timer_CT_TG As New Timer()
End Class
Public Class CTRing
    Inherits Form
End Class
Public Class CTShortCut
    Inherits Form
End Class
