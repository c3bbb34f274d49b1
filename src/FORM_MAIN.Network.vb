Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Server Ping"

    ''' <summary>
    ''' The TELDEVIK server line, shown on its own label beside the network panel.
    ''' </summary>
    Public NETWORK_TELDEVIK As String

    ''' <summary>
    ''' Pings one server the way PING_LOCAL_NETOWRK pings the loopback address: only when a network
    ''' is available, logging the round trip on success. Returns the status line for the panel. The
    ''' host names come from the settings NETWORK_*_HOST.
    ''' </summary>
    Private Function PING_SERVER(HOST As String, SERVER_NAME As String) As String

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_CHK + "Checking " + SERVER_NAME + " Connection")

        If Not My.Computer.Network.IsAvailable Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "No Network Connection")
            Return ">> " + SERVER_NAME + ": No Network Connection"
        End If

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "Pinging " + SERVER_NAME)

        Try
            ' Send blocks the UI thread until a reply arrives or the timeout passes, so the timeout
            ' is kept short.
            Dim REPLY As PingReply = New Ping().Send(HOST, 1000)

            If REPLY.Status = IPStatus.Success Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + SERVER_NAME + " Ping:, " + REPLY.RoundtripTime.ToString + " ms")
                Return ">> " + SERVER_NAME + ": Online (" + REPLY.RoundtripTime.ToString + " ms)"
            End If

        Catch ex As Exception
        End Try

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "No Response From " + SERVER_NAME)
        Return ">> " + SERVER_NAME + ": Offline"

    End Function

    Private Sub SERVERS_PANEL_UPDATE()
        HOME_SERVERS_DATA.Text = NETWORK_LOCAL + Environment.NewLine + NETWORK_EXTERNAL + Environment.NewLine + NETWORK_EDMASTER + Environment.NewLine + NETWORK_CDNMASTER
    End Sub

    Private Sub PING_EXT_NETWORK()
        NETWORK_EXTERNAL = PING_SERVER(My.Settings.NETWORK_EXTERNAL_HOST, "External Network")
        SERVERS_PANEL_UPDATE()
    End Sub

    ''' <summary>
    ''' The versions label is filled from the ED master server's page, so a reply from the server is
    ''' followed by the versions check.
    ''' </summary>
    Private Sub PING_ED_MASTER()
        NETWORK_EDMASTER = PING_SERVER(My.Settings.NETWORK_EDMASTER_HOST, "ED Master Update Server")
        SERVERS_PANEL_UPDATE()
        If NETWORK_EDMASTER.Contains(": Online") Then DCS_HTML_VERSIONS_CHECK()
    End Sub

    Private Sub PING_ED_CDN()
        NETWORK_CDNMASTER = PING_SERVER(My.Settings.NETWORK_CDNMASTER_HOST, "CDN Update Server")
        SERVERS_PANEL_UPDATE()
    End Sub

    Private Sub PING_TELDEVIK_SERVER()
        NETWORK_TELDEVIK = PING_SERVER(My.Settings.NETWORK_TELDEVIK_HOST, "TELDEVIK Server")
        HOME_TELDEVIK_SERVERS_DATA.Text = "TELDEVIK Server Status:" + Environment.NewLine + NETWORK_TELDEVIK
    End Sub

    ''' <summary>
    ''' SZS is the earlier name of the TELDEVIK server. The versions label asks for the server first
    ''' and reads the versions list only when it answers.
    ''' </summary>
    Private Sub PING_SZS_SERVER()
        PING_TELDEVIK_SERVER()
        If NETWORK_TELDEVIK.Contains(": Online") Then CHECKSZSVERSIONS()
    End Sub

#End Region

#Region "Application Version Check"

    ''' <summary>
    ''' Reads the published version list for this utility (build, version and changelog lines, in
    ''' that order) from the TELDEVIK server and compares the version with the running assembly.
    ''' </summary>
    Private Sub CHECKSZSVERSIONS()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Latest Application Versions List:")

        Try
            Dim url As String = "http://" & My.Settings.NETWORK_TELDEVIK_HOST & "/DCS%20Updater%20Utility/Updater_Versions.txt"

            Dim APP_BUILD As String
            Dim APP_FULL_VER As String

            Using resp As WebResponse = WebRequest.Create(url).GetResponse()
                Using sr As New StreamReader(resp.GetResponseStream())
                    APP_BUILD = sr.ReadLine()
                    APP_FULL_VER = sr.ReadLine()
                End Using
            End Using

            Dim CURRENT_APP_VER As Version = Me.[GetType]().Assembly.GetName().Version
            Dim CURRENT_APP_BUILD As String = GetFileVersionInfo(My.Application.Info.DirectoryPath & "\" & "DCS Updater GUI Utility.exe").ToString
            Dim APP_TITLE As String = "DCS Updater / Launcher GUI Utility, Version: " & CURRENT_APP_VER.ToString & ", Build: " & CURRENT_APP_BUILD

            HOME_TELDEVIK_VERSIONS_DATA.Text = "Latest Public TELDEVIK DCS Updater Utility Versions:" & Environment.NewLine & ">> DCS Updater/Launcher Utility Version: " & APP_FULL_VER & Environment.NewLine & ">> DCS Updater/Launcher Utility Build: " & APP_BUILD

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Latest ED Updater Utility Version: " & APP_FULL_VER)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Latest ED Updater Utility Build: " & APP_BUILD)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Installed ED Updater Utility Version: " & CURRENT_APP_VER.ToString)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Installed ED Updater Utility Build: " & CURRENT_APP_BUILD)

            ' Compared as versions, so 2.10.0.0 is newer than 2.9.0.0.
            If New Version(APP_FULL_VER) > CURRENT_APP_VER Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Utility Update Available: " & APP_FULL_VER)
                APP_TITLE = APP_TITLE & ", * Update Available: Latest Version: " & APP_FULL_VER & " *"
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Utility Up to date: " & CURRENT_APP_VER.ToString)
            End If

            Me.Text = APP_TITLE
            APP_HOME_HEADER_LABEL.Text = APP_TITLE
            Me.Refresh()

        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Access Versions List")
        End Try

    End Sub

#End Region

End Class
