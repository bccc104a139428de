' TEMPORARY scaffold (issue 5): each member here is replaced by its real code, then this file is deleted.
Partial Public Class FenriRenModule
    Public Sub CheckSettlement()
        Throw New NotImplementedException()
    End Sub
    Public Function GetCurrectSymbCode(ModuleName As String) As String
        Throw New NotImplementedException()
    End Function
    Public Function GetExchangeName(Symb As String) As String
        Throw New NotImplementedException()
    End Function
    Public Function GetModule(ModuleName As String) As DataRow
        Throw New NotImplementedException()
    End Function
    Public Function GetModuleDataTable() As DataTable
        Throw New NotImplementedException()
    End Function
    Public Function GetModuleTable() As DataRow()
        Throw New NotImplementedException()
    End Function
    Public Function GetTWExchange(Symb As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Sub SetCreateModule()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetDelModuleProgram()
        Throw New NotImplementedException()
    End Sub
    Public Sub ReleaseSettlement()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetDPKclose()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetEasyModel(Status As Boolean)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetModule_INI()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetMsgCondition(Status As Boolean, Msg As String)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetMsgHide()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSpecalCondition()
        Throw New NotImplementedException()
    End Sub
End Class
