Public Class Form1Tests

    ' Type, password ("": none asked), plain text, encrypted text.
    Public Shared ReadOnly Property Types As New TheoryData(Of String, String, String, String) From {
        {"Binary", "", "Hello World", "01001000 01100101 01101100 01101100 01101111 00100000 01010111 01101111 01110010 01101100 01100100"},
        {"Base64", "secret", "Hello World", "mw36Qi90PsGaQ0OYoLWDIg=="},
        {"Base64 (Without Password)", "", "Hello World", "HE48IYNjpHX2pwT7zTStSg=="}}

    <Theory, MemberData(NameOf(Types))>
    Sub EncryptsAString(ByVal type As String, ByVal password As String, ByVal plain As String, ByVal encrypted As String)
        Using main As Form1 = ShowForm1(0)
            main.TextBox1.Text = plain
            main.ComboBox1.Text = type
            Answer(Sub() main.ButtonX1.PerformClick(), password)
            Assert.Equal(encrypted, main.RichTextBox2.Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Types))>
    Sub DecryptsAString(ByVal type As String, ByVal password As String, ByVal plain As String, ByVal encrypted As String)
        Using main As Form1 = ShowForm1(1)
            main.RichTextBox3.Text = encrypted
            main.ComboBox2.Text = type
            Answer(Sub() main.ButtonX2.PerformClick(), password)
            Assert.Equal(plain, main.RichTextBox4.Text)
        End Using
    End Sub

    <Fact>
    Sub EncryptingEmptyTextAsBinaryShowsItsError()
        Using main As Form1 = ShowForm1(0)
            main.ComboBox1.Text = "Binary"
            Dim captions As List(Of String) = Answer(Sub() main.ButtonX1.PerformClick())
            Assert.Equal({"ERROR:535 Unrecognised Format"}, captions)
            Assert.Equal("", main.RichTextBox2.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Binary", "", "0101", "Form Error")>
    <InlineData("Base64", "wrong", "mw36Qi90PsGaQ0OYoLWDIg==", "CryptX - PRO")>
    Sub DecryptingAMalformedStringShowsItsError(ByVal type As String, ByVal password As String, ByVal encrypted As String, ByVal errorCaption As String)
        Using main As Form1 = ShowForm1(1)
            main.RichTextBox3.Text = encrypted
            main.ComboBox2.Text = type
            Dim captions As List(Of String) = Answer(Sub() main.ButtonX2.PerformClick(), password)
            Assert.Equal(errorCaption, captions.Last())
            Assert.Equal("", main.RichTextBox4.Text)
        End Using
    End Sub

    ' MACTripleDES takes a new random key each time: only its form is known.
    <Theory>
    <InlineData("Message Digest Algorithm 5", "900150983CD24FB0D6963F7D28E17F72")>
    <InlineData("SHA 512", "ddaf35a193617abacc417349ae20413112e6fa4e89a97ea20a9eeee64b55d39a2192992a274fc1a836ba3c23a3feebbd454d4423643ce80e2a9ac94fa54ca49f")>
    <InlineData("SHA 384", "cb00753f45a35e8bb5a03d699ac65007272c32ab0eded1631a8b605a43ff5bed8086072ba1e7cc2358baeca134c825a7")>
    <InlineData("SHA 256", "ba7816bf8f01cfea414140de5dae2223b00361a396177a9cb410ff61f20015ad")>
    <InlineData("SHA 1", "a9993e364706816aba3e25717850c26c9cd0d89d")>
    <InlineData("RIPEMD160", "8eb208f7e05d987a9b044a8e98c6b087f15a0bfc")>
    <InlineData("MACTripleDES", "[0-9a-f]{16}")>
    Sub ComputesAStringsHash(ByVal type As String, ByVal hash As String)
        Using main As Form1 = ShowForm1(2)
            main.MD5SUMOF.Text = "abc"
            main.ComboBox323.Text = type
            main.ButtonX3.PerformClick()
            Assert.Matches("^" & hash & "$", main.MD5SUM.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(0, "BubbleBar1", "RichTextBox2", "TextBox1")>
    <InlineData(1, "BubbleBar2", "RichTextBox4", "RichTextBox3")>
    <InlineData(2, "BubbleBar3", "MD5SUM", "MD5SUMOF")>
    Sub SavesTheResultAndOpensAFileIntoTheInput(ByVal tab As Integer, ByVal bar As String, ByVal result As String, ByVal input As String)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".txt")
        Using main As Form1 = ShowForm1(tab)
            Dim buttons As Control.ControlCollection = main.Controls.Find(bar, True)(0).Controls
            main.Controls.Find(result, True)(0).Text = "Saved result"
            Answer(AddressOf CType(buttons(0), Button).PerformClick, file)
            Answer(AddressOf CType(buttons(1), Button).PerformClick, file)
            Assert.Equal("Saved result", main.Controls.Find(input, True)(0).Text)
        End Using
    End Sub
End Class
