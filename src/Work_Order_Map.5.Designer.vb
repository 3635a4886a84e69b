Partial Class Work_Order_Map
    Inherits System.Windows.Forms.Form

    Friend WithEvents pb_Block_97 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_96 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_95 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_94 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_93 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_92 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_106 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_120 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_119 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_118 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_117 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_116 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_115 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_114 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_113 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_112 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_111 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_110 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_109 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_108 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_107 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Backhoe As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Cement As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Crane As System.Windows.Forms.PictureBox
    Friend WithEvents btn_DumpTruck As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Forklift As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Landscaping As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Level As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Mixer As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Multi_Meter As System.Windows.Forms.PictureBox
    Friend WithEvents btn_PaintBrush As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Tape_Measure As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Tractor As System.Windows.Forms.PictureBox

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_Timer As System.Windows.Forms.Label
    Friend WithEvents lbl_Selected_Eqipment As System.Windows.Forms.Label
    Friend WithEvents lbl_WorderOrder As System.Windows.Forms.Label
    Friend WithEvents WorkDayTimer As System.Windows.Forms.Timer
End Class
