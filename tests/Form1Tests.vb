''' <summary>
''' Drives Form1 through its four tabs with ShowForm1, filling input controls and clicking the
''' form's buttons. Dialogs.Answer replies to any modal window a click opens, such as a password
''' prompt, a file dialog or an error box. The test then compares the output control or the captions
''' of the windows answered against fixed values. The Types rows feed both the encrypt and the
''' decrypt theories, so each row must also survive the reverse trip.
''' </summary>
Public Class Form1Tests

    ' Type, password ("": none asked), plain text, encrypted text.
    Public Shared ReadOnly Property Types As New TheoryData(Of String, String, String, String) From {
        {"Binary", "", "Hello World", "01001000 01100101 01101100 01101100 01101111 00100000 01010111 01101111 01110010 01101100 01100100"},
        {"Base64", "secret", "Hello World", "mw13Df41QbJwP7LSsQAWEq=="},
        {"Base64 (Without Password)", "", "Hello World", "HE74STWkgGP7ssE4eOLgSr=="},
        {"Binary", "", "café", "01100011 01100001 01100110 11000011 10101001"},
        {"Base64", "secret", "café", "EY++3H5v5OI="},
        {"Base64 (Without Password)", "", "café", "JD+LxR/u4sE="}}

    <Theory, MemberData(NameOf(Types))>
    Sub EncryptsAString(ByVal type As String, ByVal password As String, ByVal plain As String, ByVal encrypted As String)
        Using main As Form1 = ShowForm1(0)
            main.TextBox1.Text = plain
            main.ComboBox1.Text = type
            ' The password goes in as the only reply, so a modal prompt opened by the click gets
            ' it typed into its empty text box and its default button pressed. For Binary rows the
            ' reply is "", and no window is expected to appear.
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
            ' Comparing the whole caption list checks that the click opened exactly one modal
            ' window, the error box. Answer closes that box because no replies were given, and the
            ' result must stay empty.
            Assert.Equal({"ERROR:535 Unrecognised Format"}, captions)
            Assert.Equal("", main.RichTextBox2.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Binary", "", "0101", "Form Error")>
    <InlineData("Base64", "wrong", "mw13Df41QbJwP7LSsQAWEq==", "CryptX - PRO")>
    Sub DecryptingAMalformedStringShowsItsError(ByVal type As String, ByVal password As String, ByVal encrypted As String, ByVal errorCaption As String)
        Using main As Form1 = ShowForm1(1)
            main.RichTextBox3.Text = encrypted
            main.ComboBox2.Text = type
            Dim captions As List(Of String) = Answer(Sub() main.ButtonX2.PerformClick(), password)
            ' Only the last caption is checked. In the Base64 row the first window is the password
            ' prompt and takes "wrong" as its one reply. The error box that follows is the second
            ' window, so captions.Count (2) exceeds replies.Length (1) and it is closed. Its
            ' caption ends the list.
            Assert.Equal(errorCaption, captions.Last())
            Assert.Equal("", main.RichTextBox4.Text)
        End Using
    End Sub

    ' The text is read as UTF-8; MACTripleDES is keyed as Base64 (Without Password) is.
    <Theory>
    <InlineData("Message Digest Algorithm 5", "07117FE4A1EBD544965DC19573183DA2")>
    <InlineData("SHA 512", "0c9dac7fe613719170790f08a5f7b9f5ef876c7b57ff429074bf417969c2c54107d924daf5e706568afca4712d91da1cfdf77588d76403a845177e23e3aeb8ce")>
    <InlineData("SHA 384", "286ef187ce8fa0c9b3096a918ec6c4c96cb825267802c44f4e0d765728da7b1baf026fc292e273124d886911737e3689")>
    <InlineData("SHA 256", "850f7dc43910ff890f8879c0ed26fe697c93a067ad93a7d50f466a7028a9bf4e")>
    <InlineData("SHA 1", "f424452a9673918c6f09b0cdd35b20be8e6ae7d7")>
    <InlineData("RIPEMD160", "5770c494b5bc1539de31a2bea4a55928a6a534f0")>
    <InlineData("MACTripleDES", "7ffa780c424d007c")>
    Sub ComputesAStringsHash(ByVal type As String, ByVal hash As String)
        Using main As Form1 = ShowForm1(2)
            main.MD5SUMOF.Text = "café"
            main.ComboBox3.Text = type
            ' No Answer wraps this click, so hashing must open no modal window; one would block
            ' the test thread with no timer to answer it.
            main.ButtonX3.PerformClick()
            Assert.Equal(hash, main.MD5SUM.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(0, "BubbleBar1", "RichTextBox2", "TextBox1")>
    <InlineData(1, "BubbleBar2", "RichTextBox4", "RichTextBox3")>
    <InlineData(2, "BubbleBar3", "MD5SUM", "MD5SUMOF")>
    Sub SavesTheResultAndOpensAFileIntoTheInput(ByVal tab As Integer, ByVal bar As String, ByVal result As String, ByVal input As String)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".txt")
        Using main As Form1 = ShowForm1(tab)
            ' The bar's child Buttons come from the stub BubbleBar's EndInit, one per BubbleButton
            ' of its selected tab and in that order. Index 0 is taken as save and index 1 as open.
            Dim buttons As Control.ControlCollection = main.Controls.Find(bar, True)(0).Controls
            main.Controls.Find(result, True)(0).Text = "Saved result"
            ' The same random temp path answers both the save dialog and the open dialog. The
            ' input can then only show "Saved result" if that text went through the file.
            Answer(AddressOf CType(buttons(0), Button).PerformClick, file)
            Answer(AddressOf CType(buttons(1), Button).PerformClick, file)
            Assert.Equal("Saved result", main.Controls.Find(input, True)(0).Text)
        End Using
    End Sub
End Class
