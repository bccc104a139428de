' TEMPORARY scaffold (issue 7): each member here is replaced by its real code, then this file is deleted.
Partial Public Class CTMoneymanagement
    Public Function GetCurrentProfit(Currency As String) As Double
        Throw New NotImplementedException()
    End Function
    Public Function GetRunTime(StartTime As Object, EndTime As Object, Status As Boolean) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Sub SetErrorShow(Key As String, Msg As String, Status As Boolean)
        Throw New NotImplementedException()
    End Sub
    Public Function SetErrorShow2(PropertiesName As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function SumActionWinMoney_TWD() As Double
        Throw New NotImplementedException()
    End Function
End Class
