Imports System.Threading.Thread
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Sends one request over TCP and collects the reply, whose first 200 bytes are a text header. The
''' header's Len and ResultValue keys give the body length and the status. Body bytes are buffered
''' until exactly Len have arrived or 8 idle seconds pass. Result holds the status or an error
''' message. When it is "OK", the body is decompressed and the first table is exposed through Data
''' as a DataView.
''' </summary>
Public Class Sockets

    Private m_SocketResult As String

    Private m_SocketData As DataView


    Public Property Result() As String
        Get
            Return m_SocketResult
        End Get
        Set(ByVal value As String)
            m_SocketResult = value
        End Set
    End Property

    Public Property Data() As DataView
        Get
            Return m_SocketData
        End Get
        Set(ByVal value As DataView)
            m_SocketData = value
        End Set
    End Property


    Public Sub TcpSocket(ByVal SendMsg As String, ByVal IP As String, ByVal Ports As Integer)

        Dim Tsocket As New TcpClient

        ' -1 marks "header not parsed yet"; after parsing it holds the expected body length.
        Dim Tcount As Integer = -1

        Dim recvStream As New System.IO.MemoryStream
        Dim headStream As New System.IO.MemoryStream '200 字节的头部可能分几次到达
        '//接收缓冲区
        Dim Pos As Integer
        Dim timeNow As DateTime

        Dim HeadBytes() As Byte = New Byte(199) {}

        '初始化连接
        Try
            '发起Socket连接
            Tsocket.Connect(IP, Ports)

            '发送数据
            Dim bt As Byte() = System.Text.Encoding.Default.GetBytes(SendMsg + "&hu=yp&")
            Tsocket.GetStream.Write(bt, 0, bt.Length)

            ' timeNow records the last send or receive and drives the 8-second idle timeout below.
            timeNow = Now
        Catch ex As Exception
            '不等于OK则为其它异常码
            Result = ex.Message
            Exit Sub
        End Try

        While True
            If Tsocket.GetStream.DataAvailable Then
                Try
                    ' Exactly the bytes currently available are read, so one chunk may hold part
                    ' of the header, the whole header, or body bytes.
                    Dim btLen As Integer = Tsocket.Available

                    Dim reads(btLen - 1) As Byte
                    Tsocket.GetStream.Read(reads, 0, reads.Length)

                    ' A chunk that brings the buffered header to exactly 200 bytes falls to the
                    ' next branch, which parses it.
                    If Tcount = -1 AndAlso headStream.Length + btLen < 200 Then
                        headStream.Write(reads, 0, btLen) '头部未收全，先存起来
                    ElseIf Tcount = -1 Then
                        ' The buffered header pieces are merged with this chunk, so the header and
                        ' the start of the body sit in one array.
                        headStream.Write(reads, 0, btLen) : reads = headStream.ToArray() : btLen = reads.Length
                        Array.Copy(reads, HeadBytes, 200)
                        ' Key returns its text untyped, so a missing or non-numeric Len fails the
                        ' conversion to Integer and is reported by the Catch below.
                        Tcount = Request.Key(System.Text.Encoding.Default.GetString(HeadBytes), "Len")
                        Result = Request.Key(System.Text.Encoding.Default.GetString(HeadBytes), "ResultValue")

                        ' For example, with Len=1000 a first read of 1500 bytes gives 1300 body
                        ' bytes, which is more than announced and is rejected.
                        If Tcount < 0 OrElse btLen - 200 > Tcount Then
                            Throw New System.IO.InvalidDataException()
                        End If

                        Pos = Pos + (btLen - 200)

                        recvStream.Write(reads, 200, btLen - 200)

                    Else
                        ' Any chunk that would push the body past Len is treated as corrupt.
                        If btLen > Tcount - Pos Then
                            Throw New System.IO.InvalidDataException()
                        End If
                        recvStream.Write(reads, 0, btLen)
                        Pos = Pos + btLen
                    End If

                Catch ex As Exception
                    Result = "接收数据错误," + ex.Message
                    Exit While
                End Try
                timeNow = Now
            Else
                ' The loop ends normally only when no data is pending and the body count equals
                ' Len; a header with Len=0 finishes at once.
                If Pos = Tcount Then
                    Exit While '接收完毕，退出循环
                Else
                    ' DateDiff counts whole seconds, so the wait ends after more than 8 seconds
                    ' with no data.
                    If DateDiff(DateInterval.Second, timeNow, Now) > 8 Then
                        Result = "接收数据超时，请重试"
                        Exit While
                    End If
                End If

            End If
        End While


        ' Decompression is attempted only when the header status was exactly "OK".
        If Result = "OK" Then
            Try
                Data = DataOperation.RetrieveDataSetDecompress(recvStream.ToArray()).Tables(0).DefaultView

            Catch ex As Exception
                Result = ex.Message
            End Try
        End If
        '正常大于等于1，返回一条为OK表示插入成功 ，非OK为其它异常状况
        If InStr(Result, "成功") > 0 Then
            Result = "OK"
        End If

        recvStream.Close()
        recvStream = Nothing

        Tsocket.Close()
        Tsocket = Nothing

    End Sub
End Class
