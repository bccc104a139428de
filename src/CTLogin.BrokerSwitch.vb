' Switches the login window from one broker to another and tidies up after the broker it leaves. A
' click on a broker button first works on the broker still named on Btn_Login. It closes that
' broker's API window, deletes its log files and moves its DLLs out of Dir into that broker's
' folder under the application's API directory. Only then is the new name written to
' Btn_Login.Text, saved to My.Settings.Broker_Name and used to decide which controls show.
' Btn_Login.Text is the state these methods share, and the Load handler restores it on the next
' run, so the clean-up calls must run before the text is overwritten.
Partial Public Class CTLogin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 MoveFileA moves a file in one step and returns nonzero on success. It does not
    ''' overwrite an existing target or create missing folders: in either case it returns zero and
    ''' the source stays where it was.
    ''' </summary>
    Public Declare Function MoveFile Lib "kernel32" Alias "MoveFileA" (ByVal lpExistingFileName As String,
                                    ByVal lpNewFileName As String) As Long

    ''' <summary>
    ''' One handler serves all seven broker buttons. The sender is cast to Guna2ImageButton, so only
    ''' buttons of that type may be wired here, and the button's Name picks the new broker.
    ''' </summary>
    Private Sub Btn_Yuanta_Click(sender As Object, e As EventArgs) Handles Btn_Yuanta.Click, Btn_SinoPac.Click, Btn_Huannan.Click, Btn_Capital.Click, Btn_Concord.Click, Btn_KGI.Click, Btn_PFCF.Click
        Dim Btn = CType(sender, Guna.UI2.WinForms.Guna2ImageButton)
        ' No switch happens while the login panel is shown: nothing is closed, deleted or moved,
        ' and the broker name stays as it is.
        If Pn_Login.Visible = True Then Exit Sub
        ' Error boxes shown for the previous broker are cleared before the switch.
        GroupBox_CreateError.Hide()
        GroupBox_APIError.Hide()
        ' These three calls read Btn_Login.Text before the Select below overwrites it, so they act
        ' on the outgoing broker. For example, going from 群益 to 凱基 closes API_Capital, deletes the
        ' .txt files in CapitalLog and moves the five Capital files into API\Capital\. Clicking
        ' the broker already chosen runs them on that same broker.
        SetDelFROM(Btn_Login.Text)
        SetDelLog(Btn_Login.Text) '移除log檔案
        SetMoveDLL(Btn_Login.Text) '移到相對路徑


        ' Maps the button Name to the broker's Chinese name, which is the key the other broker
        ' methods in this class match on. A Name not listed leaves Btn_Login.Text as it was.
        Select Case Btn.Name
            Case "Btn_Yuanta"
                Btn_Login.Text = "元大"
            Case "Btn_SinoPac"
                Btn_Login.Text = "永豐"
            Case "Btn_Huannan"
                Btn_Login.Text = "華南"
            Case "Btn_Capital"
                Btn_Login.Text = "群益"
            Case "Btn_Concord"
                Btn_Login.Text = "康和"
            Case "Btn_KGI"
                Btn_Login.Text = "凱基"
            Case "群益"
                Btn_Login.Text = "群益"
            Case "Btn_PFCF"
                Btn_Login.Text = "統一"
        End Select
        ' Saved at once, so the Load handler offers this broker on the next start.
        SetChangeBroker(Btn_Login.Text)
        ' Both read Btn_Login.Text, so they must follow its assignment above.
        SetPFCFOnly()
        SetLagOnly()
        ' The install label is built from the new name, e.g. 凱基 gives 安裝凱基API.
        Lab_SetupAPI.Text = "安裝" & Btn_Login.Text & "API"
    End Sub
    ''' <summary>
    ''' Puts the broker kept from the last run on the login button and the install page.
    ''' </summary>
    Private Sub CTLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load only restores the name and the visibility rules. No files are moved or deleted
        ' here, so whatever is in Dir at start-up stays as it is.
        Btn_Login.Text = My.Settings.Broker_Name
        Lab_SetupAPI.Text = "安裝" & Btn_Login.Text & "API"
        SetPFCFOnly()
        SetLagOnly()
    End Sub
    ''' <summary>
    ''' Closes the window of the named broker's API module, if one is open.
    ''' </summary>
    Public Sub SetDelFROM(sBorkerName As String)
        ' Form names do not always match button names: 華南 maps to API_Huanan while its button is
        ' Btn_Huannan. A name not listed leaves FormName empty.
        Dim FormName As String = ""
        Select Case sBorkerName
            Case "元大" : FormName = "API_Yuanta"
            Case "永豐" : FormName = "API_SinoPac"
            Case "華南" : FormName = "API_Huanan"
            Case "群益" : FormName = "API_Capital"
            Case "康和" : FormName = "API_Concord"
            Case "凱基" : FormName = "API_KGI"
            Case "統一" : FormName = "API_PFCF"
        End Select
        ' OpenForms looks the form up by its Name and returns Nothing when no such form is open,
        ' so calling this for a broker whose window is already closed does nothing.
        Dim F As Form = Application.OpenForms(FormName)
        If F IsNot Nothing Then F.Close()
    End Sub
    ''' <summary>
    ''' Deletes the .txt logs in the named folder under Dir ("" is Dir itself).
    ''' </summary>
    Public Sub SetDel_Txt(sFolder As String)
        ' Dir and sFolder are joined with no separator between them, so Dir needs a trailing
        ' separator for sFolder to name a subfolder. With "" this checks Dir itself. A missing
        ' folder means there is nothing to delete.
        If My.Computer.FileSystem.DirectoryExists(Dir & sFolder) = False Then Exit Sub
        ' Only .txt files at the top level are deleted. Subfolders and other extensions are kept.
        ' A file that cannot be deleted raises an exception that is not caught here, which stops
        ' the loop and leaves the remaining files.
        For Each F In My.Computer.FileSystem.GetFiles(Dir & sFolder, FileIO.SearchOption.SearchTopLevelOnly, "*.txt")
            My.Computer.FileSystem.DeleteFile(F)
        Next
    End Sub
    ''' <summary>
    ''' Deletes every file in the named folder under Dir.
    ''' </summary>
    Public Sub SetDel_File(sFolder As String)
        ' GetFiles with no pattern returns every file at the top level only, so subfolders and
        ' their contents survive. A failed delete throws and stops the loop, as in SetDel_Txt.
        If My.Computer.FileSystem.DirectoryExists(Dir & sFolder) = False Then Exit Sub
        For Each F In My.Computer.FileSystem.GetFiles(Dir & sFolder)
            My.Computer.FileSystem.DeleteFile(F)
        Next
    End Sub
    ''' <summary>
    ''' Keeps the chosen broker for the next run.
    ''' </summary>
    Public Sub SetChangeBroker(sBorkerName As String)
        ' Save writes the user settings now rather than at exit, so the choice survives even if
        ' the program ends abruptly.
        My.Settings.Broker_Name = sBorkerName
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Auto sign-in is offered for every broker but 統一.
    ''' </summary>
    Public Sub SetPFCFOnly()
        ' Visibility is worked out from the text, not stored, so this must be called again
        ' whenever Btn_Login.Text changes.
        Btn_AutoLogin.Visible = Btn_Login.Text <> "統一"
    End Sub
    ''' <summary>
    ''' The 群益 notice label shows only while 群益 is chosen.
    ''' </summary>
    Public Sub SetLagOnly()
        Lab_CapitalNotice.Visible = Btn_Login.Text = "群益"
    End Sub
    ''' <summary>
    ''' Each broker keeps its logs in its own place. 元大 deletes every top-level .txt in Dir itself,
    ''' not only its own. 康和 and 群益 delete .txt files in their log subfolders, and 凱基 deletes every
    ''' file in Logs. 永豐, 華南 and 統一 match none of these, so their logs are kept.
    ''' </summary>
    Public Sub SetDelLog(sBorkerName As String)
        If sBorkerName = "元大" Then SetDel_Txt("")
        If sBorkerName = "康和" Then SetDel_Txt("ConcordLog")
        If sBorkerName = "群益" Then SetDel_Txt("CapitalLog")
        If sBorkerName = "凱基" Then SetDel_File("Logs")
    End Sub
    ''' <summary>
    ''' Deletes from Dir the same per-broker files that SetMoveDLL moves, instead of moving them; 元大
    ''' has none. ICSharpCode.SharpZipLib.dll is listed under both 凱基 and 統一, and com.ddsc.BI.dll
    ''' under both 華南 and 統一. Deleting for one of these brokers therefore also removes the copy in
    ''' Dir that the other uses.
    ''' </summary>
    Public Sub SetDelDLL(BrokerName As String)
        Dim Title As String
        Select Case BrokerName
            Case "元大" 'none
            Case "群益"
                Title = Application.StartupPath & "\API\Capital\"
                ' Kill raises an error when the file does not exist, so each delete is guarded by
                ' FileExists. A file that is missing is simply skipped.
                If My.Computer.FileSystem.FileExists(Dir & "CTSecuritiesATL.dll") = True Then Kill(Dir & "CTSecuritiesATL.dll")
                If My.Computer.FileSystem.FileExists(Dir & "Interop.SKCOMLib.dll") = True Then Kill(Dir & "Interop.SKCOMLib.dll")
                If My.Computer.FileSystem.FileExists(Dir & "libsolclient_64.dll") = True Then Kill(Dir & "libsolclient_64.dll")
                If My.Computer.FileSystem.FileExists(Dir & "SKCOM.dll") = True Then Kill(Dir & "SKCOM.dll")
                If My.Computer.FileSystem.FileExists(Dir & "SKTradeLib.dll") = True Then Kill(Dir & "SKTradeLib.dll")
            Case "凱基"
                Title = Application.StartupPath & "\API\KGI\"
                If My.Computer.FileSystem.FileExists(Dir & "ICSharpCode.SharpZipLib.dll") = True Then Kill(Dir & "ICSharpCode.SharpZipLib.dll")
                If My.Computer.FileSystem.FileExists(Dir & "Interop.KGICGCAPIATLLib.dll") = True Then Kill(Dir & "Interop.KGICGCAPIATLLib.dll")
                If My.Computer.FileSystem.FileExists(Dir & "Package.dll") = True Then Kill(Dir & "Package.dll")
                If My.Computer.FileSystem.FileExists(Dir & "PushClient.dll") = True Then Kill(Dir & "PushClient.dll")
                If My.Computer.FileSystem.FileExists(Dir & "TradeCom.dll") = True Then Kill(Dir & "TradeCom.dll")
            Case "康和"
                Title = Application.StartupPath & "\API\Concord\"
                If My.Computer.FileSystem.FileExists(Dir & "Concord.API.Future.Client.dll") = True Then Kill(Dir & "Concord.API.Future.Client.dll")
                If My.Computer.FileSystem.FileExists(Dir & "Concord.SDK.Logging.dll") = True Then Kill(Dir & "Concord.SDK.Logging.dll")
                If My.Computer.FileSystem.FileExists(Dir & "Concord.SDK.Utility.dll") = True Then Kill(Dir & "Concord.SDK.Utility.dll")
                If My.Computer.FileSystem.FileExists(Dir & "ConcordsCAPIATL.dll") = True Then Kill(Dir & "ConcordsCAPIATL.dll")
                If My.Computer.FileSystem.FileExists(Dir & "ConcordsCAPIATLx64.dll") = True Then Kill(Dir & "ConcordsCAPIATLx64.dll")
                If My.Computer.FileSystem.FileExists(Dir & "Interop.ConcordsCAPIATLLib.dll") = True Then Kill(Dir & "Interop.ConcordsCAPIATLLib.dll")
                If My.Computer.FileSystem.FileExists(Dir & "log4net.dll") = True Then Kill(Dir & "log4net.dll")
            Case "華南"
                Title = Application.StartupPath & "\API\Huanan\"
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.BI.dll") = True Then Kill(Dir & "com.ddsc.BI.dll")
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.core.dll") = True Then Kill(Dir & "com.ddsc.core.dll")
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.nets.client.dll") = True Then Kill(Dir & "com.ddsc.nets.client.dll")
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.tool.dll") = True Then Kill(Dir & "com.ddsc.tool.dll")
                If My.Computer.FileSystem.FileExists(Dir & "HNTradeAPI.dll") = True Then Kill(Dir & "HNTradeAPI.dll")
                If My.Computer.FileSystem.FileExists(Dir & "HNSecuritiesATLx64.dll") = True Then Kill(Dir & "HNSecuritiesATLx64.dll")
                If My.Computer.FileSystem.FileExists(Dir & "SecuCompx64.dll") = True Then Kill(Dir & "SecuCompx64.dll")
            Case "永豐"
                Title = Application.StartupPath & "\API\SinoPac\"
                If My.Computer.FileSystem.FileExists(Dir & "libns.dll") = True Then Kill(Dir & "libns.dll")
                If My.Computer.FileSystem.FileExists(Dir & "msvcp100.dll") = True Then Kill(Dir & "msvcp100.dll")
                If My.Computer.FileSystem.FileExists(Dir & "msvcr100.dll") = True Then Kill(Dir & "msvcr100.dll")
                If My.Computer.FileSystem.FileExists(Dir & "SinoPacSorApiCA.dll") = True Then Kill(Dir & "SinoPacSorApiCA.dll")
                If My.Computer.FileSystem.FileExists(Dir & "SorApi.dll") = True Then Kill(Dir & "SorApi.dll")
                If My.Computer.FileSystem.FileExists(Dir & "SorApiCS.ini") = True Then Kill(Dir & "SorApiCS.ini")
            Case "統一"
                Title = Application.StartupPath & "\API\PFCF\"
                If My.Computer.FileSystem.FileExists(Dir & "SQuotaAPI.dll") = True Then Kill(Dir & "SQuotaAPI.dll")
                If My.Computer.FileSystem.FileExists(Dir & "RabbitMQ.Client.dll") = True Then Kill(Dir & "RabbitMQ.Client.dll")
                If My.Computer.FileSystem.FileExists(Dir & "PFCFAPI.dll") = True Then Kill(Dir & "PFCFAPI.dll")
                If My.Computer.FileSystem.FileExists(Dir & "pfcf.trade.dll") = True Then Kill(Dir & "pfcf.trade.dll")
                If My.Computer.FileSystem.FileExists(Dir & "pfcf.tool.dll") = True Then Kill(Dir & "pfcf.tool.dll")
                If My.Computer.FileSystem.FileExists(Dir & "Interop.FSCAPIATLLib.dll") = True Then Kill(Dir & "Interop.FSCAPIATLLib.dll")
                If My.Computer.FileSystem.FileExists(Dir & "ICSharpCode.SharpZipLib.dll") = True Then Kill(Dir & "ICSharpCode.SharpZipLib.dll")
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.BI.dll") = True Then Kill(Dir & "com.ddsc.BI.dll")
                If My.Computer.FileSystem.FileExists(Dir & "CGCAPIDll64.dll") = True Then Kill(Dir & "CGCAPIDll64.dll")
        End Select
    End Sub
    ''' <summary>
    ''' Moves each listed file of the named broker from Dir into StartupPath\API\ plus that broker's
    ''' folder: Capital, KGI, Concord, Huanan, SinoPac or PFCF. 元大 and any unlisted name move
    ''' nothing. The broker button handler calls this for the broker being left.
    ''' </summary>
    Public Sub SetMoveDLL(BrokerName As String)
        ' path1 and path2 swap roles from block to block. In every MoveFile call, though, the
        ' first argument is the file in Dir and the second is the same file name under Title.
        Dim Title, path1, path2 As String
        Select Case BrokerName
            Case "元大" 'none
            Case "群益"
                Title = Application.StartupPath & "\API\Capital\"
                ' Each file is checked on its own, so a broker whose files are only partly in Dir
                ' moves what is there and skips the rest.
                If My.Computer.FileSystem.FileExists(Dir & "CTSecuritiesATL.dll") = True Then
                    path1 = Dir & "CTSecuritiesATL.dll"
                    path2 = Title & "CTSecuritiesATL.dll"
                    ' The return value is not read. When the target already exists, or the API
                    ' folder is missing, the file stays in Dir and the switch carries on anyway.
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "Interop.SKCOMLib.dll") = True Then
                    path2 = Dir & "Interop.SKCOMLib.dll"
                    path1 = Title & "Interop.SKCOMLib.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "libsolclient_64.dll") = True Then
                    path1 = Dir & "libsolclient_64.dll"
                    path2 = Title & "libsolclient_64.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "SKCOM.dll") = True Then
                    path2 = Dir & "SKCOM.dll"
                    path1 = Title & "SKCOM.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "SKTradeLib.dll") = True Then
                    path1 = Dir & "SKTradeLib.dll"
                    path2 = Title & "SKTradeLib.dll"
                    MoveFile(path1, path2)
                End If
            Case "凱基"
                Title = Application.StartupPath & "\API\KGI\"
                ' SharpZipLib is also listed under 統一, so the copy in Dir goes to the folder of
                ' whichever of the two brokers is left first.
                If My.Computer.FileSystem.FileExists(Dir & "ICSharpCode.SharpZipLib.dll") = True Then
                    path2 = Dir & "ICSharpCode.SharpZipLib.dll"
                    path1 = Title & "ICSharpCode.SharpZipLib.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "Interop.KGICGCAPIATLLib.dll") = True Then
                    path1 = Dir & "Interop.KGICGCAPIATLLib.dll"
                    path2 = Title & "Interop.KGICGCAPIATLLib.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "Package.dll") = True Then
                    path2 = Dir & "Package.dll"
                    path1 = Title & "Package.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "PushClient.dll") = True Then
                    path1 = Dir & "PushClient.dll"
                    path2 = Title & "PushClient.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "TradeCom.dll") = True Then
                    path2 = Dir & "TradeCom.dll"
                    path1 = Title & "TradeCom.dll"
                    MoveFile(path2, path1)
                End If
            Case "康和"
                Title = Application.StartupPath & "\API\Concord\"
                If My.Computer.FileSystem.FileExists(Dir & "Concord.API.Future.Client.dll") = True Then
                    path1 = Dir & "Concord.API.Future.Client.dll"
                    path2 = Title & "Concord.API.Future.Client.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "Concord.SDK.Logging.dll") = True Then
                    path2 = Dir & "Concord.SDK.Logging.dll"
                    path1 = Title & "Concord.SDK.Logging.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "Concord.SDK.Utility.dll") = True Then
                    path1 = Dir & "Concord.SDK.Utility.dll"
                    path2 = Title & "Concord.SDK.Utility.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "ConcordsCAPIATL.dll") = True Then
                    path2 = Dir & "ConcordsCAPIATL.dll"
                    path1 = Title & "ConcordsCAPIATL.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "ConcordsCAPIATLx64.dll") = True Then
                    path1 = Dir & "ConcordsCAPIATLx64.dll"
                    path2 = Title & "ConcordsCAPIATLx64.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "Interop.ConcordsCAPIATLLib.dll") = True Then
                    path2 = Dir & "Interop.ConcordsCAPIATLLib.dll"
                    path1 = Title & "Interop.ConcordsCAPIATLLib.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "log4net.dll") = True Then
                    path1 = Dir & "log4net.dll"
                    path2 = Title & "log4net.dll"
                    MoveFile(path1, path2)
                End If
            Case "華南"
                Title = Application.StartupPath & "\API\Huanan\"
                ' com.ddsc.BI.dll is also listed under 統一, so the Dir copy lands in Huanan or PFCF
                ' depending on which broker is left.
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.BI.dll") = True Then
                    path2 = Dir & "com.ddsc.BI.dll"
                    path1 = Title & "com.ddsc.BI.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.core.dll") = True Then
                    path1 = Dir & "com.ddsc.core.dll"
                    path2 = Title & "com.ddsc.core.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.nets.client.dll") = True Then
                    path2 = Dir & "com.ddsc.nets.client.dll"
                    path1 = Title & "com.ddsc.nets.client.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.tool.dll") = True Then
                    path1 = Dir & "com.ddsc.tool.dll"
                    path2 = Title & "com.ddsc.tool.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "HNTradeAPI.dll") = True Then
                    path2 = Dir & "HNTradeAPI.dll"
                    path1 = Title & "HNTradeAPI.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "HNSecuritiesATLx64.dll") = True Then
                    path1 = Dir & "HNSecuritiesATLx64.dll"
                    path2 = Title & "HNSecuritiesATLx64.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "SecuCompx64.dll") = True Then
                    path2 = Dir & "SecuCompx64.dll"
                    path1 = Title & "SecuCompx64.dll"
                    MoveFile(path2, path1)
                End If
            Case "永豐"
                Title = Application.StartupPath & "\API\SinoPac\"
                If My.Computer.FileSystem.FileExists(Dir & "libns.dll") = True Then
                    path1 = Dir & "libns.dll"
                    path2 = Title & "libns.dll"
                    MoveFile(path1, path2)
                End If
                ' The C++ runtime files msvcp100 and msvcr100 are moved with this broker's set, so
                ' after leaving 永豐 they are no longer in Dir.
                If My.Computer.FileSystem.FileExists(Dir & "msvcp100.dll") = True Then
                    path2 = Dir & "msvcp100.dll"
                    path1 = Title & "msvcp100.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "msvcr100.dll") = True Then
                    path1 = Dir & "msvcr100.dll"
                    path2 = Title & "msvcr100.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "SinoPacSorApiCA.dll") = True Then
                    path2 = Dir & "SinoPacSorApiCA.dll"
                    path1 = Title & "SinoPacSorApiCA.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "SorApi.dll") = True Then
                    path1 = Dir & "SorApi.dll"
                    path2 = Title & "SorApi.dll"
                    MoveFile(path1, path2)
                End If
                ' SorApiCS.ini is moved with the DLLs, so the broker's configuration file leaves
                ' Dir too.
                If My.Computer.FileSystem.FileExists(Dir & "SorApiCS.ini") = True Then
                    path2 = Dir & "SorApiCS.ini"
                    path1 = Title & "SorApiCS.ini"
                    MoveFile(path2, path1)
                End If
            Case "統一"
                Title = Application.StartupPath & "\API\PFCF\"
                ' 統一 has the longest list, nine files, and two of them are shared with other
                ' brokers, as noted above.
                If My.Computer.FileSystem.FileExists(Dir & "SQuotaAPI.dll") = True Then
                    path1 = Dir & "SQuotaAPI.dll"
                    path2 = Title & "SQuotaAPI.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "RabbitMQ.Client.dll") = True Then
                    path2 = Dir & "RabbitMQ.Client.dll"
                    path1 = Title & "RabbitMQ.Client.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "PFCFAPI.dll") = True Then
                    path1 = Dir & "PFCFAPI.dll"
                    path2 = Title & "PFCFAPI.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "pfcf.trade.dll") = True Then
                    path2 = Dir & "pfcf.trade.dll"
                    path1 = Title & "pfcf.trade.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "pfcf.tool.dll") = True Then
                    path1 = Dir & "pfcf.tool.dll"
                    path2 = Title & "pfcf.tool.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "Interop.FSCAPIATLLib.dll") = True Then
                    path2 = Dir & "Interop.FSCAPIATLLib.dll"
                    path1 = Title & "Interop.FSCAPIATLLib.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "ICSharpCode.SharpZipLib.dll") = True Then
                    path1 = Dir & "ICSharpCode.SharpZipLib.dll"
                    path2 = Title & "ICSharpCode.SharpZipLib.dll"
                    MoveFile(path1, path2)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "com.ddsc.BI.dll") = True Then
                    path2 = Dir & "com.ddsc.BI.dll"
                    path1 = Title & "com.ddsc.BI.dll"
                    MoveFile(path2, path1)
                End If
                If My.Computer.FileSystem.FileExists(Dir & "CGCAPIDll64.dll") = True Then
                    path1 = Dir & "CGCAPIDll64.dll"
                    path2 = Title & "CGCAPIDll64.dll"
                    MoveFile(path1, path2)
                End If
        End Select
    End Sub


End Class
