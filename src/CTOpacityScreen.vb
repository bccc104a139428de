''' <summary>
''' Keeps a group of other forms pinned to this form whenever it moves while visible. FenriRen takes
''' its exact location, and the action center is centered over it. Most panels sit just right of
''' FenriRen's menu and just below its header, and three forms anchor near FenriRen's right edge;
''' only forms that are currently visible are moved.
''' </summary>
Public Class CTOpacityScreen
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim paras As CreateParams = MyBase.CreateParams
            ' Clears the Win32 WS_CLIPCHILDREN style bit, so painting this form no longer excludes
            ' the areas of its child controls.
            paras.Style = paras.Style And (Not &H2000000)
            Return paras
        End Get
    End Property


    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CTOpacityScreen_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' A hidden form skips all the syncing below, so the other forms stay where they are.
        If Not Me.Visible Then Exit Sub
        '透明幕布Move 交易窗体帮同步更新
        With FenriRen
            .Location = Me.Location
        End With
        '透明幕布Move 操作中心帮同步更新
        With CTActionCenter
            ' Centers the action center; for example, a 1000-wide form with a 400-wide action
            ' center gives X offset (1000-400)/2 = 300, and the Double result is rounded back to
            ' Integer.
            If .Visible Then .Location = New Point(Me.Location.X + (Me.Width - .Width) / 2, Me.Location.Y + (Me.Height - .Height) / 2)
        End With
        '透明幕布Move 备份面板同步更新
        With CTBackup
            ' The offset is the menu width plus 6 to the right and the header height plus 3 down,
            ' which is the same content-area slot the later panels use.
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
        End With
        '透明幕布Move
        With FenriRenModule
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
            ' Both operands of And are evaluated; once TopMost is set, this bring-to-front runs
            ' only the first time.
            If .Visible And Not .TopMost Then .BringToFront() : .TopMost = True
        End With
        '透明幕布Move
        With CTExchangeList
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
            If .Visible And Not .TopMost Then .BringToFront() : .TopMost = True
        End With
        '透明幕布Move
        With CTFollowTrading
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
            If .Visible And Not .TopMost Then .BringToFront() : .TopMost = True
        End With
        '透明幕布Move
        With CTMoneymanagement
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
        End With
        '透明幕布Move
        With CTNotify
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
        End With
        '透明幕布Move
        With CTRing
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
        End With
        With CTShortCut
            ' This position is measured from FenriRen's width rather than its menu, 334 in from
            ' its right edge and 71 down.
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.Width - 334, Me.Location.Y + 71)
        End With
        With CTMessages
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.Width - 334, Me.Location.Y + 71)
        End With

        With CTMessagesNotice
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.Width - 334, Me.Location.Y + 71)
        End With
        '透明幕布Move
        With CTGroupStrategyList
            If .Visible Then .Location = New Point(Me.Location.X + FenriRen.pnMenu.Width + 6, Me.Location.Y + FenriRen.pnHeader.Height + 3)
        End With
    End Sub
End Class
