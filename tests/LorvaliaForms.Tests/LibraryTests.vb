''' <summary>
''' Checks the library's static helpers and its two instance classes against fixed inputs and exact
''' expected outputs. The helpers cover number grouping, amounts written in Chinese words, byte
''' array comparison, MD5 digests, keyed text encryption, key lookup in delimited text, and bitmap
''' cutting and frame building. Each test builds its own strings, arrays or bitmaps in memory and
''' shares no state with the others, so the tests may run in any order. Several cases confirm that
''' bad input gives a marker value or message string rather than an exception.
''' </summary>
Public Class LibraryTests

    <Fact>
    Public Sub NumFiltGroupsDigitsInFoursAndKeepsTheSign()
        ' Digits are grouped in fours from the right, so 123456789 splits as 1, 2345, 6789. A
        ' four-digit number gets no comma, and empty input gives the text Err.
        Assert.Equal("1,2345,6789", NumberFilt.NumFilt("123456789"))
        Assert.Equal("-1234", NumberFilt.NumFilt("-1234"))
        Assert.Equal("Err", NumberFilt.NumFilt(""))
    End Sub

    <Fact>
    Public Sub ConvertToChineseNumWritesTheAmountInWords()
        Assert.Equal("一万零五十元整", ChineseNum.ConvertToChineseNum(10050))
        Assert.Equal("(负)五元整", ChineseNum.ConvertToChineseNum(-5))
        Assert.Equal("一亿元整", ChineseNum.ConvertToChineseNum(100000000))
        Assert.Equal("零元整", ChineseNum.ConvertToChineseNum(0))
    End Sub

    <Fact>
    Public Sub IsEqualsComparesLengthAndEveryByte()
        Assert.True(ByteEquals.isEquals(New Byte() {1, 2, 3}, New Byte() {1, 2, 3}))
        Assert.False(ByteEquals.isEquals(New Byte() {1, 2, 3}, New Byte() {1, 2, 4}))
        Assert.False(ByteEquals.isEquals(New Byte() {1, 2}, New Byte() {1, 2, 3}))
        Assert.False(ByteEquals.isEquals(Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub MD5GivesThe32OrThe16CharacterDigest()
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", TextToMD5.MD5("abc"))
        ' The 16-character form is characters 9 to 24 of the 32-character digest, as the two
        ' expected strings show.
        Assert.Equal("3cd24fb0d6963f7d", TextToMD5.MD5("abc", 16))
        Assert.Equal("a7bac2239fcdcb3a067903d8077c4a07", TextToMD5.MD5("中文"))
    End Sub

    <Fact>
    Public Sub TextSecurityDecryptsWhatItEncryptedOnlyWithTheSameKey()
        Dim Security As New TextSecurity("key one")
        Dim Secret As String = Security.EncryptText("卡号 6225 8801")
        Assert.NotEqual("卡号 6225 8801", Secret)
        Assert.Equal("卡号 6225 8801", Security.DecryptText(Secret))
        ' Failures come back as message strings: a different key yields the bad-format message,
        ' and empty input yields the empty-string message.
        Assert.Equal("解密的字符串格式不正确", New TextSecurity("key two").DecryptText(Secret))
        Assert.Equal("字符串不能为空", Security.EncryptText(""))
    End Sub

    <Fact>
    Public Sub KeyReadsTheValueUpToTheSeparator()
        Assert.Equal("li", Request.Key("id=7&name=li", "name"))
        Assert.Equal("7", Request.Key("id=7&name=li", "ID"))
        Assert.Equal("", Request.Key("id=7", "name"))
        Assert.Equal("", Request.Key("name", "name"))
        ' The key is matched case-insensitively and as a whole name, so myname=wu does not match
        ' name. The third argument names the separator.
        Assert.Equal("li", Request.Key("myname=wu&name=li", "name"))
        Assert.Equal("2", Request.Key("a=1" & vbCrLf & "b=2", "b", "vbcrlf"))
    End Sub

    <Fact>
    Public Sub CutPhotoCopiesTheChosenColumnAndFailsWithZero()
        Using Picture As New Bitmap(40, 10)
            Picture.SetPixel(10, 0, Color.Red)
            ' Column 2 of 4 in a 40-pixel-wide picture is the 10-pixel strip starting at x 10, so
            ' columns count from 1. A count of zero returns 0 instead of a bitmap.
            Dim Column As Bitmap = New CutPictures().Cut_Photo(Picture, 2, 4, 0)
            Assert.Equal(10, Column.Width)
            Assert.Equal(Color.Red.ToArgb(), Column.GetPixel(0, 0).ToArgb())
            Assert.Equal(0, New CutPictures().Cut_Photo(Picture, 1, 0, 0))
        End Using
    End Sub

    <Fact>
    Public Sub ChangeSizeDrawsTheBottomEdgeBetweenItsCorners()
        Dim Corner As New Bitmap(4, 4), Edge As New Bitmap(32, 4), Other As New Bitmap(2, 4)
        Using g As Graphics = Graphics.FromImage(Edge)
            g.Clear(Color.Red)
        End Using
        Dim Frame As Bitmap = New CutPictures().ChangeSize(40, 20, Corner, Edge, Corner, Other, Other, Corner, Edge, Corner)
        ' In a 40 by 20 frame with 4-pixel corners, the bottom edge fills x 4 to 35 of the last
        ' row. Pixel 3 still belongs to the transparent corner.
        Assert.Equal(Color.Red.ToArgb(), Frame.GetPixel(4, 19).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), Frame.GetPixel(35, 19).ToArgb())
        Assert.Equal(0, Frame.GetPixel(3, 19).A)
    End Sub

End Class
