<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Enter_Code_Form
    Inherits System.Windows.Forms.Form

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
        Me.btn_Main_Menu = New System.Windows.Forms.PictureBox()
        Me.pb_Enter_Code = New System.Windows.Forms.PictureBox()
        Me.pb_Entry_Box = New System.Windows.Forms.PictureBox()
        Me.btn_Submit = New System.Windows.Forms.PictureBox()
        Me.tb_Password = New System.Windows.Forms.TextBox()
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Enter_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Entry_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Submit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.BackColor = System.Drawing.Color.Transparent
        Me.btn_Main_Menu.Location = New System.Drawing.Point(12, 629)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(100, 103)
        Me.btn_Main_Menu.TabIndex = 3
        Me.btn_Main_Menu.TabStop = False
        '
        'pb_Enter_Code
        '
        Me.pb_Enter_Code.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Enter_Code.Location = New System.Drawing.Point(12, 12)
        Me.pb_Enter_Code.Name = "pb_Enter_Code"
        Me.pb_Enter_Code.Size = New System.Drawing.Size(984, 137)
        Me.pb_Enter_Code.TabIndex = 2
        Me.pb_Enter_Code.TabStop = False
        '
        'pb_Entry_Box
        '
        Me.pb_Entry_Box.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Entry_Box.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Entry_Box.Location = New System.Drawing.Point(12, 197)
        Me.pb_Entry_Box.Name = "pb_Entry_Box"
        Me.pb_Entry_Box.Size = New System.Drawing.Size(984, 137)
        Me.pb_Entry_Box.TabIndex = 4
        Me.pb_Entry_Box.TabStop = False
        '
        'btn_Submit
        '
        Me.btn_Submit.BackColor = System.Drawing.Color.DarkOrange
        Me.btn_Submit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Submit.Location = New System.Drawing.Point(12, 396)
        Me.btn_Submit.Name = "btn_Submit"
        Me.btn_Submit.Size = New System.Drawing.Size(984, 137)
        Me.btn_Submit.TabIndex = 5
        Me.btn_Submit.TabStop = False
        '
        'tb_Password
        '
        Me.tb_Password.BackColor = System.Drawing.Color.DarkOrange
        Me.tb_Password.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_Password.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Password.Location = New System.Drawing.Point(173, 229)
        Me.tb_Password.Name = "tb_Password"
        Me.tb_Password.Size = New System.Drawing.Size(673, 74)
        Me.tb_Password.TabIndex = 6
        Me.tb_Password.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Enter_Code_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Peru
        Me.BackgroundImage = My.Resources.Resources.Backdrop_1
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.tb_Password)
        Me.Controls.Add(Me.btn_Submit)
        Me.Controls.Add(Me.pb_Entry_Box)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.pb_Enter_Code)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Enter_Code_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Builder 2 | ALTETRO Software"
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Enter_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Entry_Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Submit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents pb_Enter_Code As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Entry_Box As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Submit As System.Windows.Forms.PictureBox
    Friend WithEvents tb_Password As System.Windows.Forms.TextBox
End Class
