''' <summary>
''' Counts cards and sums 还款额度 for one 客户ID in CardDataTable.CardManageTable, turning an empty
''' (DBNull) Compute result into "0".
''' </summary>
Public Class DAL_MasterCount
    Public Function Count(ByVal CMID As Int32) As MasterProperties
        Dim tc As New MasterProperties
        Dim tmp As String
        tmp = CardDataTable.CardManageTable.Compute("count(cid)", "客户ID=" & CMID) & ""
        tc.CardCount = IIf(tmp = "", "0", tmp)

        tmp = CardDataTable.CardManageTable.Compute("sum(还款额度)", "客户ID=" & CMID) & ""
        tc.CardPriceCount = IIf(tmp = "", "0", tmp)
        Return tc
    End Function
End Class
