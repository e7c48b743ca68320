Public Class Form2

    Private Sub btn_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load.Click
        Dim OpenAFile As New OpenFileDialog
        With OpenAFile
            .Title = "Open A File To Calculate Its Checksum"
            .Filter = "All Files (*.*)|*.*"
        End With

        If OpenAFile.ShowDialog() =
               Windows.Forms.DialogResult.OK Then

            ' Returns the file name selected in the file dialog box. 
            txt_file.Text = OpenAFile.FileName
        End If
    End Sub

    Private Sub btn_calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_calculate.Click
        If txt_file.Text = "" Then
            MsgBox("Please Open A File To Calculate Its Checksum", MsgBoxStyle.Critical, "ERROR: No File Selected")
            Exit Sub
        End If

        ' Hashes the bytes of the file, in the same form as the MD5 of a string
        Using provider As New System.Security.Cryptography.MD5CryptoServiceProvider(), FileToHash As System.IO.FileStream = System.IO.File.OpenRead(txt_file.Text)
            txt_md5.Text = Replace(BitConverter.ToString(provider.ComputeHash(FileToHash)), "-", "")
        End Using
    End Sub
End Class
