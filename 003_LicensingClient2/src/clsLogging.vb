' Writes tab-separated web service log lines to the application's file log, which the constructor
' redirects to the application's own directory. Request and response lines are written only while
' LogEntireTraffic is set, but error lines are always written. Each line is flushed at once.
Option Strict On
Option Explicit On
Option Infer Off


Friend Class clsLogging

#Region " members "
    Private Const mcWSReqPrefix As String = "WSReq-"
    Private Const mcWSReqResponse As String = "WSResp-"
    Private Const mcWSReqError As String = "WSErr-"
    ''' <summary>
    ''' Defaults to False, so request and response lines are dropped until a caller sets
    ''' LogEntireTraffic.
    ''' </summary>
    Private m_LogEntireTraffic As Boolean
    Friend Property LogEntireTraffic() As Boolean
        Get
            Return m_LogEntireTraffic
        End Get
        Set(ByVal Value As Boolean)
            m_LogEntireTraffic = Value
        End Set
    End Property
#End Region

    Public Sub New()
        Dim LogPath As String = GetLogFilePath()
        ' Location must be Custom for the writer to use the CustomLocation folder set next.
        My.Application.Log.DefaultFileLogWriter.Location = Logging.LogFileLocation.Custom
        My.Application.Log.DefaultFileLogWriter.CustomLocation = LogPath
    End Sub

    Private Function GetLogFilePath() As String
        Return My.Application.Info.DirectoryPath
    End Function

    Friend Sub LogWSRequest(ByVal functionName As String, ByVal sParameters As String)
        Dim msg As String = ""

        If m_LogEntireTraffic Then
            msg = Date.Now.ToString
            ' For example, "WSReq-", the function name and the parameters each follow the
            ' timestamp after a tab.
            msg = msg & vbTab & mcWSReqPrefix
            msg = msg & vbTab & functionName
            msg = msg & vbTab & sParameters
            LogMsg(msg)
        End If
    End Sub

    Friend Sub LogWSResponse(ByVal functionName As String, ByVal response As String)
        Dim msg As String = ""

        If m_LogEntireTraffic Then
            msg = Date.Now.ToString
            msg = msg & vbTab & mcWSReqResponse
            msg = msg & vbTab & functionName
            msg = msg & vbTab & response
            LogMsg(msg)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the traffic methods, this writes regardless of LogEntireTraffic.
    ''' </summary>
    Friend Sub LogError(ByVal functionName As String, ByVal errMsg As String)
        Dim msg As String = ""

        msg = Date.Now.ToString
        msg = msg & vbTab & mcWSReqError
        msg = msg & vbTab & functionName
        msg = msg & vbTab & errMsg
        LogMsg(msg)
    End Sub

    Private Sub LogMsg(ByVal msg As String)
        My.Application.Log.DefaultFileLogWriter.WriteLine(msg)
        ' Flushing after each line puts it on disk before the method returns.
        My.Application.Log.DefaultFileLogWriter.Flush()
    End Sub

End Class
