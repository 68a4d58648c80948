Partial Public Class TradingAP
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Both LostFocus handlers turn an emptied box into 0, so Int() and -= on the Text here never
    ''' get an empty string, which would fail to convert.
    ''' </summary>
    Private Sub fdtxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles fdtxt.LostFocus
        If fdtxt.Text = "" Then fdtxt.Text = 0
    End Sub

    Private Sub fctxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles fctxt.LostFocus
        If fctxt.Text = "" Then fctxt.Text = 0
    End Sub

    ''' <summary>
    ''' txt is the source box's name, matched exactly. Because of the ElseIf order, only the first
    ''' other enabled box holding at least val is lowered, and if none qualifies nothing changes.
    ''' Example: val 30 from fctxt, with fdtxt 20 and cyTxt 50, leaves cyTxt at 20.
    ''' </summary>
    Private Sub AutoChangeValue(ByVal txt As String, ByVal val As Integer)
        If fctxt.Enabled AndAlso txt <> "fctxt" AndAlso Int(fctxt.Text) >= val Then
            fctxt.Text -= val
        ElseIf fdtxt.Enabled AndAlso txt <> "fdtxt" AndAlso Int(fdtxt.Text) >= val Then
            fdtxt.Text -= val
        ElseIf cyTxt.Enabled AndAlso txt <> "cyTxt" AndAlso Int(cyTxt.Text) >= val Then
            cyTxt.Text -= val
        ElseIf ybtxt.Enabled AndAlso txt <> "ybtxt" AndAlso Int(ybtxt.Text) >= val Then
            ybtxt.Text -= val
        ElseIf msTxt.Enabled AndAlso txt <> "msTxt" AndAlso Int(msTxt.Text) >= val Then
            msTxt.Text -= val
        End If
    End Sub

    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        PanelEx2.Visible = False
        ButtonX7.Enabled = True
        LabelX28.Visible = False
        ProgressBarX1.Visible = False
    End Sub

    Private Sub TempLateList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempLateList.SelectedIndexChanged
    End Sub

End Class
