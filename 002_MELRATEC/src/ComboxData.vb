''' <summary>下拉框的一项：数字键为 Key，文字键为 strkey，显示 Text</summary>
Public Class ComboxData
    Public Property Key As Integer
    Public Property strkey As String
    Public Property Text As String

    ''' <summary>
    ''' strkey is also set to the key's text, so 7 gives "7" and either Key or strkey can serve as
    ''' ValueMember.
    ''' </summary>
    Sub New(ByVal Key As Integer, ByVal Text As String)
        Me.Key = Key
        Me.strkey = CStr(Key)
        Me.Text = Text
    End Sub

    ''' <summary>
    ''' Key is left at 0 for items built from a text key.
    ''' </summary>
    Sub New(ByVal strkey As String, ByVal Text As String)
        Me.strkey = strkey
        Me.Text = Text
    End Sub

    ''' <summary>
    ''' Returns Text, so the item shows its text even without a DisplayMember.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class
