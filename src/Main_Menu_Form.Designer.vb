<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Menu_Form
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
        Me.btn_New_Game = New System.Windows.Forms.PictureBox()
        Me.btn_Enter_Password = New System.Windows.Forms.PictureBox()
        Me.btn_Sandbox = New System.Windows.Forms.PictureBox()
        Me.btn_Fun_Facts = New System.Windows.Forms.PictureBox()
        Me.btn_Visit_Website = New System.Windows.Forms.PictureBox()
        Me.btn_Credits = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pb_Cone1 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone2 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone3 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone4 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone5 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone6 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone1_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone2_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone3_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone4_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone5_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone6_6 = New System.Windows.Forms.PictureBox()
        CType(Me.btn_New_Game, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Enter_Password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Sandbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Fun_Facts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Visit_Website, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Credits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone5_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone6_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_New_Game
        '
        Me.btn_New_Game.Location = New System.Drawing.Point(195, 66)
        Me.btn_New_Game.Name = "btn_New_Game"
        Me.btn_New_Game.Size = New System.Drawing.Size(629, 104)
        Me.btn_New_Game.TabIndex = 0
        Me.btn_New_Game.TabStop = False
        '
        'btn_Enter_Password
        '
        Me.btn_Enter_Password.Location = New System.Drawing.Point(195, 176)
        Me.btn_Enter_Password.Name = "btn_Enter_Password"
        Me.btn_Enter_Password.Size = New System.Drawing.Size(629, 104)
        Me.btn_Enter_Password.TabIndex = 1
        Me.btn_Enter_Password.TabStop = False
        '
        'btn_Sandbox
        '
        Me.btn_Sandbox.Location = New System.Drawing.Point(195, 286)
        Me.btn_Sandbox.Name = "btn_Sandbox"
        Me.btn_Sandbox.Size = New System.Drawing.Size(629, 104)
        Me.btn_Sandbox.TabIndex = 2
        Me.btn_Sandbox.TabStop = False
        '
        'btn_Fun_Facts
        '
        Me.btn_Fun_Facts.Location = New System.Drawing.Point(195, 396)
        Me.btn_Fun_Facts.Name = "btn_Fun_Facts"
        Me.btn_Fun_Facts.Size = New System.Drawing.Size(629, 104)
        Me.btn_Fun_Facts.TabIndex = 3
        Me.btn_Fun_Facts.TabStop = False
        '
        'btn_Visit_Website
        '
        Me.btn_Visit_Website.Location = New System.Drawing.Point(195, 506)
        Me.btn_Visit_Website.Name = "btn_Visit_Website"
        Me.btn_Visit_Website.Size = New System.Drawing.Size(629, 104)
        Me.btn_Visit_Website.TabIndex = 4
        Me.btn_Visit_Website.TabStop = False
        '
        'btn_Credits
        '
        Me.btn_Credits.Location = New System.Drawing.Point(195, 616)
        Me.btn_Credits.Name = "btn_Credits"
        Me.btn_Credits.Size = New System.Drawing.Size(629, 104)
        Me.btn_Credits.TabIndex = 5
        Me.btn_Credits.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label1.Location = New System.Drawing.Point(403, 727)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "All Right Reserved ALTETRO Software 2012"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Bernard MT Condensed", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label2.Location = New System.Drawing.Point(279, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(460, 38)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Block Builder 2: Renaissance Fair"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Bernard MT Condensed", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label3.Location = New System.Drawing.Point(447, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "by ALTETRO Software"
        '
        'pb_Cone1
        '
        Me.pb_Cone1.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone1.Location = New System.Drawing.Point(209, 86)
        Me.pb_Cone1.Name = "pb_Cone1"
        Me.pb_Cone1.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone1.TabIndex = 9
        Me.pb_Cone1.TabStop = False
        '
        'pb_Cone2
        '
        Me.pb_Cone2.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone2.Location = New System.Drawing.Point(209, 197)
        Me.pb_Cone2.Name = "pb_Cone2"
        Me.pb_Cone2.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone2.TabIndex = 10
        Me.pb_Cone2.TabStop = False
        '
        'pb_Cone3
        '
        Me.pb_Cone3.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone3.Location = New System.Drawing.Point(209, 305)
        Me.pb_Cone3.Name = "pb_Cone3"
        Me.pb_Cone3.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone3.TabIndex = 11
        Me.pb_Cone3.TabStop = False
        '
        'pb_Cone4
        '
        Me.pb_Cone4.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone4.Location = New System.Drawing.Point(209, 419)
        Me.pb_Cone4.Name = "pb_Cone4"
        Me.pb_Cone4.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone4.TabIndex = 12
        Me.pb_Cone4.TabStop = False
        '
        'pb_Cone5
        '
        Me.pb_Cone5.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone5.Location = New System.Drawing.Point(209, 526)
        Me.pb_Cone5.Name = "pb_Cone5"
        Me.pb_Cone5.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone5.TabIndex = 13
        Me.pb_Cone5.TabStop = False
        '
        'pb_Cone6
        '
        Me.pb_Cone6.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone6.Location = New System.Drawing.Point(209, 638)
        Me.pb_Cone6.Name = "pb_Cone6"
        Me.pb_Cone6.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone6.TabIndex = 14
        Me.pb_Cone6.TabStop = False
        '
        'pb_Cone1_1
        '
        Me.pb_Cone1_1.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone1_1.Location = New System.Drawing.Point(745, 86)
        Me.pb_Cone1_1.Name = "pb_Cone1_1"
        Me.pb_Cone1_1.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone1_1.TabIndex = 15
        Me.pb_Cone1_1.TabStop = False
        '
        'pb_Cone2_2
        '
        Me.pb_Cone2_2.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone2_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone2_2.Location = New System.Drawing.Point(745, 197)
        Me.pb_Cone2_2.Name = "pb_Cone2_2"
        Me.pb_Cone2_2.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone2_2.TabIndex = 16
        Me.pb_Cone2_2.TabStop = False
        '
        'pb_Cone3_3
        '
        Me.pb_Cone3_3.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone3_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone3_3.Location = New System.Drawing.Point(745, 305)
        Me.pb_Cone3_3.Name = "pb_Cone3_3"
        Me.pb_Cone3_3.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone3_3.TabIndex = 17
        Me.pb_Cone3_3.TabStop = False
        '
        'pb_Cone4_4
        '
        Me.pb_Cone4_4.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone4_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone4_4.Location = New System.Drawing.Point(745, 419)
        Me.pb_Cone4_4.Name = "pb_Cone4_4"
        Me.pb_Cone4_4.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone4_4.TabIndex = 18
        Me.pb_Cone4_4.TabStop = False
        '
        'pb_Cone5_5
        '
        Me.pb_Cone5_5.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone5_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone5_5.Location = New System.Drawing.Point(745, 526)
        Me.pb_Cone5_5.Name = "pb_Cone5_5"
        Me.pb_Cone5_5.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone5_5.TabIndex = 19
        Me.pb_Cone5_5.TabStop = False
        '
        'pb_Cone6_6
        '
        Me.pb_Cone6_6.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone6_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone6_6.Location = New System.Drawing.Point(745, 638)
        Me.pb_Cone6_6.Name = "pb_Cone6_6"
        Me.pb_Cone6_6.Size = New System.Drawing.Size(64, 64)
        Me.pb_Cone6_6.TabIndex = 20
        Me.pb_Cone6_6.TabStop = False
        '
        'Main_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Backdrop_1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.pb_Cone6_6)
        Me.Controls.Add(Me.pb_Cone5_5)
        Me.Controls.Add(Me.pb_Cone4_4)
        Me.Controls.Add(Me.pb_Cone3_3)
        Me.Controls.Add(Me.pb_Cone2_2)
        Me.Controls.Add(Me.pb_Cone1_1)
        Me.Controls.Add(Me.pb_Cone6)
        Me.Controls.Add(Me.pb_Cone5)
        Me.Controls.Add(Me.pb_Cone4)
        Me.Controls.Add(Me.pb_Cone3)
        Me.Controls.Add(Me.pb_Cone2)
        Me.Controls.Add(Me.pb_Cone1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Credits)
        Me.Controls.Add(Me.btn_Visit_Website)
        Me.Controls.Add(Me.btn_Fun_Facts)
        Me.Controls.Add(Me.btn_Sandbox)
        Me.Controls.Add(Me.btn_Enter_Password)
        Me.Controls.Add(Me.btn_New_Game)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Main_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Builder 2 | ALTETRO Software 2012"
        CType(Me.btn_New_Game, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Enter_Password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Sandbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Fun_Facts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Visit_Website, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Credits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone5_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone6_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_New_Game As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Enter_Password As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Sandbox As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Fun_Facts As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Visit_Website As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Credits As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pb_Cone1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone3_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone4_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone5_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone6_6 As System.Windows.Forms.PictureBox

End Class
