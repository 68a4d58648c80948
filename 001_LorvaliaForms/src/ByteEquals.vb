Imports Microsoft.VisualBasic
''' <summary>
''' 判断两个Byte数组是否相等
''' </summary>
''' <remarks></remarks>
Public Class ByteEquals


    ''' <summary>
    ''' 判断两个Byte数组是否相等
    ''' </summary>
    ''' <param name="b1">需要判断的第一个Byte数组</param>
    ''' <param name="b2">需要判断的第二个Byte数组</param>
    ''' <returns>True 表示相等 false表示不等</returns>
    ''' <remarks></remarks>
    Public Shared Function isEquals(ByVal b1 As Byte(), ByVal b2 As Byte()) As Boolean
        ' A Nothing array on either side gives False, so two Nothing arrays are not equal.
        If b1 Is Nothing Or b2 Is Nothing Then
            Return False
        End If

        If b1.Length <> b2.Length Then
            Return False
        End If

        Dim i As Integer
        For i = 0 To b1.Length - 1
            If b1(i) <> b2(i) Then
                Return False
            End If
        Next

        ' Two empty arrays count as equal.
        Return True
    End Function

End Class
