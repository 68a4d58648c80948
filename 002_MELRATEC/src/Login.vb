''' <summary>
''' 程序的起始窗体：标题取自 Agent.db，并打开客户、还款安排与结算各窗体。
''' </summary>
Public Class Login

    Private Sub Login_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The window title comes from SoftAgent.SoftName.
        Me.Text = SoftAgent.SoftName()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Each button makes a new window with Show, which returns at once, so clicking twice opens
        ' two windows.
        Dim f As New CardMaster
        f.Show()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim f As New TradingAP
        f.Show()
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Dim f As New TradAP1
        f.Show()
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        Dim f As New Settlement
        f.Show()
    End Sub
End Class
