<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The forms under test run on the test's thread; MsgBox, MessageBox, InputBox and the file
' dialogs are modal, so a timer answers them as a user would.
Module Dialogs

    ' Clicks, and answers the modal windows that the click opens in turn: types each reply into
    ' the window's empty text boxes (a file dialog's file name) and presses its default button.
    ' A window beyond the replies is closed. Returns the captions of the windows answered.
    Function Answer(ByVal click As Action, ByVal ParamArray replies() As String) As List(Of String)
        Dim captions As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim shown As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None)
                    If shown Is Nothing Then Return
                    captions.Add(shown.Text)
                    If captions.Count > replies.Length OrElse shown.AcceptButton Is Nothing Then
                        shown.Close()
                        Return
                    End If
                    For Each box As Control In shown.Controls
                        If (TypeOf box Is TextBox OrElse TypeOf box Is ComboBox) AndAlso box.Text = "" Then box.Text = replies(captions.Count - 1)
                    Next
                    shown.BeginInvoke(New Action(AddressOf shown.AcceptButton.PerformClick))
                End Sub
            timer.Start()
            click()
        End Using
        Return captions
    End Function

    ' Form1 as the program shows it, on the tab with the given index.
    Function ShowForm1(ByVal tab As Integer) As Form1
        Dim main As New Form1
        main.Show()
        main.SuperTabControl1.SelectedTabIndex = tab
        Application.DoEvents()
        Return main
    End Function
End Module
