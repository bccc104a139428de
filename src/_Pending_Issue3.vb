' TEMPORARY scaffold (issue 3): each member here is replaced by its real code, then this file is deleted.
Partial Public Class CTLogin
End Class
Partial Public Class FenriRen
    Public Sub GetSignalDueday()
        Throw New NotImplementedException()
    End Sub
    Public Sub SetAutoBackup()
        Throw New NotImplementedException()
    End Sub
End Class
