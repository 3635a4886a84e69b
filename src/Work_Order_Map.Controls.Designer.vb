Partial Class Work_Order_Map
    Inherits System.Windows.Forms.Form

    Friend WithEvents pb_Block_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_13 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_14 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_15 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_16 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_30 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_29 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_28 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_27 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_26 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_25 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_24 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_23 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_22 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_21 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_20 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_19 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_18 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_17 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_31 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_45 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_44 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_43 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_42 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_41 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_40 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_39 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_38 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_37 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Block_36 As System.Windows.Forms.PictureBox
End Class
