Imports System.Collections.Generic
Imports System.Linq
Imports System.Text.RegularExpressions

' Stands in for the futures brokers' order APIs and their servers (the SDKs of 元大, 華南, 永豐, 康和,
' 凱基, 群益 and 統一, which can't be had here). One simulated futures broker per broker name runs in
' the process: it signs an ID in to its futures account, takes orders and gives each an order number,
' fills them against the price it keeps per symbol (market at that price, limit when the price allows,
' never more lots than the quote offers), cancels working orders, reports every step through
' OrderReport, and keeps each account's positions and equity. A symbol is its product and month
' (TXF202606); positions report the product.
' Quotes and opening deposits come from Broker/SimBroker.txt beside the program, one per line:
' "報價,代碼,價格[,口數]" (代碼 a symbol, or a product for all its months) or "入金,幣別,金額";
' SetPrice and Deposit change them while running, and so does an edit of the file: once its time
' has changed, the next sign-in (every API call signs in first) takes the 報價 lines that changed.
Namespace Broker

    Public Class SimReport
        ''' <summary>委託, 成交, 刪單, 委託失敗 or 刪單失敗.</summary>
        Public Kind As String
        Public Account As String
        Public OrderNo As String
        Public Symbol As String
        ''' <summary>B or S.</summary>
        Public BS As String
        ''' <summary>MKT or LMT.</summary>
        Public PriceType As String
        Public Price As Double
        ''' <summary>Lots ordered.</summary>
        Public Qty As Integer
        ''' <summary>成交: this fill. 刪單: the last fill price and the lots cancelled.</summary>
        Public FillPrice As Double
        Public FillQty As Integer
        Public Message As String
    End Class

    Public Class SimPosition
        Public Symbol As String
        Public Product As String
        Public Currency As String
        ''' <summary>Lots held, negative when short.</summary>
        Public Qty As Integer
        Public AvgPrice As Double
    End Class

    Public Class SimMoney
        Public Currency As String
        Public Equity As Double
        Public OpenProfit As Double
        Public Realized As Double
    End Class

    Public Class SimBroker
        Private Class Order
            Public Report As SimReport
            Public Currency As String
            Public Left As Integer
            Public LastFill As Double
        End Class

        Private Class Account
            Public Positions As New Dictionary(Of String, SimPosition)
            Public Cash As New Dictionary(Of String, Double)
            Public Realized As New Dictionary(Of String, Double)
        End Class

        Private Shared ReadOnly Servers As New Dictionary(Of String, SimBroker)

        Private ReadOnly Name As String
        Private ReadOnly Prices As New Dictionary(Of String, Double)
        Private ReadOnly Volumes As New Dictionary(Of String, Integer)
        Private ReadOnly Deposits As New Dictionary(Of String, Double)
        Private ReadOnly Accounts As New Dictionary(Of String, Account)
        Private ReadOnly Working As New List(Of Order)
        Private ReadOnly FileName As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Broker", "SimBroker.txt")
        Private FileTime As Date
        Private ReadOnly FileQuotes As New Dictionary(Of String, String)
        ' Order numbers run on from the time of day across every server, so none is given twice today.
        Private Shared LastNo As Integer = CInt(Date.Now.TimeOfDay.TotalSeconds) * 10

        Public Event OrderReport(Report As SimReport)

        ''' <summary>The broker server of that name, started on first use.</summary>
        Public Shared Function Server(BrokerName As String) As SimBroker
            SyncLock Servers
                If Not Servers.ContainsKey(BrokerName) Then Servers(BrokerName) = New SimBroker(BrokerName)
                Return Servers(BrokerName)
            End SyncLock
        End Function

        Private Sub New(BrokerName As String)
            Name = BrokerName
            ReadFile()
        End Sub

        ''' <summary>Reads the file when its time has changed: deposits, and each 報價 line that differs from the last read.</summary>
        Private Sub ReadFile()
            If Not IO.File.Exists(FileName) OrElse IO.File.GetLastWriteTime(FileName) = FileTime Then Exit Sub
            FileTime = IO.File.GetLastWriteTime(FileName)
            For Each Line In IO.File.ReadAllLines(FileName)
                Dim F = Line.Split(","c)
                If F(0) = "報價" And F.Length >= 3 AndAlso Not (FileQuotes.ContainsKey(F(1)) AndAlso FileQuotes(F(1)) = Line) Then
                    SetPrice(F(1), CDbl(F(2)), If(F.Length > 3, CInt(F(3)), Integer.MaxValue))
                    FileQuotes(F(1)) = Line
                End If
                If F(0) = "入金" And F.Length >= 3 Then Deposits(F(1)) = CDbl(F(2))
            Next
        End Sub

        ''' <summary>Signs an ID in and returns its futures accounts; an empty ID is refused.</summary>
        Public Function Login(ID As String) As String()
            If String.IsNullOrWhiteSpace(ID) Then Throw New InvalidOperationException("身分證字號空白")
            Dim AccountNo = Name & "-" & ID
            SyncLock Me
                ReadFile()
                If Not Accounts.ContainsKey(AccountNo) Then
                    Dim A As New Account
                    For Each D In Deposits
                        A.Cash(D.Key) = D.Value
                    Next
                    Accounts(AccountNo) = A
                End If
            End SyncLock
            Return {AccountNo}
        End Function

        Public Sub Deposit(AccountNo As String, Currency As String, Amount As Double)
            Dim A = Accounts(AccountNo)
            A.Cash(Currency) = If(A.Cash.ContainsKey(Currency), A.Cash(Currency), 0) + Amount
        End Sub

        Public Function GetPrice(Symbol As String) As Double
            Dim Key = QuoteKey(Symbol)
            Return If(Key Is Nothing, 0, Prices(Key))
        End Function

        ''' <summary>A new quote of a symbol, or of every month of a product: Volume lots trade at Price,
        ''' and working orders it allows are filled.</summary>
        Public Sub SetPrice(Symbol As String, Price As Double, Optional Volume As Integer = Integer.MaxValue)
            Prices(Symbol) = Price
            Volumes(Symbol) = Volume
            For Each O In Working.ToArray()
                If QuoteKey(O.Report.Symbol) = Symbol Then Match(O)
            Next
        End Sub

        ''' <summary>Takes an order (Qty lots, BS "B" or "S", PriceType "MKT" or "LMT") and returns its number.</summary>
        Public Function SendOrder(AccountNo As String, Symbol As String, BS As String, Qty As Integer, PriceType As String, Price As Double, Currency As String) As String
            Dim O As New Order With {.Currency = Currency, .Left = Qty}
            Dim No = Threading.Interlocked.Increment(LastNo)
            O.Report = New SimReport With {.Kind = "委託", .Account = AccountNo, .OrderNo = Date.Today.ToString("MMdd") & No.ToString("000000"),
                                           .Symbol = Symbol, .BS = BS, .PriceType = PriceType, .Price = If(PriceType = "LMT", Price, 0), .Qty = Qty}
            Dim Reason As String = Nothing
            If Not Accounts.ContainsKey(AccountNo) Then Reason = "查無帳號"
            If Qty <= 0 Then Reason = "委託口數錯誤"
            If BS <> "B" And BS <> "S" Then Reason = "買賣別錯誤"
            If PriceType = "LMT" And Price <= 0 Then Reason = "委託價格錯誤"
            If Reason IsNot Nothing Then
                Report(O, "委託失敗", 0, 0, Reason)
                Return O.Report.OrderNo
            End If
            Working.Add(O)
            Report(O, "委託", 0, 0, "")
            Match(O)
            Return O.Report.OrderNo
        End Function

        ''' <summary>Cancels Lots of a working order's open lots, or all of them when Lots is 0 or more than are open.</summary>
        Public Sub CancelOrder(AccountNo As String, OrderNo As String, Optional Lots As Integer = 0)
            Dim O = Working.Find(Function(W) W.Report.OrderNo = OrderNo And W.Report.Account = AccountNo)
            If O Is Nothing Then
                RaiseEvent OrderReport(New SimReport With {.Kind = "刪單失敗", .Account = AccountNo, .OrderNo = OrderNo, .Message = "查無可刪委託"})
                Exit Sub
            End If
            Dim Cut = If(Lots <= 0, O.Left, Math.Min(Lots, O.Left))
            O.Left -= Cut
            If O.Left = 0 Then Working.Remove(O)
            Report(O, "刪單", O.LastFill, Cut, "")
        End Sub

        Public Function GetPositions(AccountNo As String) As List(Of SimPosition)
            Return Accounts(AccountNo).Positions.Values.Where(Function(P) P.Qty <> 0).ToList()
        End Function

        ''' <summary>Equity per currency: deposits, realized profit and the open profit at the kept prices.</summary>
        Public Function GetMoney(AccountNo As String) As List(Of SimMoney)
            Dim A = Accounts(AccountNo)
            Dim List As New List(Of SimMoney)
            For Each Cur In A.Cash.Keys.Union(A.Realized.Keys).Union(A.Positions.Values.Select(Function(P) P.Currency)).Distinct()
                Dim M As New SimMoney With {.Currency = Cur}
                M.Realized = If(A.Realized.ContainsKey(Cur), A.Realized(Cur), 0)
                M.OpenProfit = A.Positions.Values.Where(Function(P) P.Currency = Cur And QuoteKey(P.Symbol) IsNot Nothing).Sum(Function(P) (Prices(QuoteKey(P.Symbol)) - P.AvgPrice) * P.Qty)
                M.Equity = If(A.Cash.ContainsKey(Cur), A.Cash(Cur), 0) + M.Realized + M.OpenProfit
                List.Add(M)
            Next
            Return List
        End Function

        Private Sub Match(O As Order)
            Dim Symbol = O.Report.Symbol
            Dim Key = QuoteKey(Symbol)
            If Key Is Nothing OrElse O.Left = 0 Then Exit Sub
            Dim Price = Prices(Key)
            If O.Report.PriceType = "LMT" Then
                If O.Report.BS = "B" And Price > O.Report.Price Then Exit Sub
                If O.Report.BS = "S" And Price < O.Report.Price Then Exit Sub
            End If
            Dim Lots = Math.Min(O.Left, Volumes(Key))
            If Lots <= 0 Then Exit Sub
            Volumes(Key) -= Lots
            O.Left -= Lots
            O.LastFill = Price
            If O.Left = 0 Then Working.Remove(O)
            Book(O, Lots, Price)
            Report(O, "成交", Price, Lots, "")
        End Sub

        ''' <summary>Moves a fill into the account's position, realizing profit on the lots it closes.</summary>
        Private Sub Book(O As Order, Lots As Integer, Price As Double)
            Dim A = Accounts(O.Report.Account)
            Dim Symbol = O.Report.Symbol
            If Not A.Positions.ContainsKey(Symbol) Then
                A.Positions(Symbol) = New SimPosition With {.Symbol = Symbol, .Currency = O.Currency, .Product = Product(Symbol)}
            End If
            Dim P = A.Positions(Symbol)
            Dim Delta = If(O.Report.BS = "B", Lots, -Lots)
            If P.Qty = 0 Or Math.Sign(P.Qty) = Math.Sign(Delta) Then
                P.AvgPrice = (P.AvgPrice * Math.Abs(P.Qty) + Price * Lots) / (Math.Abs(P.Qty) + Lots)
            Else
                Dim Closed = Math.Min(Math.Abs(P.Qty), Lots)
                A.Realized(P.Currency) = If(A.Realized.ContainsKey(P.Currency), A.Realized(P.Currency), 0) + (Price - P.AvgPrice) * Closed * Math.Sign(P.Qty)
                If Lots > Closed Then P.AvgPrice = Price
            End If
            P.Qty += Delta
            If P.Qty = 0 Then P.AvgPrice = 0
        End Sub

        ''' <summary>TXF of TXF202606; a symbol without a month is its own product.</summary>
        Private Shared Function Product(Symbol As String) As String
            Dim M = Regex.Match(Symbol, "^(\D+)\d{6}$")
            Return If(M.Success, M.Groups(1).Value, Symbol)
        End Function

        ''' <summary>The symbol's own quote, else its product's; Nothing when neither is quoted.</summary>
        Private Function QuoteKey(Symbol As String) As String
            If Prices.ContainsKey(Symbol) Then Return Symbol
            If Prices.ContainsKey(Product(Symbol)) Then Return Product(Symbol)
            Return Nothing
        End Function

        Private Sub Report(O As Order, Kind As String, FillPrice As Double, FillQty As Integer, Message As String)
            Dim R = O.Report
            RaiseEvent OrderReport(New SimReport With {.Kind = Kind, .Account = R.Account, .OrderNo = R.OrderNo, .Symbol = R.Symbol, .BS = R.BS,
                                                       .PriceType = R.PriceType, .Price = R.Price, .Qty = R.Qty, .FillPrice = FillPrice, .FillQty = FillQty, .Message = Message})
        End Sub
    End Class
End Namespace
