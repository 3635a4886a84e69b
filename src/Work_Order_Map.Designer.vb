Partial Class Work_Order_Map
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btn_Tractor = New System.Windows.Forms.PictureBox()
        Me.btn_Tape_Measure = New System.Windows.Forms.PictureBox()
        Me.btn_PaintBrush = New System.Windows.Forms.PictureBox()
        Me.btn_Multi_Meter = New System.Windows.Forms.PictureBox()
        Me.btn_Mixer = New System.Windows.Forms.PictureBox()
        Me.btn_Level = New System.Windows.Forms.PictureBox()
        Me.btn_Landscaping = New System.Windows.Forms.PictureBox()
        Me.btn_Forklift = New System.Windows.Forms.PictureBox()
        Me.btn_DumpTruck = New System.Windows.Forms.PictureBox()
        Me.btn_Crane = New System.Windows.Forms.PictureBox()
        Me.btn_Cement = New System.Windows.Forms.PictureBox()
        Me.btn_Backhoe = New System.Windows.Forms.PictureBox()
        Me.pb_Block_106 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_120 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_119 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_118 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_117 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_116 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_115 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_114 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_113 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_112 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_111 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_110 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_109 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_108 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_107 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_91 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_105 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_104 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_103 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_102 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_101 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_100 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_99 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_98 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_97 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_96 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_95 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_94 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_93 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_92 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_76 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_90 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_89 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_88 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_87 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_86 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_85 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_84 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_83 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_82 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_81 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_80 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_79 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_78 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_77 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_61 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_75 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_74 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_73 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_72 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_71 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_70 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_69 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_68 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_67 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_66 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_65 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_64 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_63 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_62 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_46 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_60 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_59 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_58 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_57 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_56 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_55 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_54 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_53 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_52 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_51 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_50 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_49 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_48 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_47 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_31 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_45 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_44 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_43 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_42 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_41 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_40 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_39 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_38 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_37 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_36 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_35 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_34 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_33 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_32 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_16 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_30 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_29 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_28 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_27 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_26 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_25 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_24 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_23 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_22 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_21 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_20 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_19 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_18 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_17 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_15 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_14 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_13 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_12 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_11 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_10 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_9 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_8 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_7 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_6 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Block_2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_Timer = New System.Windows.Forms.Label()
        Me.lbl_Selected_Equipment = New System.Windows.Forms.Label()
        Me.lbl_WorkOrder = New System.Windows.Forms.Label()
        Me.WorkDayTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.btn_Tractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Tape_Measure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_PaintBrush, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Multi_Meter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Mixer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Landscaping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Forklift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_DumpTruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Crane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Cement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Backhoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Block_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Tractor
        '
        Me.btn_Tractor.BackColor = System.Drawing.Color.White
        Me.btn_Tractor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Tractor.Location = New System.Drawing.Point(862, 655)
        Me.btn_Tractor.Name = "btn_Tractor"
        Me.btn_Tractor.Size = New System.Drawing.Size(64, 64)
        Me.btn_Tractor.TabIndex = 131
        Me.btn_Tractor.TabStop = False
        '
        'btn_Tape_Measure
        '
        Me.btn_Tape_Measure.BackColor = System.Drawing.Color.Transparent
        Me.btn_Tape_Measure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Tape_Measure.Location = New System.Drawing.Point(792, 655)
        Me.btn_Tape_Measure.Name = "btn_Tape_Measure"
        Me.btn_Tape_Measure.Size = New System.Drawing.Size(64, 64)
        Me.btn_Tape_Measure.TabIndex = 130
        Me.btn_Tape_Measure.TabStop = False
        '
        'btn_PaintBrush
        '
        Me.btn_PaintBrush.BackColor = System.Drawing.Color.Transparent
        Me.btn_PaintBrush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PaintBrush.Location = New System.Drawing.Point(722, 655)
        Me.btn_PaintBrush.Name = "btn_PaintBrush"
        Me.btn_PaintBrush.Size = New System.Drawing.Size(64, 64)
        Me.btn_PaintBrush.TabIndex = 129
        Me.btn_PaintBrush.TabStop = False
        '
        'btn_Multi_Meter
        '
        Me.btn_Multi_Meter.BackColor = System.Drawing.Color.Transparent
        Me.btn_Multi_Meter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Multi_Meter.Location = New System.Drawing.Point(652, 655)
        Me.btn_Multi_Meter.Name = "btn_Multi_Meter"
        Me.btn_Multi_Meter.Size = New System.Drawing.Size(64, 64)
        Me.btn_Multi_Meter.TabIndex = 128
        Me.btn_Multi_Meter.TabStop = False
        '
        'btn_Mixer
        '
        Me.btn_Mixer.BackColor = System.Drawing.Color.White
        Me.btn_Mixer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Mixer.Location = New System.Drawing.Point(582, 655)
        Me.btn_Mixer.Name = "btn_Mixer"
        Me.btn_Mixer.Size = New System.Drawing.Size(64, 64)
        Me.btn_Mixer.TabIndex = 127
        Me.btn_Mixer.TabStop = False
        '
        'btn_Level
        '
        Me.btn_Level.BackColor = System.Drawing.Color.White
        Me.btn_Level.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Level.Location = New System.Drawing.Point(512, 655)
        Me.btn_Level.Name = "btn_Level"
        Me.btn_Level.Size = New System.Drawing.Size(64, 64)
        Me.btn_Level.TabIndex = 126
        Me.btn_Level.TabStop = False
        '
        'btn_Landscaping
        '
        Me.btn_Landscaping.BackColor = System.Drawing.Color.White
        Me.btn_Landscaping.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Landscaping.Location = New System.Drawing.Point(442, 655)
        Me.btn_Landscaping.Name = "btn_Landscaping"
        Me.btn_Landscaping.Size = New System.Drawing.Size(64, 64)
        Me.btn_Landscaping.TabIndex = 125
        Me.btn_Landscaping.TabStop = False
        '
        'btn_Forklift
        '
        Me.btn_Forklift.BackColor = System.Drawing.Color.White
        Me.btn_Forklift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Forklift.Location = New System.Drawing.Point(372, 655)
        Me.btn_Forklift.Name = "btn_Forklift"
        Me.btn_Forklift.Size = New System.Drawing.Size(64, 64)
        Me.btn_Forklift.TabIndex = 124
        Me.btn_Forklift.TabStop = False
        '
        'btn_DumpTruck
        '
        Me.btn_DumpTruck.BackColor = System.Drawing.Color.Transparent
        Me.btn_DumpTruck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_DumpTruck.Location = New System.Drawing.Point(302, 655)
        Me.btn_DumpTruck.Name = "btn_DumpTruck"
        Me.btn_DumpTruck.Size = New System.Drawing.Size(64, 64)
        Me.btn_DumpTruck.TabIndex = 123
        Me.btn_DumpTruck.TabStop = False
        '
        'btn_Crane
        '
        Me.btn_Crane.BackColor = System.Drawing.Color.White
        Me.btn_Crane.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Crane.Location = New System.Drawing.Point(232, 655)
        Me.btn_Crane.Name = "btn_Crane"
        Me.btn_Crane.Size = New System.Drawing.Size(64, 64)
        Me.btn_Crane.TabIndex = 122
        Me.btn_Crane.TabStop = False
        '
        'btn_Cement
        '
        Me.btn_Cement.BackColor = System.Drawing.Color.Transparent
        Me.btn_Cement.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Cement.Location = New System.Drawing.Point(162, 655)
        Me.btn_Cement.Name = "btn_Cement"
        Me.btn_Cement.Size = New System.Drawing.Size(64, 64)
        Me.btn_Cement.TabIndex = 121
        Me.btn_Cement.TabStop = False
        '
        'btn_Backhoe
        '
        Me.btn_Backhoe.BackColor = System.Drawing.Color.White
        Me.btn_Backhoe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Backhoe.Location = New System.Drawing.Point(92, 655)
        Me.btn_Backhoe.Name = "btn_Backhoe"
        Me.btn_Backhoe.Size = New System.Drawing.Size(64, 64)
        Me.btn_Backhoe.TabIndex = 120
        Me.btn_Backhoe.TabStop = False
        '
        'pb_Block_106
        '
        Me.pb_Block_106.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_106.Location = New System.Drawing.Point(29, 494)
        Me.pb_Block_106.Name = "pb_Block_106"
        Me.pb_Block_106.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_106.TabIndex = 119
        Me.pb_Block_106.TabStop = False
        '
        'pb_Block_120
        '
        Me.pb_Block_120.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_120.Location = New System.Drawing.Point(925, 494)
        Me.pb_Block_120.Name = "pb_Block_120"
        Me.pb_Block_120.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_120.TabIndex = 118
        Me.pb_Block_120.TabStop = False
        '
        'pb_Block_119
        '
        Me.pb_Block_119.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_119.Location = New System.Drawing.Point(861, 494)
        Me.pb_Block_119.Name = "pb_Block_119"
        Me.pb_Block_119.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_119.TabIndex = 117
        Me.pb_Block_119.TabStop = False
        '
        'pb_Block_118
        '
        Me.pb_Block_118.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_118.Location = New System.Drawing.Point(797, 494)
        Me.pb_Block_118.Name = "pb_Block_118"
        Me.pb_Block_118.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_118.TabIndex = 116
        Me.pb_Block_118.TabStop = False
        '
        'pb_Block_117
        '
        Me.pb_Block_117.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_117.Location = New System.Drawing.Point(733, 494)
        Me.pb_Block_117.Name = "pb_Block_117"
        Me.pb_Block_117.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_117.TabIndex = 115
        Me.pb_Block_117.TabStop = False
        '
        'pb_Block_116
        '
        Me.pb_Block_116.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_116.Location = New System.Drawing.Point(669, 494)
        Me.pb_Block_116.Name = "pb_Block_116"
        Me.pb_Block_116.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_116.TabIndex = 114
        Me.pb_Block_116.TabStop = False
        '
        'pb_Block_115
        '
        Me.pb_Block_115.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_115.Location = New System.Drawing.Point(605, 494)
        Me.pb_Block_115.Name = "pb_Block_115"
        Me.pb_Block_115.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_115.TabIndex = 113
        Me.pb_Block_115.TabStop = False
        '
        'pb_Block_114
        '
        Me.pb_Block_114.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_114.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_114.Location = New System.Drawing.Point(541, 494)
        Me.pb_Block_114.Name = "pb_Block_114"
        Me.pb_Block_114.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_114.TabIndex = 112
        Me.pb_Block_114.TabStop = False
        '
        'pb_Block_113
        '
        Me.pb_Block_113.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_113.Location = New System.Drawing.Point(477, 494)
        Me.pb_Block_113.Name = "pb_Block_113"
        Me.pb_Block_113.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_113.TabIndex = 111
        Me.pb_Block_113.TabStop = False
        '
        'pb_Block_112
        '
        Me.pb_Block_112.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_112.Location = New System.Drawing.Point(413, 494)
        Me.pb_Block_112.Name = "pb_Block_112"
        Me.pb_Block_112.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_112.TabIndex = 110
        Me.pb_Block_112.TabStop = False
        '
        'pb_Block_111
        '
        Me.pb_Block_111.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_111.Location = New System.Drawing.Point(349, 494)
        Me.pb_Block_111.Name = "pb_Block_111"
        Me.pb_Block_111.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_111.TabIndex = 109
        Me.pb_Block_111.TabStop = False
        '
        'pb_Block_110
        '
        Me.pb_Block_110.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_110.Location = New System.Drawing.Point(285, 494)
        Me.pb_Block_110.Name = "pb_Block_110"
        Me.pb_Block_110.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_110.TabIndex = 108
        Me.pb_Block_110.TabStop = False
        '
        'pb_Block_109
        '
        Me.pb_Block_109.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_109.Location = New System.Drawing.Point(221, 494)
        Me.pb_Block_109.Name = "pb_Block_109"
        Me.pb_Block_109.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_109.TabIndex = 107
        Me.pb_Block_109.TabStop = False
        '
        'pb_Block_108
        '
        Me.pb_Block_108.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_108.Location = New System.Drawing.Point(157, 494)
        Me.pb_Block_108.Name = "pb_Block_108"
        Me.pb_Block_108.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_108.TabIndex = 106
        Me.pb_Block_108.TabStop = False
        '
        'pb_Block_107
        '
        Me.pb_Block_107.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_107.Location = New System.Drawing.Point(93, 494)
        Me.pb_Block_107.Name = "pb_Block_107"
        Me.pb_Block_107.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_107.TabIndex = 105
        Me.pb_Block_107.TabStop = False
        '
        'pb_Block_91
        '
        Me.pb_Block_91.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_91.Location = New System.Drawing.Point(29, 430)
        Me.pb_Block_91.Name = "pb_Block_91"
        Me.pb_Block_91.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_91.TabIndex = 104
        Me.pb_Block_91.TabStop = False
        '
        'pb_Block_105
        '
        Me.pb_Block_105.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_105.Location = New System.Drawing.Point(925, 430)
        Me.pb_Block_105.Name = "pb_Block_105"
        Me.pb_Block_105.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_105.TabIndex = 103
        Me.pb_Block_105.TabStop = False
        '
        'pb_Block_104
        '
        Me.pb_Block_104.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_104.Location = New System.Drawing.Point(861, 430)
        Me.pb_Block_104.Name = "pb_Block_104"
        Me.pb_Block_104.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_104.TabIndex = 102
        Me.pb_Block_104.TabStop = False
        '
        'pb_Block_103
        '
        Me.pb_Block_103.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_103.Location = New System.Drawing.Point(797, 430)
        Me.pb_Block_103.Name = "pb_Block_103"
        Me.pb_Block_103.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_103.TabIndex = 101
        Me.pb_Block_103.TabStop = False
        '
        'pb_Block_102
        '
        Me.pb_Block_102.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_102.Location = New System.Drawing.Point(733, 430)
        Me.pb_Block_102.Name = "pb_Block_102"
        Me.pb_Block_102.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_102.TabIndex = 100
        Me.pb_Block_102.TabStop = False
        '
        'pb_Block_101
        '
        Me.pb_Block_101.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_101.Location = New System.Drawing.Point(669, 430)
        Me.pb_Block_101.Name = "pb_Block_101"
        Me.pb_Block_101.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_101.TabIndex = 99
        Me.pb_Block_101.TabStop = False
        '
        'pb_Block_100
        '
        Me.pb_Block_100.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_100.Location = New System.Drawing.Point(605, 430)
        Me.pb_Block_100.Name = "pb_Block_100"
        Me.pb_Block_100.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_100.TabIndex = 98
        Me.pb_Block_100.TabStop = False
        '
        'pb_Block_99
        '
        Me.pb_Block_99.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_99.Location = New System.Drawing.Point(541, 430)
        Me.pb_Block_99.Name = "pb_Block_99"
        Me.pb_Block_99.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_99.TabIndex = 97
        Me.pb_Block_99.TabStop = False
        '
        'pb_Block_98
        '
        Me.pb_Block_98.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_98.Location = New System.Drawing.Point(477, 430)
        Me.pb_Block_98.Name = "pb_Block_98"
        Me.pb_Block_98.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_98.TabIndex = 96
        Me.pb_Block_98.TabStop = False
        '
        'pb_Block_97
        '
        Me.pb_Block_97.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_97.Location = New System.Drawing.Point(413, 430)
        Me.pb_Block_97.Name = "pb_Block_97"
        Me.pb_Block_97.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_97.TabIndex = 95
        Me.pb_Block_97.TabStop = False
        '
        'pb_Block_96
        '
        Me.pb_Block_96.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_96.Location = New System.Drawing.Point(349, 430)
        Me.pb_Block_96.Name = "pb_Block_96"
        Me.pb_Block_96.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_96.TabIndex = 94
        Me.pb_Block_96.TabStop = False
        '
        'pb_Block_95
        '
        Me.pb_Block_95.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_95.Location = New System.Drawing.Point(285, 430)
        Me.pb_Block_95.Name = "pb_Block_95"
        Me.pb_Block_95.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_95.TabIndex = 93
        Me.pb_Block_95.TabStop = False
        '
        'pb_Block_94
        '
        Me.pb_Block_94.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_94.Location = New System.Drawing.Point(221, 430)
        Me.pb_Block_94.Name = "pb_Block_94"
        Me.pb_Block_94.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_94.TabIndex = 92
        Me.pb_Block_94.TabStop = False
        '
        'pb_Block_93
        '
        Me.pb_Block_93.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_93.Location = New System.Drawing.Point(157, 430)
        Me.pb_Block_93.Name = "pb_Block_93"
        Me.pb_Block_93.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_93.TabIndex = 91
        Me.pb_Block_93.TabStop = False
        '
        'pb_Block_92
        '
        Me.pb_Block_92.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_92.Location = New System.Drawing.Point(93, 430)
        Me.pb_Block_92.Name = "pb_Block_92"
        Me.pb_Block_92.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_92.TabIndex = 90
        Me.pb_Block_92.TabStop = False
        '
        'pb_Block_76
        '
        Me.pb_Block_76.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_76.Location = New System.Drawing.Point(29, 366)
        Me.pb_Block_76.Name = "pb_Block_76"
        Me.pb_Block_76.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_76.TabIndex = 89
        Me.pb_Block_76.TabStop = False
        '
        'pb_Block_90
        '
        Me.pb_Block_90.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_90.Location = New System.Drawing.Point(925, 366)
        Me.pb_Block_90.Name = "pb_Block_90"
        Me.pb_Block_90.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_90.TabIndex = 88
        Me.pb_Block_90.TabStop = False
        '
        'pb_Block_89
        '
        Me.pb_Block_89.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_89.Location = New System.Drawing.Point(861, 366)
        Me.pb_Block_89.Name = "pb_Block_89"
        Me.pb_Block_89.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_89.TabIndex = 87
        Me.pb_Block_89.TabStop = False
        '
        'pb_Block_88
        '
        Me.pb_Block_88.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_88.Location = New System.Drawing.Point(797, 366)
        Me.pb_Block_88.Name = "pb_Block_88"
        Me.pb_Block_88.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_88.TabIndex = 86
        Me.pb_Block_88.TabStop = False
        '
        'pb_Block_87
        '
        Me.pb_Block_87.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_87.Location = New System.Drawing.Point(733, 366)
        Me.pb_Block_87.Name = "pb_Block_87"
        Me.pb_Block_87.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_87.TabIndex = 85
        Me.pb_Block_87.TabStop = False
        '
        'pb_Block_86
        '
        Me.pb_Block_86.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_86.Location = New System.Drawing.Point(669, 366)
        Me.pb_Block_86.Name = "pb_Block_86"
        Me.pb_Block_86.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_86.TabIndex = 84
        Me.pb_Block_86.TabStop = False
        '
        'pb_Block_85
        '
        Me.pb_Block_85.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_85.Location = New System.Drawing.Point(605, 366)
        Me.pb_Block_85.Name = "pb_Block_85"
        Me.pb_Block_85.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_85.TabIndex = 83
        Me.pb_Block_85.TabStop = False
        '
        'pb_Block_84
        '
        Me.pb_Block_84.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_84.Location = New System.Drawing.Point(541, 366)
        Me.pb_Block_84.Name = "pb_Block_84"
        Me.pb_Block_84.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_84.TabIndex = 82
        Me.pb_Block_84.TabStop = False
        '
        'pb_Block_83
        '
        Me.pb_Block_83.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_83.Location = New System.Drawing.Point(477, 366)
        Me.pb_Block_83.Name = "pb_Block_83"
        Me.pb_Block_83.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_83.TabIndex = 81
        Me.pb_Block_83.TabStop = False
        '
        'pb_Block_82
        '
        Me.pb_Block_82.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_82.Location = New System.Drawing.Point(413, 366)
        Me.pb_Block_82.Name = "pb_Block_82"
        Me.pb_Block_82.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_82.TabIndex = 80
        Me.pb_Block_82.TabStop = False
        '
        'pb_Block_81
        '
        Me.pb_Block_81.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_81.Location = New System.Drawing.Point(349, 366)
        Me.pb_Block_81.Name = "pb_Block_81"
        Me.pb_Block_81.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_81.TabIndex = 79
        Me.pb_Block_81.TabStop = False
        '
        'pb_Block_80
        '
        Me.pb_Block_80.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_80.Location = New System.Drawing.Point(285, 366)
        Me.pb_Block_80.Name = "pb_Block_80"
        Me.pb_Block_80.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_80.TabIndex = 78
        Me.pb_Block_80.TabStop = False
        '
        'pb_Block_79
        '
        Me.pb_Block_79.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_79.Location = New System.Drawing.Point(221, 366)
        Me.pb_Block_79.Name = "pb_Block_79"
        Me.pb_Block_79.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_79.TabIndex = 77
        Me.pb_Block_79.TabStop = False
        '
        'pb_Block_78
        '
        Me.pb_Block_78.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_78.Location = New System.Drawing.Point(157, 366)
        Me.pb_Block_78.Name = "pb_Block_78"
        Me.pb_Block_78.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_78.TabIndex = 76
        Me.pb_Block_78.TabStop = False
        '
        'pb_Block_77
        '
        Me.pb_Block_77.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_77.Location = New System.Drawing.Point(93, 366)
        Me.pb_Block_77.Name = "pb_Block_77"
        Me.pb_Block_77.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_77.TabIndex = 75
        Me.pb_Block_77.TabStop = False
        '
        'pb_Block_61
        '
        Me.pb_Block_61.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_61.Location = New System.Drawing.Point(29, 302)
        Me.pb_Block_61.Name = "pb_Block_61"
        Me.pb_Block_61.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_61.TabIndex = 74
        Me.pb_Block_61.TabStop = False
        '
        'pb_Block_75
        '
        Me.pb_Block_75.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_75.Location = New System.Drawing.Point(925, 302)
        Me.pb_Block_75.Name = "pb_Block_75"
        Me.pb_Block_75.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_75.TabIndex = 73
        Me.pb_Block_75.TabStop = False
        '
        'pb_Block_74
        '
        Me.pb_Block_74.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_74.Location = New System.Drawing.Point(861, 302)
        Me.pb_Block_74.Name = "pb_Block_74"
        Me.pb_Block_74.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_74.TabIndex = 72
        Me.pb_Block_74.TabStop = False
        '
        'pb_Block_73
        '
        Me.pb_Block_73.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_73.Location = New System.Drawing.Point(797, 302)
        Me.pb_Block_73.Name = "pb_Block_73"
        Me.pb_Block_73.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_73.TabIndex = 71
        Me.pb_Block_73.TabStop = False
        '
        'pb_Block_72
        '
        Me.pb_Block_72.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_72.Location = New System.Drawing.Point(733, 302)
        Me.pb_Block_72.Name = "pb_Block_72"
        Me.pb_Block_72.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_72.TabIndex = 70
        Me.pb_Block_72.TabStop = False
        '
        'pb_Block_71
        '
        Me.pb_Block_71.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_71.Location = New System.Drawing.Point(669, 302)
        Me.pb_Block_71.Name = "pb_Block_71"
        Me.pb_Block_71.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_71.TabIndex = 69
        Me.pb_Block_71.TabStop = False
        '
        'pb_Block_70
        '
        Me.pb_Block_70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_70.Location = New System.Drawing.Point(605, 302)
        Me.pb_Block_70.Name = "pb_Block_70"
        Me.pb_Block_70.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_70.TabIndex = 68
        Me.pb_Block_70.TabStop = False
        '
        'pb_Block_69
        '
        Me.pb_Block_69.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_69.Location = New System.Drawing.Point(541, 302)
        Me.pb_Block_69.Name = "pb_Block_69"
        Me.pb_Block_69.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_69.TabIndex = 67
        Me.pb_Block_69.TabStop = False
        '
        'pb_Block_68
        '
        Me.pb_Block_68.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_68.Location = New System.Drawing.Point(477, 302)
        Me.pb_Block_68.Name = "pb_Block_68"
        Me.pb_Block_68.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_68.TabIndex = 66
        Me.pb_Block_68.TabStop = False
        '
        'pb_Block_67
        '
        Me.pb_Block_67.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_67.Location = New System.Drawing.Point(413, 302)
        Me.pb_Block_67.Name = "pb_Block_67"
        Me.pb_Block_67.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_67.TabIndex = 65
        Me.pb_Block_67.TabStop = False
        '
        'pb_Block_66
        '
        Me.pb_Block_66.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_66.Location = New System.Drawing.Point(349, 302)
        Me.pb_Block_66.Name = "pb_Block_66"
        Me.pb_Block_66.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_66.TabIndex = 64
        Me.pb_Block_66.TabStop = False
        '
        'pb_Block_65
        '
        Me.pb_Block_65.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_65.Location = New System.Drawing.Point(285, 302)
        Me.pb_Block_65.Name = "pb_Block_65"
        Me.pb_Block_65.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_65.TabIndex = 63
        Me.pb_Block_65.TabStop = False
        '
        'pb_Block_64
        '
        Me.pb_Block_64.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_64.Location = New System.Drawing.Point(221, 302)
        Me.pb_Block_64.Name = "pb_Block_64"
        Me.pb_Block_64.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_64.TabIndex = 62
        Me.pb_Block_64.TabStop = False
        '
        'pb_Block_63
        '
        Me.pb_Block_63.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_63.Location = New System.Drawing.Point(157, 302)
        Me.pb_Block_63.Name = "pb_Block_63"
        Me.pb_Block_63.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_63.TabIndex = 61
        Me.pb_Block_63.TabStop = False
        '
        'pb_Block_62
        '
        Me.pb_Block_62.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_62.Location = New System.Drawing.Point(93, 302)
        Me.pb_Block_62.Name = "pb_Block_62"
        Me.pb_Block_62.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_62.TabIndex = 60
        Me.pb_Block_62.TabStop = False
        '
        'pb_Block_46
        '
        Me.pb_Block_46.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_46.Location = New System.Drawing.Point(29, 238)
        Me.pb_Block_46.Name = "pb_Block_46"
        Me.pb_Block_46.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_46.TabIndex = 59
        Me.pb_Block_46.TabStop = False
        '
        'pb_Block_60
        '
        Me.pb_Block_60.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_60.Location = New System.Drawing.Point(925, 238)
        Me.pb_Block_60.Name = "pb_Block_60"
        Me.pb_Block_60.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_60.TabIndex = 58
        Me.pb_Block_60.TabStop = False
        '
        'pb_Block_59
        '
        Me.pb_Block_59.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_59.Location = New System.Drawing.Point(861, 238)
        Me.pb_Block_59.Name = "pb_Block_59"
        Me.pb_Block_59.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_59.TabIndex = 57
        Me.pb_Block_59.TabStop = False
        '
        'pb_Block_58
        '
        Me.pb_Block_58.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_58.Location = New System.Drawing.Point(797, 238)
        Me.pb_Block_58.Name = "pb_Block_58"
        Me.pb_Block_58.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_58.TabIndex = 56
        Me.pb_Block_58.TabStop = False
        '
        'pb_Block_57
        '
        Me.pb_Block_57.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_57.Location = New System.Drawing.Point(733, 238)
        Me.pb_Block_57.Name = "pb_Block_57"
        Me.pb_Block_57.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_57.TabIndex = 55
        Me.pb_Block_57.TabStop = False
        '
        'pb_Block_56
        '
        Me.pb_Block_56.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_56.Location = New System.Drawing.Point(669, 238)
        Me.pb_Block_56.Name = "pb_Block_56"
        Me.pb_Block_56.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_56.TabIndex = 54
        Me.pb_Block_56.TabStop = False
        '
        'pb_Block_55
        '
        Me.pb_Block_55.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_55.Location = New System.Drawing.Point(605, 238)
        Me.pb_Block_55.Name = "pb_Block_55"
        Me.pb_Block_55.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_55.TabIndex = 53
        Me.pb_Block_55.TabStop = False
        '
        'pb_Block_54
        '
        Me.pb_Block_54.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_54.Location = New System.Drawing.Point(541, 238)
        Me.pb_Block_54.Name = "pb_Block_54"
        Me.pb_Block_54.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_54.TabIndex = 52
        Me.pb_Block_54.TabStop = False
        '
        'pb_Block_53
        '
        Me.pb_Block_53.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_53.Location = New System.Drawing.Point(477, 238)
        Me.pb_Block_53.Name = "pb_Block_53"
        Me.pb_Block_53.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_53.TabIndex = 51
        Me.pb_Block_53.TabStop = False
        '
        'pb_Block_52
        '
        Me.pb_Block_52.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_52.Location = New System.Drawing.Point(413, 238)
        Me.pb_Block_52.Name = "pb_Block_52"
        Me.pb_Block_52.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_52.TabIndex = 50
        Me.pb_Block_52.TabStop = False
        '
        'pb_Block_51
        '
        Me.pb_Block_51.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_51.Location = New System.Drawing.Point(349, 238)
        Me.pb_Block_51.Name = "pb_Block_51"
        Me.pb_Block_51.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_51.TabIndex = 49
        Me.pb_Block_51.TabStop = False
        '
        'pb_Block_50
        '
        Me.pb_Block_50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_50.Location = New System.Drawing.Point(285, 238)
        Me.pb_Block_50.Name = "pb_Block_50"
        Me.pb_Block_50.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_50.TabIndex = 48
        Me.pb_Block_50.TabStop = False
        '
        'pb_Block_49
        '
        Me.pb_Block_49.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_49.Location = New System.Drawing.Point(221, 238)
        Me.pb_Block_49.Name = "pb_Block_49"
        Me.pb_Block_49.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_49.TabIndex = 47
        Me.pb_Block_49.TabStop = False
        '
        'pb_Block_48
        '
        Me.pb_Block_48.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_48.Location = New System.Drawing.Point(157, 238)
        Me.pb_Block_48.Name = "pb_Block_48"
        Me.pb_Block_48.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_48.TabIndex = 46
        Me.pb_Block_48.TabStop = False
        '
        'pb_Block_47
        '
        Me.pb_Block_47.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_47.Location = New System.Drawing.Point(93, 238)
        Me.pb_Block_47.Name = "pb_Block_47"
        Me.pb_Block_47.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_47.TabIndex = 45
        Me.pb_Block_47.TabStop = False
        '
        'pb_Block_31
        '
        Me.pb_Block_31.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_31.Location = New System.Drawing.Point(29, 174)
        Me.pb_Block_31.Name = "pb_Block_31"
        Me.pb_Block_31.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_31.TabIndex = 44
        Me.pb_Block_31.TabStop = False
        '
        'pb_Block_45
        '
        Me.pb_Block_45.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_45.Location = New System.Drawing.Point(925, 174)
        Me.pb_Block_45.Name = "pb_Block_45"
        Me.pb_Block_45.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_45.TabIndex = 43
        Me.pb_Block_45.TabStop = False
        '
        'pb_Block_44
        '
        Me.pb_Block_44.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_44.Location = New System.Drawing.Point(861, 174)
        Me.pb_Block_44.Name = "pb_Block_44"
        Me.pb_Block_44.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_44.TabIndex = 42
        Me.pb_Block_44.TabStop = False
        '
        'pb_Block_43
        '
        Me.pb_Block_43.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_43.Location = New System.Drawing.Point(797, 174)
        Me.pb_Block_43.Name = "pb_Block_43"
        Me.pb_Block_43.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_43.TabIndex = 41
        Me.pb_Block_43.TabStop = False
        '
        'pb_Block_42
        '
        Me.pb_Block_42.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_42.Location = New System.Drawing.Point(733, 174)
        Me.pb_Block_42.Name = "pb_Block_42"
        Me.pb_Block_42.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_42.TabIndex = 40
        Me.pb_Block_42.TabStop = False
        '
        'pb_Block_41
        '
        Me.pb_Block_41.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_41.Location = New System.Drawing.Point(669, 174)
        Me.pb_Block_41.Name = "pb_Block_41"
        Me.pb_Block_41.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_41.TabIndex = 39
        Me.pb_Block_41.TabStop = False
        '
        'pb_Block_40
        '
        Me.pb_Block_40.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_40.Location = New System.Drawing.Point(605, 174)
        Me.pb_Block_40.Name = "pb_Block_40"
        Me.pb_Block_40.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_40.TabIndex = 38
        Me.pb_Block_40.TabStop = False
        '
        'pb_Block_39
        '
        Me.pb_Block_39.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_39.Location = New System.Drawing.Point(541, 174)
        Me.pb_Block_39.Name = "pb_Block_39"
        Me.pb_Block_39.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_39.TabIndex = 37
        Me.pb_Block_39.TabStop = False
        '
        'pb_Block_38
        '
        Me.pb_Block_38.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_38.Location = New System.Drawing.Point(477, 174)
        Me.pb_Block_38.Name = "pb_Block_38"
        Me.pb_Block_38.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_38.TabIndex = 36
        Me.pb_Block_38.TabStop = False
        '
        'pb_Block_37
        '
        Me.pb_Block_37.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_37.Location = New System.Drawing.Point(413, 174)
        Me.pb_Block_37.Name = "pb_Block_37"
        Me.pb_Block_37.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_37.TabIndex = 35
        Me.pb_Block_37.TabStop = False
        '
        'pb_Block_36
        '
        Me.pb_Block_36.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_36.Location = New System.Drawing.Point(349, 174)
        Me.pb_Block_36.Name = "pb_Block_36"
        Me.pb_Block_36.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_36.TabIndex = 34
        Me.pb_Block_36.TabStop = False
        '
        'pb_Block_35
        '
        Me.pb_Block_35.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_35.Location = New System.Drawing.Point(285, 174)
        Me.pb_Block_35.Name = "pb_Block_35"
        Me.pb_Block_35.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_35.TabIndex = 33
        Me.pb_Block_35.TabStop = False
        '
        'pb_Block_34
        '
        Me.pb_Block_34.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_34.Location = New System.Drawing.Point(221, 174)
        Me.pb_Block_34.Name = "pb_Block_34"
        Me.pb_Block_34.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_34.TabIndex = 32
        Me.pb_Block_34.TabStop = False
        '
        'pb_Block_33
        '
        Me.pb_Block_33.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_33.Location = New System.Drawing.Point(157, 174)
        Me.pb_Block_33.Name = "pb_Block_33"
        Me.pb_Block_33.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_33.TabIndex = 31
        Me.pb_Block_33.TabStop = False
        '
        'pb_Block_32
        '
        Me.pb_Block_32.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_32.Location = New System.Drawing.Point(93, 174)
        Me.pb_Block_32.Name = "pb_Block_32"
        Me.pb_Block_32.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_32.TabIndex = 30
        Me.pb_Block_32.TabStop = False
        '
        'pb_Block_16
        '
        Me.pb_Block_16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_16.Location = New System.Drawing.Point(29, 110)
        Me.pb_Block_16.Name = "pb_Block_16"
        Me.pb_Block_16.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_16.TabIndex = 29
        Me.pb_Block_16.TabStop = False
        '
        'pb_Block_30
        '
        Me.pb_Block_30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_30.Location = New System.Drawing.Point(925, 110)
        Me.pb_Block_30.Name = "pb_Block_30"
        Me.pb_Block_30.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_30.TabIndex = 28
        Me.pb_Block_30.TabStop = False
        '
        'pb_Block_29
        '
        Me.pb_Block_29.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_29.Location = New System.Drawing.Point(861, 110)
        Me.pb_Block_29.Name = "pb_Block_29"
        Me.pb_Block_29.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_29.TabIndex = 27
        Me.pb_Block_29.TabStop = False
        '
        'pb_Block_28
        '
        Me.pb_Block_28.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_28.Location = New System.Drawing.Point(797, 110)
        Me.pb_Block_28.Name = "pb_Block_28"
        Me.pb_Block_28.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_28.TabIndex = 26
        Me.pb_Block_28.TabStop = False
        '
        'pb_Block_27
        '
        Me.pb_Block_27.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_27.Location = New System.Drawing.Point(733, 110)
        Me.pb_Block_27.Name = "pb_Block_27"
        Me.pb_Block_27.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_27.TabIndex = 25
        Me.pb_Block_27.TabStop = False
        '
        'pb_Block_26
        '
        Me.pb_Block_26.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_26.Location = New System.Drawing.Point(669, 110)
        Me.pb_Block_26.Name = "pb_Block_26"
        Me.pb_Block_26.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_26.TabIndex = 24
        Me.pb_Block_26.TabStop = False
        '
        'pb_Block_25
        '
        Me.pb_Block_25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_25.Location = New System.Drawing.Point(605, 110)
        Me.pb_Block_25.Name = "pb_Block_25"
        Me.pb_Block_25.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_25.TabIndex = 23
        Me.pb_Block_25.TabStop = False
        '
        'pb_Block_24
        '
        Me.pb_Block_24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_24.Location = New System.Drawing.Point(541, 110)
        Me.pb_Block_24.Name = "pb_Block_24"
        Me.pb_Block_24.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_24.TabIndex = 22
        Me.pb_Block_24.TabStop = False
        '
        'pb_Block_23
        '
        Me.pb_Block_23.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_23.Location = New System.Drawing.Point(477, 110)
        Me.pb_Block_23.Name = "pb_Block_23"
        Me.pb_Block_23.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_23.TabIndex = 21
        Me.pb_Block_23.TabStop = False
        '
        'pb_Block_22
        '
        Me.pb_Block_22.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_22.Location = New System.Drawing.Point(413, 110)
        Me.pb_Block_22.Name = "pb_Block_22"
        Me.pb_Block_22.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_22.TabIndex = 20
        Me.pb_Block_22.TabStop = False
        '
        'pb_Block_21
        '
        Me.pb_Block_21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_21.Location = New System.Drawing.Point(349, 110)
        Me.pb_Block_21.Name = "pb_Block_21"
        Me.pb_Block_21.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_21.TabIndex = 19
        Me.pb_Block_21.TabStop = False
        '
        'pb_Block_20
        '
        Me.pb_Block_20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_20.Location = New System.Drawing.Point(285, 110)
        Me.pb_Block_20.Name = "pb_Block_20"
        Me.pb_Block_20.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_20.TabIndex = 18
        Me.pb_Block_20.TabStop = False
        '
        'pb_Block_19
        '
        Me.pb_Block_19.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_19.Location = New System.Drawing.Point(221, 110)
        Me.pb_Block_19.Name = "pb_Block_19"
        Me.pb_Block_19.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_19.TabIndex = 17
        Me.pb_Block_19.TabStop = False
        '
        'pb_Block_18
        '
        Me.pb_Block_18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_18.Location = New System.Drawing.Point(157, 110)
        Me.pb_Block_18.Name = "pb_Block_18"
        Me.pb_Block_18.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_18.TabIndex = 16
        Me.pb_Block_18.TabStop = False
        '
        'pb_Block_17
        '
        Me.pb_Block_17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_17.Location = New System.Drawing.Point(93, 110)
        Me.pb_Block_17.Name = "pb_Block_17"
        Me.pb_Block_17.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_17.TabIndex = 15
        Me.pb_Block_17.TabStop = False
        '
        'pb_Block_1
        '
        Me.pb_Block_1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_1.Location = New System.Drawing.Point(29, 46)
        Me.pb_Block_1.Name = "pb_Block_1"
        Me.pb_Block_1.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_1.TabIndex = 14
        Me.pb_Block_1.TabStop = False
        '
        'pb_Block_15
        '
        Me.pb_Block_15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_15.Location = New System.Drawing.Point(925, 46)
        Me.pb_Block_15.Name = "pb_Block_15"
        Me.pb_Block_15.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_15.TabIndex = 13
        Me.pb_Block_15.TabStop = False
        '
        'pb_Block_14
        '
        Me.pb_Block_14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_14.Location = New System.Drawing.Point(861, 46)
        Me.pb_Block_14.Name = "pb_Block_14"
        Me.pb_Block_14.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_14.TabIndex = 12
        Me.pb_Block_14.TabStop = False
        '
        'pb_Block_13
        '
        Me.pb_Block_13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_13.Location = New System.Drawing.Point(797, 46)
        Me.pb_Block_13.Name = "pb_Block_13"
        Me.pb_Block_13.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_13.TabIndex = 11
        Me.pb_Block_13.TabStop = False
        '
        'pb_Block_12
        '
        Me.pb_Block_12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_12.Location = New System.Drawing.Point(733, 46)
        Me.pb_Block_12.Name = "pb_Block_12"
        Me.pb_Block_12.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_12.TabIndex = 10
        Me.pb_Block_12.TabStop = False
        '
        'pb_Block_11
        '
        Me.pb_Block_11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_11.Location = New System.Drawing.Point(669, 46)
        Me.pb_Block_11.Name = "pb_Block_11"
        Me.pb_Block_11.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_11.TabIndex = 9
        Me.pb_Block_11.TabStop = False
        '
        'pb_Block_10
        '
        Me.pb_Block_10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_10.Location = New System.Drawing.Point(605, 46)
        Me.pb_Block_10.Name = "pb_Block_10"
        Me.pb_Block_10.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_10.TabIndex = 8
        Me.pb_Block_10.TabStop = False
        '
        'pb_Block_9
        '
        Me.pb_Block_9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_9.Location = New System.Drawing.Point(541, 46)
        Me.pb_Block_9.Name = "pb_Block_9"
        Me.pb_Block_9.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_9.TabIndex = 7
        Me.pb_Block_9.TabStop = False
        '
        'pb_Block_8
        '
        Me.pb_Block_8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_8.Location = New System.Drawing.Point(477, 46)
        Me.pb_Block_8.Name = "pb_Block_8"
        Me.pb_Block_8.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_8.TabIndex = 6
        Me.pb_Block_8.TabStop = False
        '
        'pb_Block_7
        '
        Me.pb_Block_7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_7.Location = New System.Drawing.Point(413, 46)
        Me.pb_Block_7.Name = "pb_Block_7"
        Me.pb_Block_7.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_7.TabIndex = 5
        Me.pb_Block_7.TabStop = False
        '
        'pb_Block_6
        '
        Me.pb_Block_6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_6.Location = New System.Drawing.Point(349, 46)
        Me.pb_Block_6.Name = "pb_Block_6"
        Me.pb_Block_6.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_6.TabIndex = 4
        Me.pb_Block_6.TabStop = False
        '
        'pb_Block_5
        '
        Me.pb_Block_5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_5.Location = New System.Drawing.Point(285, 46)
        Me.pb_Block_5.Name = "pb_Block_5"
        Me.pb_Block_5.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_5.TabIndex = 3
        Me.pb_Block_5.TabStop = False
        '
        'pb_Block_4
        '
        Me.pb_Block_4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_4.Location = New System.Drawing.Point(221, 46)
        Me.pb_Block_4.Name = "pb_Block_4"
        Me.pb_Block_4.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_4.TabIndex = 2
        Me.pb_Block_4.TabStop = False
        '
        'pb_Block_3
        '
        Me.pb_Block_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_3.Location = New System.Drawing.Point(157, 46)
        Me.pb_Block_3.Name = "pb_Block_3"
        Me.pb_Block_3.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_3.TabIndex = 1
        Me.pb_Block_3.TabStop = False
        '
        'pb_Block_2
        '
        Me.pb_Block_2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pb_Block_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Block_2.Location = New System.Drawing.Point(93, 46)
        Me.pb_Block_2.Name = "pb_Block_2"
        Me.pb_Block_2.Size = New System.Drawing.Size(64, 64)
        Me.pb_Block_2.TabIndex = 0
        Me.pb_Block_2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(97, 637)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Backhoe"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(171, 637)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "Cement"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(245, 637)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Crane"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(298, 637)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "Dump Truck"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(381, 637)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 16)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Forklift"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gold
        Me.Label6.Location = New System.Drawing.Point(435, 637)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 16)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Landscaping"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gold
        Me.Label7.Location = New System.Drawing.Point(526, 637)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 16)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "Level"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gold
        Me.Label8.Location = New System.Drawing.Point(597, 637)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 16)
        Me.Label8.TabIndex = 139
        Me.Label8.Text = "Mixer"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gold
        Me.Label9.Location = New System.Drawing.Point(650, 637)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 16)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "Multi Meter"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gold
        Me.Label10.Location = New System.Drawing.Point(737, 637)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 16)
        Me.Label10.TabIndex = 141
        Me.Label10.Text = "Paint"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gold
        Me.Label11.Location = New System.Drawing.Point(783, 637)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "Tape Measure"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gold
        Me.Label12.Location = New System.Drawing.Point(871, 637)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 16)
        Me.Label12.TabIndex = 143
        Me.Label12.Text = "Tractor"
        '
        'lbl_Timer
        '
        Me.lbl_Timer.AutoSize = True
        Me.lbl_Timer.BackColor = System.Drawing.Color.White
        Me.lbl_Timer.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Timer.ForeColor = System.Drawing.Color.Gold
        Me.lbl_Timer.Location = New System.Drawing.Point(302, 608)
        Me.lbl_Timer.Name = "lbl_Timer"
        Me.lbl_Timer.Size = New System.Drawing.Size(43, 22)
        Me.lbl_Timer.TabIndex = 144
        Me.lbl_Timer.Text = "000"
        '
        'lbl_Selected_Equipment
        '
        Me.lbl_Selected_Equipment.AutoSize = True
        Me.lbl_Selected_Equipment.BackColor = System.Drawing.Color.White
        Me.lbl_Selected_Equipment.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Selected_Equipment.ForeColor = System.Drawing.Color.Gold
        Me.lbl_Selected_Equipment.Location = New System.Drawing.Point(573, 608)
        Me.lbl_Selected_Equipment.Name = "lbl_Selected_Equipment"
        Me.lbl_Selected_Equipment.Size = New System.Drawing.Size(124, 22)
        Me.lbl_Selected_Equipment.TabIndex = 145
        Me.lbl_Selected_Equipment.Text = "Dump Truck"
        '
        'lbl_WorkOrder
        '
        Me.lbl_WorkOrder.AutoSize = True
        Me.lbl_WorkOrder.BackColor = System.Drawing.Color.White
        Me.lbl_WorkOrder.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_WorkOrder.ForeColor = System.Drawing.Color.Gold
        Me.lbl_WorkOrder.Location = New System.Drawing.Point(903, 608)
        Me.lbl_WorkOrder.Name = "lbl_WorkOrder"
        Me.lbl_WorkOrder.Size = New System.Drawing.Size(32, 22)
        Me.lbl_WorkOrder.TabIndex = 146
        Me.lbl_WorkOrder.Text = "00"
        '
        'WorkDayTimer
        '
        Me.WorkDayTimer.Interval = 1000
        '
        'Work_Order_Map
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources.Background_GUI1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.lbl_WorkOrder)
        Me.Controls.Add(Me.lbl_Selected_Equipment)
        Me.Controls.Add(Me.lbl_Timer)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Tractor)
        Me.Controls.Add(Me.btn_Tape_Measure)
        Me.Controls.Add(Me.btn_PaintBrush)
        Me.Controls.Add(Me.btn_Multi_Meter)
        Me.Controls.Add(Me.btn_Mixer)
        Me.Controls.Add(Me.btn_Level)
        Me.Controls.Add(Me.btn_Landscaping)
        Me.Controls.Add(Me.btn_Forklift)
        Me.Controls.Add(Me.btn_DumpTruck)
        Me.Controls.Add(Me.btn_Crane)
        Me.Controls.Add(Me.btn_Cement)
        Me.Controls.Add(Me.btn_Backhoe)
        Me.Controls.Add(Me.pb_Block_106)
        Me.Controls.Add(Me.pb_Block_120)
        Me.Controls.Add(Me.pb_Block_119)
        Me.Controls.Add(Me.pb_Block_118)
        Me.Controls.Add(Me.pb_Block_117)
        Me.Controls.Add(Me.pb_Block_116)
        Me.Controls.Add(Me.pb_Block_115)
        Me.Controls.Add(Me.pb_Block_114)
        Me.Controls.Add(Me.pb_Block_113)
        Me.Controls.Add(Me.pb_Block_112)
        Me.Controls.Add(Me.pb_Block_111)
        Me.Controls.Add(Me.pb_Block_110)
        Me.Controls.Add(Me.pb_Block_109)
        Me.Controls.Add(Me.pb_Block_108)
        Me.Controls.Add(Me.pb_Block_107)
        Me.Controls.Add(Me.pb_Block_91)
        Me.Controls.Add(Me.pb_Block_105)
        Me.Controls.Add(Me.pb_Block_104)
        Me.Controls.Add(Me.pb_Block_103)
        Me.Controls.Add(Me.pb_Block_102)
        Me.Controls.Add(Me.pb_Block_101)
        Me.Controls.Add(Me.pb_Block_100)
        Me.Controls.Add(Me.pb_Block_99)
        Me.Controls.Add(Me.pb_Block_98)
        Me.Controls.Add(Me.pb_Block_97)
        Me.Controls.Add(Me.pb_Block_96)
        Me.Controls.Add(Me.pb_Block_95)
        Me.Controls.Add(Me.pb_Block_94)
        Me.Controls.Add(Me.pb_Block_93)
        Me.Controls.Add(Me.pb_Block_92)
        Me.Controls.Add(Me.pb_Block_76)
        Me.Controls.Add(Me.pb_Block_90)
        Me.Controls.Add(Me.pb_Block_89)
        Me.Controls.Add(Me.pb_Block_88)
        Me.Controls.Add(Me.pb_Block_87)
        Me.Controls.Add(Me.pb_Block_86)
        Me.Controls.Add(Me.pb_Block_85)
        Me.Controls.Add(Me.pb_Block_84)
        Me.Controls.Add(Me.pb_Block_83)
        Me.Controls.Add(Me.pb_Block_82)
        Me.Controls.Add(Me.pb_Block_81)
        Me.Controls.Add(Me.pb_Block_80)
        Me.Controls.Add(Me.pb_Block_79)
        Me.Controls.Add(Me.pb_Block_78)
        Me.Controls.Add(Me.pb_Block_77)
        Me.Controls.Add(Me.pb_Block_61)
        Me.Controls.Add(Me.pb_Block_75)
        Me.Controls.Add(Me.pb_Block_74)
        Me.Controls.Add(Me.pb_Block_73)
        Me.Controls.Add(Me.pb_Block_72)
        Me.Controls.Add(Me.pb_Block_71)
        Me.Controls.Add(Me.pb_Block_70)
        Me.Controls.Add(Me.pb_Block_69)
        Me.Controls.Add(Me.pb_Block_68)
        Me.Controls.Add(Me.pb_Block_67)
        Me.Controls.Add(Me.pb_Block_66)
        Me.Controls.Add(Me.pb_Block_65)
        Me.Controls.Add(Me.pb_Block_64)
        Me.Controls.Add(Me.pb_Block_63)
        Me.Controls.Add(Me.pb_Block_62)
        Me.Controls.Add(Me.pb_Block_46)
        Me.Controls.Add(Me.pb_Block_60)
        Me.Controls.Add(Me.pb_Block_59)
        Me.Controls.Add(Me.pb_Block_58)
        Me.Controls.Add(Me.pb_Block_57)
        Me.Controls.Add(Me.pb_Block_56)
        Me.Controls.Add(Me.pb_Block_55)
        Me.Controls.Add(Me.pb_Block_54)
        Me.Controls.Add(Me.pb_Block_53)
        Me.Controls.Add(Me.pb_Block_52)
        Me.Controls.Add(Me.pb_Block_51)
        Me.Controls.Add(Me.pb_Block_50)
        Me.Controls.Add(Me.pb_Block_49)
        Me.Controls.Add(Me.pb_Block_48)
        Me.Controls.Add(Me.pb_Block_47)
        Me.Controls.Add(Me.pb_Block_31)
        Me.Controls.Add(Me.pb_Block_45)
        Me.Controls.Add(Me.pb_Block_44)
        Me.Controls.Add(Me.pb_Block_43)
        Me.Controls.Add(Me.pb_Block_42)
        Me.Controls.Add(Me.pb_Block_41)
        Me.Controls.Add(Me.pb_Block_40)
        Me.Controls.Add(Me.pb_Block_39)
        Me.Controls.Add(Me.pb_Block_38)
        Me.Controls.Add(Me.pb_Block_37)
        Me.Controls.Add(Me.pb_Block_36)
        Me.Controls.Add(Me.pb_Block_35)
        Me.Controls.Add(Me.pb_Block_34)
        Me.Controls.Add(Me.pb_Block_33)
        Me.Controls.Add(Me.pb_Block_32)
        Me.Controls.Add(Me.pb_Block_16)
        Me.Controls.Add(Me.pb_Block_30)
        Me.Controls.Add(Me.pb_Block_29)
        Me.Controls.Add(Me.pb_Block_28)
        Me.Controls.Add(Me.pb_Block_27)
        Me.Controls.Add(Me.pb_Block_26)
        Me.Controls.Add(Me.pb_Block_25)
        Me.Controls.Add(Me.pb_Block_24)
        Me.Controls.Add(Me.pb_Block_23)
        Me.Controls.Add(Me.pb_Block_22)
        Me.Controls.Add(Me.pb_Block_21)
        Me.Controls.Add(Me.pb_Block_20)
        Me.Controls.Add(Me.pb_Block_19)
        Me.Controls.Add(Me.pb_Block_18)
        Me.Controls.Add(Me.pb_Block_17)
        Me.Controls.Add(Me.pb_Block_1)
        Me.Controls.Add(Me.pb_Block_15)
        Me.Controls.Add(Me.pb_Block_14)
        Me.Controls.Add(Me.pb_Block_13)
        Me.Controls.Add(Me.pb_Block_12)
        Me.Controls.Add(Me.pb_Block_11)
        Me.Controls.Add(Me.pb_Block_10)
        Me.Controls.Add(Me.pb_Block_9)
        Me.Controls.Add(Me.pb_Block_8)
        Me.Controls.Add(Me.pb_Block_7)
        Me.Controls.Add(Me.pb_Block_6)
        Me.Controls.Add(Me.pb_Block_5)
        Me.Controls.Add(Me.pb_Block_4)
        Me.Controls.Add(Me.pb_Block_3)
        Me.Controls.Add(Me.pb_Block_2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Work_Order_Map"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Builder 2 | ALTETRO Software 2012"
        CType(Me.btn_Tractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Tape_Measure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_PaintBrush, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Multi_Meter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Mixer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Landscaping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Forklift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_DumpTruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Crane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Cement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Backhoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Block_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
