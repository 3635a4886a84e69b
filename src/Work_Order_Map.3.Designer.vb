Partial Class Work_Order_Map
    Inherits System.Windows.Forms.Form

    Friend WithEvents pb_Block_35 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_34 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_33 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_32 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_46 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_60 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_59 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_58 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_57 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_56 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_55 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_54 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_53 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_52 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_51 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_50 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_49 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_48 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_47 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_61 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_75 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_74 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_73 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_72 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_71 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_70 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_69 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_68 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_67 As System.Windows.Forms.PictureBox
End Class
