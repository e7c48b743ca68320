<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txt_file = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.btn_load = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btn_calculate = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txt_md5 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.SuspendLayout()
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 9)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(200, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "File To Calculate The Checksum Of"
        '
        'txt_file
        '
        Me.txt_file.Location = New System.Drawing.Point(12, 31)
        Me.txt_file.Multiline = False
        Me.txt_file.Name = "txt_file"
        Me.txt_file.ReadOnly = True
        Me.txt_file.Size = New System.Drawing.Size(350, 23)
        Me.txt_file.TabIndex = 1
        Me.txt_file.Text = ""
        '
        'btn_load
        '
        Me.btn_load.Location = New System.Drawing.Point(368, 31)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.btn_load.Size = New System.Drawing.Size(94, 23)
        Me.btn_load.TabIndex = 2
        Me.btn_load.Values.Text = "Open File"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(12, 62)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(200, 20)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Values.Text = "MD5 Checksum Of The File"
        '
        'txt_md5
        '
        Me.txt_md5.Location = New System.Drawing.Point(12, 84)
        Me.txt_md5.Multiline = False
        Me.txt_md5.Name = "txt_md5"
        Me.txt_md5.ReadOnly = True
        Me.txt_md5.Size = New System.Drawing.Size(350, 23)
        Me.txt_md5.TabIndex = 4
        Me.txt_md5.Text = ""
        '
        'btn_calculate
        '
        Me.btn_calculate.Location = New System.Drawing.Point(368, 84)
        Me.btn_calculate.Name = "btn_calculate"
        Me.btn_calculate.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.btn_calculate.Size = New System.Drawing.Size(94, 23)
        Me.btn_calculate.TabIndex = 5
        Me.btn_calculate.Values.Text = "Calculate"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 121)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.txt_file)
        Me.Controls.Add(Me.btn_load)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.txt_md5)
        Me.Controls.Add(Me.btn_calculate)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "CryptX - Checksum Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txt_file As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents btn_load As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txt_md5 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents btn_calculate As ComponentFactory.Krypton.Toolkit.KryptonButton

End Class
