Partial Class Work_Order_Map
    Inherits System.Windows.Forms.Form

    Friend WithEvents pb_Block_66 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_65 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_64 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_63 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_62 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_76 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_90 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_89 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_88 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_87 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_86 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_85 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_84 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_83 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_82 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_81 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_80 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_79 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_78 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_77 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_91 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_105 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_104 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_103 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_102 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_101 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_100 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_99 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_98 As System.Windows.Forms.PictureBox
End Class
