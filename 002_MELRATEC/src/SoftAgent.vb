''' <summary>
''' Reads Agent.db from the startup folder and returns one comma-separated field per function: index
''' 0 is the name, 1 the URL, 2 the download file and 3 the agent ID. Each call rereads the file and
''' shares no state. A missing field or comma-free text yields a hard-coded default, but an
''' unreadable file throws before any default applies.
''' </summary>
Public Class SoftAgent
    '代理软件中相关信息
    Public Shared Function SoftName() As String
        Dim AgentInfo As String
        Dim str As String
        AgentInfo = My.Computer.FileSystem.ReadAllText(System.Windows.Forms.Application.StartupPath & "\Agent.db", System.Text.Encoding.Default)
        ' Text with no comma counts as unconfigured. For index 0 the Try cannot fail, since Split
        ' always returns at least one element.
        If InStr(AgentInfo, ",") > 0 Then
            Try
                str = AgentInfo.Split(",")(0)
            Catch ex As Exception
                str = "信用卡管理系统"
            End Try
        Else
            Return "信用卡管理系统"
        End If
        Return str
    End Function

    Public Shared Function SoftUrl() As String
        Dim AgentInfo As String
        Dim str As String
        AgentInfo = My.Computer.FileSystem.ReadAllText(System.Windows.Forms.Application.StartupPath & "\Agent.db", System.Text.Encoding.Default)
        If InStr(AgentInfo, ",") > 0 Then
            Try
                str = AgentInfo.Split(",")(1)
            Catch ex As Exception
                str = "http://www.cardmanager.example"
            End Try
        Else
            Return "http://www.cardmanager.example"
        End If
        Return str
    End Function

    Public Shared Function SoftDownName() As String
        Dim AgentInfo As String
        Dim str As String
        AgentInfo = My.Computer.FileSystem.ReadAllText(System.Windows.Forms.Application.StartupPath & "\Agent.db", System.Text.Encoding.Default)
        If InStr(AgentInfo, ",") > 0 Then
            Try
                ' Fields come back untrimmed. With text "A,B", index 2 is out of range, so the
                ' catch supplies the default file name.
                str = AgentInfo.Split(",")(2)
            Catch ex As Exception
                str = "cardmanager.rar"
            End Try
        Else
            Return "cardmanager.rar"
        End If
        Return str
    End Function

    Public Shared Function SoftAgentID() As String
        Dim AgentInfo As String
        Dim str As String
        AgentInfo = My.Computer.FileSystem.ReadAllText(System.Windows.Forms.Application.StartupPath & "\Agent.db", System.Text.Encoding.Default)
        If InStr(AgentInfo, ",") > 0 Then
            Try
                str = AgentInfo.Split(",")(3)
            Catch ex As Exception
                ' The Integer 0 becomes the string "0" here and at the Return below.
                str = 0
            End Try
        Else
            Return 0
        End If
        Return str
    End Function

End Class
