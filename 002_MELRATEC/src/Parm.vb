''' <summary>打开 CardManage 前设置的当前客户</summary>
Public Class Parm
    ''' <summary>
    ''' Shared, so one current customer is held for the whole program.
    ''' </summary>
    Public Shared Property CMID As Integer
    Public Shared Property CMCname As String = String.Empty
    Public Shared Property SalesName As String = String.Empty
End Class
