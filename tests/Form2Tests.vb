''' <summary>
''' Tests Form2's checksum calculator as opened from Form1's fourth tab. One test answers the file
''' dialog with a temp file holding "abc" and compares the MD5 shown in txt_md5. The other checks
''' that calculating with no file chosen shows one error box and leaves txt_md5 empty.
''' </summary>
Public Class Form2Tests

    ' Form2 as tab 4's "Open Checksum Calculator" opens it.
    Function OpenCalculator(ByVal main As Form1) As Form2
        main.KryptonButton3.PerformClick()
        ' Single throws unless the button left exactly one Form2 open, so each test works on the
        ' one calculator it opened.
        Return Application.OpenForms.OfType(Of Form2)().Single()
    End Function

    <Fact>
    Sub CalculatesTheMD5OfAFile()
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, "abc")
        Using main As Form1 = ShowForm1(3), calculator As Form2 = OpenCalculator(main)
            Answer(AddressOf calculator.btn_load.PerformClick, file)
            Answer(AddressOf calculator.btn_calculate.PerformClick)
            Assert.Equal("900150983CD24FB0D6963F7D28E17F72", calculator.txt_md5.Text)
        End Using
    End Sub

    <Fact>
    Sub CalculatingWithNoFileShowsItsError()
        Using main As Form1 = ShowForm1(3), calculator As Form2 = OpenCalculator(main)
            Dim captions As List(Of String) = Answer(AddressOf calculator.btn_calculate.PerformClick)
            Assert.Equal({"ERROR: No File Selected"}, captions)
            Assert.Equal("", calculator.txt_md5.Text)
        End Using
    End Sub
End Class
