' TEMPORARY scaffold (issue 6): each member here is replaced by its real code, then this file is deleted.
Partial Public Class FenriRen
    Public Function GetBitmap(Status As Object, OrderType As Object, DR As DataRow) As Bitmap
        Throw New NotImplementedException()
    End Function
    Public Function GetIsOptionSymb(Symb As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function GetIseToroModele() As Boolean
        Throw New NotImplementedException()
    End Function
    Public Sub SetCheckOrderQty(Code As Object, Status As Object, Check As Boolean)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetOrderSendTable(DR As DataRow)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSelectLast_ROD_Table()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSendBorkerOrder(Kind As String, DR As DataRow)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetCloseCurrentOrderNO(Kind As String, Code As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetTotalStatus()
        Throw New NotImplementedException()
    End Sub
    Public Function Update_Acc_DealQty(Status As Object, Symb As Object, Price As Object, DealQty As Object, OK_Qty As Object, OK_Price As Object) As Object
        Throw New NotImplementedException()
    End Function
    Public Sub Update_Acc_OP_Qty(Symb As Object, Price As Object, Qty As Object, Status As Boolean)
        Throw New NotImplementedException()
    End Sub
    Public Sub Update_Signal_Object(DR As DataRow)
        Throw New NotImplementedException()
    End Sub
End Class
Public Module API_Yuanta
    Public Sub SetSendOrder(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountOrder()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountMoney()
        Throw New NotImplementedException()
    End Sub
End Module
Public Module API_Huanan
    Public Sub SetSendOrder(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccOrder_Web()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccMoney_Web()
        Throw New NotImplementedException()
    End Sub
End Module
Public Module API_SinoPac
    Public Sub SetSendOrder(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSendOrderF(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountOrder()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountMoney()
        Throw New NotImplementedException()
    End Sub
End Module
Public Module API_Concord
    Public Sub SetSendOrder(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSendOrderF(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountOrder()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountMoney()
        Throw New NotImplementedException()
    End Sub
End Module
Public Module API_KGI
    Public Sub SetSendOrder(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSendOrderF(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountOrder()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountMoney()
        Throw New NotImplementedException()
    End Sub
End Module
Public Module API_Capital
    Public Sub SetSendOrder(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSendOrderF(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountOrder()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountMoney()
        Throw New NotImplementedException()
    End Sub
End Module
Public Module API_PFCF
    Public Sub SetSendOrder(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub SetSendOrderF(ParamArray Args() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountOrder()
        Throw New NotImplementedException()
    End Sub
    Public Sub GetAccountMoney()
        Throw New NotImplementedException()
    End Sub
End Module
