Public Class SqlDBParam
    Private Shared m_HostIP As String
    Private Shared m_DBPass As String
    Private Shared m_DBName As String
    Private Shared m_DBUser As String
    Private Shared m_DBCharSet As String
    Private Shared m_DBPort As Integer

    Public Shared Property HostIP() As String
        Get
            Return m_HostIP
        End Get
        Set(ByVal value As String)
            m_HostIP = value
        End Set
    End Property

    Public Shared Property DBUser() As String
        Get
            Return m_DBUser
        End Get
        Set(ByVal value As String)
            m_DBUser = value
        End Set
    End Property

    Public Shared Property DBPass() As String
        Get
            Return m_DBPass
        End Get
        Set(ByVal value As String)
            m_DBPass = value
        End Set
    End Property

    Public Shared Property DBName() As String
        Get
            Return m_DBName
        End Get
        Set(ByVal value As String)
            m_DBName = value
        End Set
    End Property

    Public Shared Property DBCharSet() As String
        Get
            Return m_DBCharSet
        End Get
        Set(ByVal value As String)
            m_DBCharSet = value
        End Set
    End Property

    Public Shared Property DBProt() As Integer
        Get
            Return m_DBPort
        End Get
        Set(ByVal value As Integer)
            m_DBPort = value
        End Set
    End Property
End Class
