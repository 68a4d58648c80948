Imports System.IO

Public Class RulesTests

    <Fact>
    Public Sub SoftAgentReadsEachFieldOfAgentDbOrItsDefault()
        ' The four comma fields are the name, the URL, the download name and the agent ID.
        TestData.WithAgentFile("卡管家,http://a.example,a.rar,42",
            Sub()
                Assert.Equal("卡管家", SoftAgent.SoftName())
                Assert.Equal("http://a.example", SoftAgent.SoftUrl())
                Assert.Equal("a.rar", SoftAgent.SoftDownName())
                Assert.Equal("42", SoftAgent.SoftAgentID())
            End Sub)
        ' With only two fields, the download name and agent ID fall back to their defaults.
        TestData.WithAgentFile("A,B",
            Sub()
                Assert.Equal("cardmanager.rar", SoftAgent.SoftDownName())
                Assert.Equal("0", SoftAgent.SoftAgentID())
            End Sub)
        ' Text without a comma gives the default name.
        TestData.WithAgentFile("no comma", Sub() Assert.Equal("信用卡管理系统", SoftAgent.SoftName()))
    End Sub

    <Fact>
    Public Sub APDateTableFillsColumnsByPositionAndTakesOneDataSet()
        Dim Table As New APDateTable("T")
        ' Fields split on ‖ are put into the columns in order; a line with only a date leaves the
        ' others DBNull.
        Table.Add("2016-03-05‖周六‖100.5‖1")
        Table.Add("2016-03-06")
        Assert.Equal(#3/5/2016#, Table.DataTable.Rows(0)("APDay"))
        Assert.Equal("周六", Table.DataTable.Rows(0)("APWeek"))
        Assert.Equal(100.5D, Table.DataTable.Rows(0)("APMoney"))
        Assert.Equal(1S, Table.DataTable.Rows(0)("isAP"))
        Assert.True(IsDBNull(Table.DataTable.Rows(1)("APMoney")))
        ' The first call returns a DataSet holding this very table; a second throws, since a
        ' DataTable can belong to only one DataSet.
        Assert.Same(Table.DataTable, Table.DataSet().Tables(0))
        Assert.ThrowsAny(Of ArgumentException)(Sub() Table.DataSet())
    End Sub

    <Fact>
    Public Sub NumFiltGroupsCardNumbersAndDropsAZeroFraction()
        Assert.Equal("6225 8801 2345 6789", NumberFilt.NumFilt("6225880123456789"))
        ' Digits group in fours from the right of the integer part, the sign stays in front and
        ' the fraction is kept.
        Assert.Equal("-1,2345.5", NumberFilt.NumFilt("-12345.5", ","))
        ' A fraction of zeros is dropped, and empty input gives Err.
        Assert.Equal("12", NumberFilt.NumFilt("12.00"))
        Assert.Equal("Err", NumberFilt.NumFilt(""))
    End Sub

End Class
