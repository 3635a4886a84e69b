<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fun_Facts_Form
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
        Me.pb_Fun_Facts = New System.Windows.Forms.PictureBox()
        Me.btn_Main_Menu = New System.Windows.Forms.PictureBox()
        Me.btn_Next_Fact = New System.Windows.Forms.PictureBox()
        Me.tb_Facts = New System.Windows.Forms.TextBox()
        Me.tb_Source = New System.Windows.Forms.TextBox()
        CType(Me.pb_Fun_Facts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Next_Fact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_Fun_Facts
        '
        Me.pb_Fun_Facts.BackColor = System.Drawing.Color.DarkOrange
        Me.pb_Fun_Facts.Location = New System.Drawing.Point(12, 12)
        Me.pb_Fun_Facts.Name = "pb_Fun_Facts"
        Me.pb_Fun_Facts.Size = New System.Drawing.Size(984, 137)
        Me.pb_Fun_Facts.TabIndex = 0
        Me.pb_Fun_Facts.TabStop = False
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.Location = New System.Drawing.Point(12, 615)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(100, 103)
        Me.btn_Main_Menu.TabIndex = 1
        Me.btn_Main_Menu.TabStop = False
        '
        'btn_Next_Fact
        '
        Me.btn_Next_Fact.Location = New System.Drawing.Point(896, 615)
        Me.btn_Next_Fact.Name = "btn_Next_Fact"
        Me.btn_Next_Fact.Size = New System.Drawing.Size(100, 103)
        Me.btn_Next_Fact.TabIndex = 2
        Me.btn_Next_Fact.TabStop = False
        '
        'tb_Facts
        '
        Me.tb_Facts.BackColor = System.Drawing.Color.Peru
        Me.tb_Facts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_Facts.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Facts.Location = New System.Drawing.Point(12, 201)
        Me.tb_Facts.Multiline = True
        Me.tb_Facts.Name = "tb_Facts"
        Me.tb_Facts.ReadOnly = True
        Me.tb_Facts.Size = New System.Drawing.Size(984, 285)
        Me.tb_Facts.TabIndex = 3
        '
        'tb_Source
        '
        Me.tb_Source.BackColor = System.Drawing.Color.Peru
        Me.tb_Source.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_Source.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Source.Location = New System.Drawing.Point(12, 501)
        Me.tb_Source.Multiline = True
        Me.tb_Source.Name = "tb_Source"
        Me.tb_Source.ReadOnly = True
        Me.tb_Source.Size = New System.Drawing.Size(984, 108)
        Me.tb_Source.TabIndex = 4
        '
        'Fun_Facts_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Peru
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.tb_Source)
        Me.Controls.Add(Me.tb_Facts)
        Me.Controls.Add(Me.btn_Next_Fact)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.pb_Fun_Facts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Fun_Facts_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Builder 2 | ALTETRO Software 2012"
        CType(Me.pb_Fun_Facts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Main_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Next_Fact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_Fun_Facts As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Next_Fact As System.Windows.Forms.PictureBox
    Friend WithEvents tb_Facts As System.Windows.Forms.TextBox
    Friend WithEvents tb_Source As System.Windows.Forms.TextBox
End Class
