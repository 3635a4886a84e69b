<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Work_Order_Code_Form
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
        Me.pb_Cone_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Cone_1 = New System.Windows.Forms.PictureBox()
        Me.btn_Main_Menu = New System.Windows.Forms.PictureBox()
        Me.pb_Work_Order = New System.Windows.Forms.PictureBox()
        Me.pb_Back = New System.Windows.Forms.PictureBox()
        Me.pb_Story = New System.Windows.Forms.PictureBox()
        Me.tb_Story = New System.Windows.Forms.TextBox()
        Me.btn_Next = New System.Windows.Forms.PictureBox()
        Me.tb_Code = New System.Windows.Forms.TextBox()
        CType(Me.pb_Cone_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Cone_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Work_Order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Back, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Story, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Next, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_Cone_2
        '
        Me.pb_Cone_2.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone_2.Location = New System.Drawing.Point(872, 201)
        Me.pb_Cone_2.Name = "pb_Cone_2"
        Me.pb_Cone_2.Size = New System.Drawing.Size(100, 103)
        Me.pb_Cone_2.TabIndex = 7
        Me.pb_Cone_2.TabStop = False
        '
        'pb_Cone_1
        '
        Me.pb_Cone_1.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Cone_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Cone_1.Location = New System.Drawing.Point(40, 201)
        Me.pb_Cone_1.Name = "pb_Cone_1"
        Me.pb_Cone_1.Size = New System.Drawing.Size(100, 103)
        Me.pb_Cone_1.TabIndex = 6
        Me.pb_Cone_1.TabStop = False
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.BackColor = System.Drawing.Color.Transparent
        Me.btn_Main_Menu.Location = New System.Drawing.Point(12, 629)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(100, 103)
        Me.btn_Main_Menu.TabIndex = 4
        Me.btn_Main_Menu.TabStop = False
        '
        'pb_Work_Order
        '
        Me.pb_Work_Order.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Work_Order.Location = New System.Drawing.Point(12, 12)
        Me.pb_Work_Order.Name = "pb_Work_Order"
        Me.pb_Work_Order.Size = New System.Drawing.Size(984, 137)
        Me.pb_Work_Order.TabIndex = 3
        Me.pb_Work_Order.TabStop = False
        '
        'pb_Back
        '
        Me.pb_Back.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Back.Location = New System.Drawing.Point(12, 185)
        Me.pb_Back.Name = "pb_Back"
        Me.pb_Back.Size = New System.Drawing.Size(984, 137)
        Me.pb_Back.TabIndex = 8
        Me.pb_Back.TabStop = False
        '
        'pb_Story
        '
        Me.pb_Story.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Story.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Story.Location = New System.Drawing.Point(12, 362)
        Me.pb_Story.Name = "pb_Story"
        Me.pb_Story.Size = New System.Drawing.Size(984, 261)
        Me.pb_Story.TabIndex = 9
        Me.pb_Story.TabStop = False
        '
        'tb_Story
        '
        Me.tb_Story.BackColor = System.Drawing.Color.DarkOrange
        Me.tb_Story.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_Story.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Story.Location = New System.Drawing.Point(25, 383)
        Me.tb_Story.Multiline = True
        Me.tb_Story.Name = "tb_Story"
        Me.tb_Story.Size = New System.Drawing.Size(947, 219)
        Me.tb_Story.TabIndex = 10
        '
        'btn_Next
        '
        Me.btn_Next.BackColor = System.Drawing.Color.Transparent
        Me.btn_Next.Location = New System.Drawing.Point(896, 629)
        Me.btn_Next.Name = "btn_Next"
        Me.btn_Next.Size = New System.Drawing.Size(100, 103)
        Me.btn_Next.TabIndex = 11
        Me.btn_Next.TabStop = False
        '
        'tb_Code
        '
        Me.tb_Code.BackColor = System.Drawing.Color.DarkOrange
        Me.tb_Code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_Code.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Code.Location = New System.Drawing.Point(146, 215)
        Me.tb_Code.Name = "tb_Code"
        Me.tb_Code.Size = New System.Drawing.Size(720, 74)
        Me.tb_Code.TabIndex = 12
        Me.tb_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Work_Order_Code_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Peru
        Me.BackgroundImage = Global.Block_Builder_2.My.Resources.Resources.Backdrop_1
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.tb_Code)
        Me.Controls.Add(Me.btn_Next)
        Me.Controls.Add(Me.tb_Story)
        Me.Controls.Add(Me.pb_Story)
        Me.Controls.Add(Me.pb_Cone_2)
        Me.Controls.Add(Me.pb_Cone_1)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.pb_Work_Order)
        Me.Controls.Add(Me.pb_Back)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Work_Order_Code_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Builder 2 | ALTETRO Software"
        CType(Me.pb_Cone_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Cone_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Work_Order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Back, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Story, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Next, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_Work_Order As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Cone_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Back As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Story As System.Windows.Forms.PictureBox
    Friend WithEvents tb_Story As System.Windows.Forms.TextBox
    Friend WithEvents btn_Next As System.Windows.Forms.PictureBox
    Friend WithEvents tb_Code As System.Windows.Forms.TextBox
End Class
