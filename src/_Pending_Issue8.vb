' TEMPORARY scaffold (issue 8): each member here is replaced by its real code, then this file is deleted.
Partial Public Class FenriRen
    Public Sub Add_NewSignal(DR As DataRow, ModuleDR As DataRow)
        Throw New NotImplementedException()
    End Sub
    Public Function GetGroupSignalUseStatus(Plan As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function GetNullChange(Value As Object) As Double
        Throw New NotImplementedException()
    End Function
    Public Function GetStrategyList() As DataTable
        Throw New NotImplementedException()
    End Function
    Public Sub SetImBackup()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetNo3OK()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetReSumWeight()
        Throw New NotImplementedException()
    End Sub
    Public Sub ShowModule()
        Throw New NotImplementedException()
    End Sub
    Public Sub Update_Acc_SignalQty()
        Throw New NotImplementedException()
    End Sub
End Class
