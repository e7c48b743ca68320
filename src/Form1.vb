Imports ComponentFactory.Krypton.Toolkit
Imports System.Text
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography

Public Class Form1
    Private DES As New System.Security.Cryptography.TripleDESCryptoServiceProvider 'Class level so DES key and vector 
    Private Hash As New System.Security.Cryptography.MD5CryptoServiceProvider 'Class level again
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub
    Private Sub KryptonButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub
    Private Sub btn_calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub
    Private Sub btn_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub
    Private Sub KryptonDropButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
        Dim output As [Byte]()
        ' Here's the native way to do it:
        Try
            Dim bytesToHash As [Byte]() = Encoding.UTF8.GetBytes(MD5SUMOF.Text)
            Dim provider As New MD5CryptoServiceProvider()
            output = provider.ComputeHash(bytesToHash)
            MD5SUM.Text = Replace(BitConverter.ToString(output), "-", "")
        Catch
        End Try
        

           
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    'Unicode to Hex
    Private Function StringToSHA512(ByVal content As String) As String
        Dim hash As New System.Security.Cryptography.SHA512Managed
        Dim hashBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(content)
        Dim hashValue() As Byte = hash.ComputeHash(hashBytes)
        Dim hex As String = Nothing
        For Each hashByte As Byte In hashValue
            hex += hashByte.ToString("x2")
        Next
        Return hex
    End Function

    Private Function StringToSHA384(ByVal content As String) As String
        Dim hash As New System.Security.Cryptography.SHA384Managed
        Dim hashBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(content)
        Dim hashValue() As Byte = hash.ComputeHash(hashBytes)
        Dim hex As String = Nothing
        For Each hashByte As Byte In hashValue
            hex += hashByte.ToString("x2")
        Next
        Return hex
    End Function

    Private Function StringToSHA256(ByVal content As String) As String
        Dim hash As New System.Security.Cryptography.SHA256Managed
        Dim hashBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(content)
        Dim hashValue() As Byte = hash.ComputeHash(hashBytes)
        Dim hex As String = Nothing
        For Each hashByte As Byte In hashValue
            hex += hashByte.ToString("x2")
        Next
        Return hex
    End Function
    Private Function StringToSHA1(ByVal content As String) As String
        Dim hash As New System.Security.Cryptography.SHA1Managed
        Dim hashBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(content)
        Dim hashValue() As Byte = hash.ComputeHash(hashBytes)
        Dim hex As String = Nothing
        For Each hashByte As Byte In hashValue
            hex += hashByte.ToString("x2")
        Next
        Return hex
    End Function

    Private Function StringToRIPEMD160(ByVal content As String) As String
        Dim hash As New System.Security.Cryptography.RIPEMD160Managed
        Dim hashBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(content)
        Dim hashValue() As Byte = hash.ComputeHash(hashBytes)
        Dim hex As String = Nothing
        For Each hashByte As Byte In hashValue
            hex += hashByte.ToString("x2")
        Next
        Return hex
    End Function

    Private Function StringToMACTripleDES(ByVal content As String) As String
        Dim hash As New System.Security.Cryptography.MACTripleDES(Me.Hash.ComputeHash(Encoding.ASCII.GetBytes("")))
        Dim hashBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(content)
        Dim hashValue() As Byte = hash.ComputeHash(hashBytes)
        Dim hex As String = Nothing
        For Each hashByte As Byte In hashValue
            hex += hashByte.ToString("x2")
        Next
        Return hex
    End Function

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
       
        Form2.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
    End Sub

    Private Sub BubbleButton1_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton1.Click
        Dim SaveAnEncryptedString As New SaveFileDialog
        With SaveAnEncryptedString
            .Title = "Save The Encrypted String As"
            .Filter = "Text files (*.txt)|*.txt"
        End With

        If SaveAnEncryptedString.ShowDialog() =
               Windows.Forms.DialogResult.OK Then

            ' Returns the text file name selected in the file dialog 
            ' box. 
            Dim name As String = SaveAnEncryptedString.FileName
            ' Saves the contents of a RichTextBox into the file. 
            RichTextBox2.SaveFile(name, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub BubbleButton2_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton2.Click
        Dim OpenAnEncryptedString As New OpenFileDialog
        With OpenAnEncryptedString
            .Title = "Open A File To Encrypt"
            .Filter = "Text files (*.txt)|*.txt|All Files (*.*)|*.*|" &
                "Rich Text Format Files (*.rtf)|*.rtf "
        End With

        If OpenAnEncryptedString.ShowDialog() =
               Windows.Forms.DialogResult.OK Then

            ' Returns the text file name selected in the file dialog 
            ' box. 
            Dim name As String = OpenAnEncryptedString.FileName
            ' Loads the file into the RichTextBox. 
            TextBox1.LoadFile(name, RichTextBoxStreamType.PlainText)
        End If

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        
        If ComboBox1.Text = "Binary" Then
            If TextBox1.Text <> "" Then

                Dim binary As New StringBuilder
                For Each character As Byte In Encoding.UTF8.GetBytes(TextBox1.Text)
                    binary.Append(Convert.ToString(character, 2).PadLeft(8, "0"c))
                    binary.Append(" ")
                Next
                RichTextBox2.Text = binary.ToString.Substring(0, binary.ToString.Length - 1)


            Else
                MsgBox("Please Enter A Valid ASCII String To Encrypt", MsgBoxStyle.Critical, "ERROR:535 Unrecognised Format")
            End If

        End If
        If ComboBox1.Text = "Base64" Then
            Try 'Try catches all possible errors
                DES.Key = Hash.ComputeHash(Encoding.ASCII.GetBytes(InputBox("Please Enter Your Password For The Base64 String", "Password Required", ""))) 'Makes a password for the string
                DES.Mode = Security.Cryptography.CipherMode.ECB
                Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = DES.CreateEncryptor
                Dim Buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(TextBox1.Text)
                RichTextBox2.Text = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length)) 'This encrypts the string into the second box in Base64 and transforms it 
            Catch ex As Exception 'Catches any errors
                MessageBox.Show("The Following Errors Occurred During The Operation " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) 'This shows all the errors
            End Try


        End If

        If ComboBox1.Text = "Base64 (Without Password)" Then
            Try 'Try catches all possible errors
                DES.Key = Hash.ComputeHash(Encoding.ASCII.GetBytes("")) 'Makes a password for the string
                DES.Mode = Security.Cryptography.CipherMode.ECB
                Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = DES.CreateEncryptor
                Dim Buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(TextBox1.Text)
                RichTextBox2.Text = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length)) 'This encrypts the string into the second box in Base64 and transforms it 
            Catch ex As Exception 'Catches any errors
                MessageBox.Show("The Following Errors Occurred During The Operation " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) 'This shows all the errors
            End Try
        End If

    End Sub

    Private Sub BubbleButton3_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton3.Click
        Dim SaveADecryptedString As New SaveFileDialog
        With SaveADecryptedString
            .Title = "Save The Decrypted String As"
            .Filter = "Text files (*.txt)|*.txt"
        End With

        If SaveADecryptedString.ShowDialog() =
               Windows.Forms.DialogResult.OK Then

            ' Returns the text file name selected in the file dialog 
            ' box. 
            Dim name As String = SaveADecryptedString.FileName
            ' Saves the contents of a RichTextBox into the file. 
            RichTextBox4.SaveFile(name, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub BubbleButton4_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton4.Click
        Dim LoadADecryptedString As New OpenFileDialog
        With LoadADecryptedString
            .Title = "Open A File To Decrypt"
            .Filter = "Text files (*.txt)|*.txt|All Files (*.*)|*.*|" &
                "Rich Text Format Files (*.rtf)|*.rtf "
        End With

        If LoadADecryptedString.ShowDialog() =
               Windows.Forms.DialogResult.OK Then

            ' Returns the text file name selected in the file dialog 
            ' box. 
            Dim name As String = LoadADecryptedString.FileName
            ' Loads the file into the RichTextBox. 
            RichTextBox3.LoadFile(name, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        
        If ComboBox2.Text = "Binary" Then
            Try 'Try catches any potential errors that could be thrown
                Dim temp As String = System.Text.RegularExpressions.Regex.Replace(RichTextBox3.Text, "[^01]", "") 'Creates a temporary string which ignores everything other than '0's and '1's
                Dim biBytes(CInt(Math.Ceiling(temp.Length / 8)) - 1) As Byte 'Sets the binary bytes
                For i = 0 To biBytes.Length - 1 'Coverts every 8 binary chars into English
                    biBytes(i) = Convert.ToByte(temp.Substring(i * 8, 8), 2)
                Next
                RichTextBox4.Text = Encoding.UTF8.GetString(biBytes)

            Catch 'If it catches an error
                MsgBox("Unrecognised Binary Form, Please Try Again With Input Consisting Only Of '0' And '1'", MsgBoxStyle.Critical, "Form Error") 'Tell the user something went wrong
                RichTextBox4.Text = "" 'Sets the textbox empty
            End Try

        End If
        If ComboBox2.Text = "Base64" Then
            Try 'Try catches any potential errors 
                DES.Key = Hash.ComputeHash(Encoding.ASCII.GetBytes(InputBox("Please Type In The Password You Typed To Encrypt The Text", "")))
                DES.Mode = Security.Cryptography.CipherMode.ECB
                Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = DES.CreateDecryptor
                Dim Buffer As Byte() = Convert.FromBase64String(RichTextBox3.Text) 'This gets the convert string from base64 and gets it ready for decryption
                RichTextBox4.Text = Encoding.UTF8.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length)) 'This is the transform to decrypt the string in Base64
            Catch ex As Exception
                MessageBox.Show("The Following Errors Occurred During The Operation " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) 'This tells the user if there is an error either they typed something wrong or the base64 is corrupted
            End Try
        End If

        If ComboBox2.Text = "Base64 (Without Password)" Then
            Try 'Try catches all possible errors
                DES.Key = Hash.ComputeHash(Encoding.ASCII.GetBytes("")) 'Makes a password for the string
                DES.Mode = Security.Cryptography.CipherMode.ECB
                Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = DES.CreateDecryptor
                Dim Buffer As Byte() = Convert.FromBase64String(RichTextBox3.Text) 'This gets the convert string from base64 and gets it ready for decryption
                RichTextBox4.Text = Encoding.UTF8.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length)) 'This sends the transform handeler off to decrypt from Base64
            Catch ex As Exception 'Catches any errors
                MessageBox.Show("The Following Errors Occurred During The Operation " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) 'This shows all the errors
            End Try
        End If
    End Sub

    Private Sub BubbleButton5_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton5.Click
        Dim SaveAMD5 As New SaveFileDialog
        With SaveAMD5
            .Title = "Save The MD5 As"
            .Filter = "Text files (*.txt)|*.txt"
        End With

        If SaveAMD5.ShowDialog() =
               Windows.Forms.DialogResult.OK Then

            ' Returns the text file name selected in the file dialog 
            ' box. 
            Dim name As String = SaveAMD5.FileName
            ' Saves the contents of a RichTextBox into the file. 
            MD5SUM.SaveFile(name, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub BubbleButton6_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton6.Click
        Dim OpenAMD5 As New OpenFileDialog
        With OpenAMD5
            .Title = "Open A Text File To Hash "
            .Filter = "Text files (*.txt)|*.txt|All Files (*.*)|*.*|" &
                "Rich Text Format Files (*.rtf)|*.rtf "
        End With

        If OpenAMD5.ShowDialog() =
        Windows.Forms.DialogResult.OK Then

            ' Returns the text file name selected in the file dialog 
            ' box. 
            Dim name As String = OpenAMD5.FileName
            ' Loads the file into the RichTextBox. 
            MD5SUMOF.LoadFile(name, RichTextBoxStreamType.PlainText)

        End If
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        If ComboBox3.Text = "Message Digest Algorithm 5" Then

            Dim output As [Byte]()
            ' Here's the native way to do it:
            Try
                Dim bytesToHash As [Byte]() = Encoding.UTF8.GetBytes(MD5SUMOF.Text)
                Dim provider As New MD5CryptoServiceProvider()
                output = provider.ComputeHash(bytesToHash)
                MD5SUM.Text = Replace(BitConverter.ToString(output), "-", "")
            Catch
                Exit Sub
            End Try
        End If
        If ComboBox3.Text = "SHA 512" Then

            MD5SUM.Text = StringToSHA512(MD5SUMOF.Text)
        End If

        If ComboBox3.Text = "SHA 384" Then

            MD5SUM.Text = StringToSHA384(MD5SUMOF.Text)
        End If

        If ComboBox3.Text = "SHA 256" Then

            MD5SUM.Text = StringToSHA256(MD5SUMOF.Text)
        End If

        If ComboBox3.Text = "SHA 1" Then

            MD5SUM.Text = StringToSHA1(MD5SUMOF.Text)
        End If
        If ComboBox3.Text = "RIPEMD160" Then

            MD5SUM.Text = StringToRIPEMD160(MD5SUMOF.Text)
        End If
        If ComboBox3.Text = "MACTripleDES" Then

            MD5SUM.Text = StringToMACTripleDES(MD5SUMOF.Text)
        End If
    End Sub

    
End Class
