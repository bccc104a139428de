' Builds and services the rows of a holding list on this form, where each row is a Guna panel of
' labels and three round buttons appended to FlowLayoutPanel_Account_List. There are two builders:
' one shows caller-supplied strings as given, and the other reads the symbol and signal from a
' DataRow and starts price and quantity at "0". Every control in a row is named with a prefix, an
' underscore and the symbol code, and that suffix is the only link from a clicked button back to
' its data. The reorder and clear handlers split the button name, find the matching row in
' dt_Acc_List by primary key, and pass it to CTActionCenter.SetActionCenter with an action chosen
' by whether the signal or stock column is zero. Rows are numbered by the list's control count at
' the moment they are added, so the number follows insertion order.
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one row from text values shown exactly as passed, with no parsing or validation;
    ''' QtyStatus sets whether the status button starts in its checked look, and sTime fills the
    ''' time column.
    ''' </summary>
    Public Sub Create_Acc_Object(sSymb As String, sSymbCode As String, avgPrice As String, signalQty As String, AccountQty As String, sTime As String, QtyStatus As Boolean)
        ' Every control is created fresh on each call and nothing checks for an existing row, so
        ' calling twice with the same code adds a second row whose controls carry identical names.
        Dim AccPn As Guna.UI2.WinForms.Guna2Panel = New Guna.UI2.WinForms.Guna2Panel
        Dim Orderno As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_SymbCode As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_AvgPrice As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_SignalQty As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_AccountQty As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_Time As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim seperate As Guna.UI2.WinForms.Guna2Separator = New Guna.UI2.WinForms.Guna2Separator
        Dim btn_Status As Guna.UI2.WinForms.Guna2CircleButton = New Guna.UI2.WinForms.Guna2CircleButton
        Dim btn_ReOrder As Guna.UI2.WinForms.Guna2CircleButton = New Guna.UI2.WinForms.Guna2CircleButton
        Dim btn_CloseOrder As Guna.UI2.WinForms.Guna2CircleButton = New Guna.UI2.WinForms.Guna2CircleButton

        With AccPn
            ' Each name ends in "_" plus the symbol code because SetReOrder and SetColseOrder
            ' recover the code by splitting the sender's name at underscores and taking the second
            ' piece.
            .Name = "AccPn_" & sSymbCode
            ' The margin below is zero at top and bottom, so 54-pixel rows stack flush in the flow
            ' panel, with 3 pixels at either side of the 702-pixel width.
            .Width = 702
            .Height = 54
            .BorderRadius = 6
            .FillColor = Color.Transparent
            .BackgroundImage = My.Resources.pnAccList
            .BackgroundImageLayout = ImageLayout.Center
            .Margin = New Padding(3, 0, 3, 0)

            With .ShadowDecoration
                .BorderRadius = 12
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Dropped
                .Shadow = New Padding(2, 0, 2, 3)
            End With
        End With
        ' The panel joins the list before the number label is filled, because that label's text
        ' counts the list's controls including this new panel.
        FlowLayoutPanel_Account_List.Controls.AddRange(New Control() {AccPn})

        With Orderno
            .Name = "AccNo_" & sSymbCode
            ' The count is converted to text implicitly; for example, if the list held 2 panels
            ' before this call, adding AccPn makes the count 3 and the label shows "3".
            .Text = FlowLayoutPanel_Account_List.Controls.Count
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 25
            .Height = 19
            .Location = New Point(18, 20)
        End With

        With s_SymbCode
            .Name = "AccSymbCode_" & sSymbCode
            .Text = sSymbCode
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            ' All labels sit at y 20, and their x positions 18, 40, 132, 228, 322 and 413 form the
            ' row's columns; the DataRow overload uses the same positions, so both kinds of row
            ' line up in one list.
            .Location = New Point(40, 20)
        End With

        With s_AvgPrice
            .Name = "AccAvgPrice_" & sSymbCode
            .Text = avgPrice
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(132, 20)
        End With

        With s_SignalQty
            .Name = "AccSignalQty_" & sSymbCode
            .Text = signalQty
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(228, 20)
        End With

        With s_AccountQty
            .Name = "AccQty_" & sSymbCode
            .Text = AccountQty
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 10.0!, System.Drawing.FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(322, 20)
        End With

        With s_Time
            .Name = "AccTime_" & sSymbCode
            .Text = sTime
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 10.0!, System.Drawing.FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(413, 20)
        End With

        With seperate
        End With

        With btn_Status
            .Name = "AccStatus_" & sSymbCode
            ' When checked, the button shows the light fill and the check image from CheckedState;
            ' when unchecked, it shows the red fill and the close image set just below.
            .Checked = QtyStatus
            .BackColor = Color.Transparent
            .FillColor = Color.FromArgb(255, 77, 59)
            .Image = My.Resources.close_fill_black_24
            With .CheckedState
                .FillColor = Color.FromArgb(241, 245, 254)
                .Image = My.Resources.check_line_black_24
            End With
            ' This builder uses DefaultButton mode, whereas the DataRow builder uses the enum's
            ' ToogleButton value (spelled as the library names it), so only rows made there flip
            ' their status on click.
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.DefaultButton
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Drawing.Size(20, 20)
            .Width = 28
            .Height = 28
            .Location = New Point(536, 13)
            With .ShadowDecoration
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 10
                .Enabled = True
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(0, 0, 5, 5)
            End With
            ' Status buttons from both builders share this one handler, while the other two
            ' buttons identify their row through their own names.
            AddHandler .Click, AddressOf SetAccStatusClick
        End With

        With btn_ReOrder
            .Name = "AccReOrder_" & sSymbCode
            .BackColor = Color.Transparent
            .FillColor = Color.FromArgb(35, 48, 68)
            .Image = My.Resources.補32x
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.DefaultButton
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Drawing.Size(16, 16)
            .Width = 28
            .Height = 28
            .Location = New Point(597, 13)
            .Cursor = Cursors.Hand
            With .ShadowDecoration
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 10
                .Enabled = True
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(0, 0, 5, 5)
            End With
            ' SetReOrder receives this button as sender and relies on the "AccReOrder_" name set
            ' above to find the row.
            AddHandler .Click, AddressOf SetReOrder
        End With

        With btn_CloseOrder
            .Name = "AccCloseOrder_" & sSymbCode
            .BackColor = Color.Transparent
            .FillColor = Color.FromArgb(202, 164, 82)
            .Image = My.Resources.清32x
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.DefaultButton
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Drawing.Size(16, 16)
            .Width = 28
            .Height = 28
            .Location = New Point(648, 13)
            .Cursor = Cursors.Hand
            With .ShadowDecoration
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 10
                .Enabled = True
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(0, 0, 5, 5)
            End With
            ' SetColseOrder receives this button as sender and relies on the "AccCloseOrder_" name
            ' set above to find the row.
            AddHandler .Click, AddressOf SetColseOrder
        End With

        ' The children are added after the panel is already in the list; position in this array
        ' sets z-order, with index 0 on top, which decides which text shows where the
        ' 98-pixel-wide labels overlap their neighbours.
        AccPn.Controls.AddRange(New Control() {Orderno, s_SymbCode, s_AvgPrice, s_SignalQty, s_AccountQty, s_Time, btn_Status, btn_ReOrder, btn_CloseOrder})
    End Sub
    ''' <summary>
    ''' Builds a row from a data row: column 代碼 supplies the symbol for every name and the symbol
    ''' label, and 訊號 supplies the signal label; indexing a column the table lacks throws
    ''' ArgumentException.
    ''' </summary>
    Public Sub Create_Acc_Object(sDR As DataRow)
        ' Assigning the Integer 0 to these String variables stores "0", which becomes the initial
        ' average price and account quantity shown.
        Dim AvgPrice As String = 0
        Dim accQty As String = 0
        ' Inferred as Boolean and True, so every row built here starts with its status button
        ' checked.
        Dim QtyStatus = True
        Dim AccPn As Guna.UI2.WinForms.Guna2Panel = New Guna.UI2.WinForms.Guna2Panel
        Dim Orderno As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_SymbCode As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_AvgPrice As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_SignalQty As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_AccountQty As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim s_Time As Guna.UI2.WinForms.Guna2HtmlLabel = New Guna.UI2.WinForms.Guna2HtmlLabel
        Dim seperate As Guna.UI2.WinForms.Guna2Separator = New Guna.UI2.WinForms.Guna2Separator
        Dim btn_Status As Guna.UI2.WinForms.Guna2CircleButton = New Guna.UI2.WinForms.Guna2CircleButton
        Dim btn_ReOrder As Guna.UI2.WinForms.Guna2CircleButton = New Guna.UI2.WinForms.Guna2CircleButton
        Dim btn_CloseOrder As Guna.UI2.WinForms.Guna2CircleButton = New Guna.UI2.WinForms.Guna2CircleButton

        With AccPn
            ' The column value is an Object, and the & operator turns it into text for the name
            ' suffix that the click handlers later split.
            .Name = "AccPn_" & sDR("代碼")
            .Width = 702
            .Height = 54
            .BorderRadius = 6
            .FillColor = Color.Transparent
            .BackgroundImage = My.Resources.pnAccList
            .BackgroundImageLayout = ImageLayout.Center
            .Margin = New Padding(3, 0, 3, 0)

            With .ShadowDecoration
                .BorderRadius = 12
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Dropped
                .Shadow = New Padding(2, 0, 2, 3)
            End With
        End With
        FlowLayoutPanel_Account_List.Controls.AddRange(New Control() {AccPn})

        With Orderno
            .Name = "AccNo_" & sDR("代碼")
            ' Numbering works as in the string overload: the panel was added just above, so the
            ' count already includes it.
            .Text = FlowLayoutPanel_Account_List.Controls.Count
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 25
            .Height = 19
            .Location = New Point(18, 20)
        End With

        With s_SymbCode
            .Name = "AccSymbCode_" & sDR("代碼")
            .Text = sDR("代碼")
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(40, 20)
        End With

        With s_AvgPrice
            .Name = "AccAvgPrice_" & sDR("代碼")
            .Text = AvgPrice
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(132, 20)
        End With

        With s_SignalQty
            .Name = "AccSignalQty_" & sDR("代碼")
            ' The Object from 訊號 is converted to text for display; SetReOrder later reads the same
            ' column from dt_Acc_List, not from this label.
            .Text = sDR("訊號")
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(228, 20)
        End With

        With s_AccountQty
            .Name = "AccQty_" & sDR("代碼")
            .Text = accQty
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 10.0!, System.Drawing.FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(322, 20)
        End With

        With s_Time
            .Name = "AccTime_" & sDR("代碼")
            .AutoSize = False
            .ForeColor = Color.Black
            .Font = New Font("微軟正黑體", 10.0!, System.Drawing.FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 98
            .Height = 17
            .Location = New Point(413, 20)
        End With

        With seperate
        End With

        With btn_Status
            .Name = "AccStatus_" & sDR("代碼")
            .Checked = QtyStatus
            .BackColor = Color.Transparent
            .FillColor = Color.FromArgb(255, 77, 59)
            .Image = My.Resources.close_fill_black_24
            With .CheckedState
                .FillColor = Color.FromArgb(241, 245, 254)
                .Image = My.Resources.check_line_black_24
            End With
            ' In toggle mode each click flips Checked between the two looks set above, before the
            ' shared click handler runs.
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Drawing.Size(20, 20)
            .Width = 28
            .Height = 28
            .Location = New Point(536, 13)
            With .ShadowDecoration
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 10
                .Enabled = True
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(0, 0, 5, 5)
            End With
            AddHandler .Click, AddressOf SetAccStatusClick
        End With

        With btn_ReOrder
            .Name = "AccReOrder_" & sDR("代碼")
            .BackColor = Color.Transparent
            .FillColor = Color.FromArgb(35, 48, 68)
            .Image = My.Resources.補32x
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.DefaultButton
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Drawing.Size(16, 16)
            .Width = 28
            .Height = 28
            .Location = New Point(597, 13)
            .Cursor = Cursors.Hand
            With .ShadowDecoration
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 10
                .Enabled = True
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(0, 0, 5, 5)
            End With
            AddHandler .Click, AddressOf SetReOrder
        End With

        With btn_CloseOrder
            .Name = "AccCloseOrder_" & sDR("代碼")
            .BackColor = Color.Transparent
            .FillColor = Color.FromArgb(202, 164, 82)
            .Image = My.Resources.清32x
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.DefaultButton
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Drawing.Size(16, 16)
            .Width = 28
            .Height = 28
            .Location = New Point(648, 13)
            .Cursor = Cursors.Hand
            With .ShadowDecoration
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 10
                .Enabled = True
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(0, 0, 5, 5)
            End With
            AddHandler .Click, AddressOf SetColseOrder
        End With

        ' The same nine children in the same order as the string overload, so z-order and layout
        ' match across both kinds of row.
        AccPn.Controls.AddRange(New Control() {Orderno, s_SymbCode, s_AvgPrice, s_SignalQty, s_AccountQty, s_Time, btn_Status, btn_ReOrder, btn_CloseOrder})
    End Sub
    ''' <summary>
    ''' The shared Click target for the status buttons from both builders; any state change comes
    ''' from the button's own mode.
    ''' </summary>
    Public Sub SetAccStatusClick(sender As Object, e As EventArgs)
    End Sub
    Public Sub SetReOrder(sender As Object, e As EventArgs)
        ' The cast assumes this handler is attached only to Guna2CircleButton controls; any other
        ' sender throws InvalidCastException.
        Dim btn = DirectCast(sender, Guna.UI2.WinForms.Guna2CircleButton)
        ' For example, "AccReOrder_2330" gives "2330", which Rows.Find matches against
        ' dt_Acc_List's primary key; the table must have a primary key, and a code containing "_"
        ' would be cut at its first underscore.
        Dim dr_AccList As DataRow = dt_Acc_List.Rows.Find(btn.Name.Split("_")(1))
        ' Find returns Nothing when no row has that key, for instance when a panel remains after
        ' its data row is gone; the click then does nothing.
        If dr_AccList Is Nothing Then Exit Sub

        '去判斷訊號值，如果訊號值為零的話，則補單為查無訊號
        If dr_AccList("訊號") = 0 Then CTActionCenter.SetActionCenter("查無訊號", dr_AccList)
        ' The two tests are complementary, so a numeric 訊號 value sends exactly one action per
        ' click; the comparison is late-bound against the column's Object value.
        If dr_AccList("訊號") <> 0 Then CTActionCenter.SetActionCenter("同步補單", dr_AccList)
    End Sub
    ''' <summary>
    ''' Mirrors SetReOrder for the clear button, deciding between the two actions with the 庫存 column
    ''' instead of 訊號.
    ''' </summary>
    Public Sub SetColseOrder(sender As Object, e As EventArgs)
        Dim btn = DirectCast(sender, Guna.UI2.WinForms.Guna2CircleButton)
        ' The key comes from the name suffix, as in SetReOrder, so the same rules apply about
        ' underscores and the primary key.
        Dim dr_AccList As DataRow = dt_Acc_List.Rows.Find(btn.Name.Split("_")(1))
        ' A missing row ends the click with no action sent.
        If dr_AccList Is Nothing Then Exit Sub

        '去判斷庫存值，如果庫存值為零的話，則清倉為查無庫存
        If dr_AccList("庫存") = 0 Then CTActionCenter.SetActionCenter("查無庫存", dr_AccList)
        ' Complementary to the test above, so a numeric 庫存 value sends exactly one of the two
        ' actions, together with the same data row.
        If dr_AccList("庫存") <> 0 Then CTActionCenter.SetActionCenter("同步清倉", dr_AccList)
    End Sub
End Class
