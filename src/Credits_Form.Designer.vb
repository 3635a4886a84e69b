<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Credits_Form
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
        Me.pb_Credits = New System.Windows.Forms.PictureBox()
        Me.btn_Next = New System.Windows.Forms.PictureBox()
        Me.pb_Credit_Box = New System.Windows.Forms.PictureBox()
        Me.tb_Title = New System.Windows.Forms.TextBox()
        Me.tb_CreditPerson = New System.Windows.Forms.TextBox()
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Credits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Next, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Credit_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.BackColor = System.Drawing.Color.Transparent
        Me.btn_Main_Menu.Location = New System.Drawing.Point(12, 629)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(100, 103)
        Me.btn_Main_Menu.TabIndex = 2
        Me.btn_Main_Menu.TabStop = False
        '
        'pb_Credits
        '
        Me.pb_Credits.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Credits.Location = New System.Drawing.Point(12, 12)
        Me.pb_Credits.Name = "pb_Credits"
        Me.pb_Credits.Size = New System.Drawing.Size(984, 137)
        Me.pb_Credits.TabIndex = 1
        Me.pb_Credits.TabStop = False
        '
        'btn_Next
        '
        Me.btn_Next.BackColor = System.Drawing.Color.Transparent
        Me.btn_Next.Location = New System.Drawing.Point(896, 629)
        Me.btn_Next.Name = "btn_Next"
        Me.btn_Next.Size = New System.Drawing.Size(100, 103)
        Me.btn_Next.TabIndex = 12
        Me.btn_Next.TabStop = False
        '
        'pb_Credit_Box
        '
        Me.pb_Credit_Box.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Credit_Box.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Credit_Box.Location = New System.Drawing.Point(12, 172)
        Me.pb_Credit_Box.Name = "pb_Credit_Box"
        Me.pb_Credit_Box.Size = New System.Drawing.Size(984, 411)
        Me.pb_Credit_Box.TabIndex = 13
        Me.pb_Credit_Box.TabStop = False
        '
        'tb_Title
        '
        Me.tb_Title.BackColor = System.Drawing.Color.DarkOrange
        Me.tb_Title.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_Title.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Title.Location = New System.Drawing.Point(31, 210)
        Me.tb_Title.Multiline = True
        Me.tb_Title.Name = "tb_Title"
        Me.tb_Title.ReadOnly = True
        Me.tb_Title.Size = New System.Drawing.Size(948, 69)
        Me.tb_Title.TabIndex = 14
        Me.tb_Title.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_CreditPerson
        '
        Me.tb_CreditPerson.BackColor = System.Drawing.Color.DarkOrange
        Me.tb_CreditPerson.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_CreditPerson.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_CreditPerson.Location = New System.Drawing.Point(31, 281)
        Me.tb_CreditPerson.Multiline = True
        Me.tb_CreditPerson.Name = "tb_CreditPerson"
        Me.tb_CreditPerson.ReadOnly = True
        Me.tb_CreditPerson.Size = New System.Drawing.Size(952, 262)
        Me.tb_CreditPerson.TabIndex = 15
        Me.tb_CreditPerson.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Credits_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Peru
        Me.BackgroundImage = My.Resources.Resources.Backdrop_1
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.tb_CreditPerson)
        Me.Controls.Add(Me.tb_Title)
        Me.Controls.Add(Me.pb_Credit_Box)
        Me.Controls.Add(Me.btn_Next)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.pb_Credits)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Credits_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Builder 2 | ALTETRO Software"
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Credits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Next, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Credit_Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents pb_Credits As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Next As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Credit_Box As System.Windows.Forms.PictureBox
    Friend WithEvents tb_Title As System.Windows.Forms.TextBox
    Friend WithEvents tb_CreditPerson As System.Windows.Forms.TextBox
End Class
