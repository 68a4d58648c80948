''' <summary>Calls each public class of the library once and prints what it gives.</summary>
Module Program
    ''' <summary>
    ''' Each library class is called once with fixed sample input, and each result goes to its own
    ''' console line in call order.
    ''' </summary>
    Sub Main()
        Console.WriteLine("NumberFilt:   " & NumberFilt.NumFilt("-123456789"))
        Console.WriteLine("ChineseNum:   " & ChineseNum.ConvertToChineseNum(10050))
        Console.WriteLine("ByteEquals:   " & ByteEquals.isEquals(New Byte() {1, 2}, New Byte() {1, 2}))
        Console.WriteLine("TextToMD5:    " & TextToMD5.MD5("abc") & " / " & TextToMD5.MD5("abc", 16))
        Dim Security As New TextSecurity("my key")
        ' One TextSecurity instance built from one key both encrypts and decrypts, so the printed
        ' pair shows the text after a round trip through that key.
        Dim Secret As String = Security.EncryptText("信用卡 6225")
        Console.WriteLine("TextSecurity: " & Secret & " -> " & Security.DecryptText(Secret))
        ' Request.Key is called once with two arguments and once with ";" as an explicit third
        ' separator argument.
        Console.WriteLine("Request.Key:  " & Request.Key("id=7&name=li", "name") & ", " & Request.Key("a=1;b=2", "a", ";"))
        Using Picture As New Bitmap(40, 10)
            ' Only the width and height of the returned column are printed; the source bitmap is
            ' disposed when the Using block ends.
            Dim Column As Bitmap = New CutPictures().Cut_Photo(Picture, 2, 4, 0)
            Console.WriteLine("CutPictures:  column 2 of 4 is " & Column.Width & " x " & Column.Height)
        End Using
        AcDBParam.Connect = "Data Source=card.mdb"
        SqlDBParam.HostIP = "localhost"
        SqlDBParam.DBProt = 1433
        Console.WriteLine("AcDBParam:    " & AcDBParam.Connect & "; SqlDBParam: " & SqlDBParam.HostIP & ":" & SqlDBParam.DBProt)
    End Sub
End Module
