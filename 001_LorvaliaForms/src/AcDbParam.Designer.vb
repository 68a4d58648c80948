Public Class AcDBParam
    Private Shared m_Connect As String


    Public Shared Property Connect() As String
        Get
            Return m_Connect
        End Get
        Set(ByVal value As String)
            m_Connect = value
        End Set
    End Property
End Class
