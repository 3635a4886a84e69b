Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Paints the grassland layout by giving each of the 120 squares, pb_Block_1 to pb_Block_120 in
    ''' that order, a tile image loaded from one of three files: 79 squares get grass, 8 forest and
    ''' 33 construction (79 + 8 + 33 = 120). It takes no arguments, returns nothing and reads no
    ''' other state, so its only effect is on the controls' BackgroundImage. Because every square is
    ''' assigned, calling it after WorkOrder4 leaves no sea tile or other trace of the coast map.
    ''' </summary>
    Public Sub WorkOrder3()
        ' Image.FromFile opens and decodes the file on each call, so these 120 lines create 120
        ' separate Image objects even where the path is the same, and no two squares hold the same
        ' instance. The relative path is resolved against the process's current directory when the
        ' call runs, which need not be the folder holding the executable. A missing file raises
        ' FileNotFoundException and a file that cannot be decoded raises OutOfMemoryException;
        ' nothing here catches either.
        pb_Block_1.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Every grass square in both methods loads this exact path, capital L included, so a
        ' square added or changed to grass should copy the string as it stands to keep all grass
        ' coming from the same file.
        pb_Block_2.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_3.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_4.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_5.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_6.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_7.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_8.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_9.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_10.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_11.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_12.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_13.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_14.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_15.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Square 16 is the first that is not grass, as squares 1 to 15 all are. Forest is used for
        ' eight single squares, 16, 28, 35, 50, 64, 94, 115 and 118, and no two of them have
        ' consecutive numbers.
        pb_Block_16.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_17.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_18.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Square 19 is the first construction plot. Up to square 75 the plots come singly or in
        ' short runs: 19, 38, 41, 53, the pair 62 and 63, the run 66 to 69 and the pair 72 and 73,
        ' which is 12 of the 33 plots.
        pb_Block_19.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_20.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_21.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_22.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_23.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_24.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_25.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_26.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_27.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Second forest square; 28 and 35 are the only forest squares between 17 and 49, each with
        ' grass on both sides.
        pb_Block_28.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_29.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_30.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_31.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_32.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_33.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_34.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_35.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_36.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_37.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' The plots at 38 and 41 are separated by grass at 39 and 40, so they are two single plots
        ' rather than a run.
        pb_Block_38.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_39.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_40.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_41.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_42.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_43.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_44.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_45.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_46.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_47.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_48.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_49.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Square 50 is forest standing alone between grass at 49 and 51, three squares before the
        ' single plot at 53.
        pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Square 53 is a single plot with grass at 52 and 54; squares 54 to 61 are all grass, so
        ' the next plot is 62, eight grass squares later.
        pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_56.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_60.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_61.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Squares 62 and 63 are a pair of plots; the forest square 64 follows directly, then grass
        ' at 65 before the run of four plots from 66 to 69.
        pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_64.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_65.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_66.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_67.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_68.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_69.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        ' Grass at 70 and 71 separates the run 66 to 69 from the pair 72 and 73, and grass at 74
        ' and 75 comes before the long run that starts at 76.
        pb_Block_70.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_71.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_72.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_73.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_74.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_75.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Squares 76 to 90 are all construction, fifteen plots in a row (90 - 76 + 1 = 15), the
        ' longest run in this method; together with the 12 plots before it that makes 27, leaving
        ' 6 for squares 91 to 120.
        pb_Block_76.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_78.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_79.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_82.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_83.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_84.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_85.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_86.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_87.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_88.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_89.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_90.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        ' The run of plots ends at 90: squares 91 to 93 return to grass and 94 is forest.
        pb_Block_91.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_92.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_93.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_94.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        ' Past 94 the plots are 95, 97 to 99 and 101, broken by grass at 96 and 100, so squares 95
        ' to 101 alternate between short plot groups and single grass squares.
        pb_Block_95.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_96.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_97.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_98.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_99.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_100.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_101.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        ' Squares 102 to 112 are eleven grass squares in a row, the longest grass run in this
        ' method after the opening fifteen.
        pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_105.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_106.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_107.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_108.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_109.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_110.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_111.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_112.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Square 113 is the last construction plot in this method; 102 to 112 before it are all
        ' grass and 114 to 120 after it hold only grass and forest.
        pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_114.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Forest at 115 and 118 are the last two of the eight forest squares, with grass at 116
        ' and 117 between them.
        pb_Block_115.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_116.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_117.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_118.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_119.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' The assignments run one square at a time and nothing is undone on error, so an exception
        ' from any earlier FromFile call stops the method before this line, leaving squares before
        ' the failing one with grassland tiles and the failing square and all after it with
        ' whatever they showed before.
        pb_Block_120.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")


    End Sub

    ''' <summary>
    ''' Paints the coast layout over the same 120 squares, again from pb_Block_1 to pb_Block_120: 28
    ''' sea, 71 construction and 21 grass (28 + 71 + 21 = 120). It loads Sea_Block.png, which
    ''' WorkOrder3 never uses, and never loads Forest_Block.png, so after it runs every forest
    ''' square of the grassland map shows a different tile. Like WorkOrder3 it writes every square,
    ''' so the two methods can be called in either order and the later call alone decides the map.
    ''' </summary>
    Public Sub WorkOrder4()
        ' All sea lies within the first 30 squares: 1, 2, 4 to 27, 29 and 30 (2 + 24 + 2 = 28),
        ' broken only by the plots at 3 and 28.
        pb_Block_1.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_2.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        ' Square 3 is a single plot with sea on both sides at 2 and 4, the only square among the
        ' first 27 that is not sea.
        pb_Block_3.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_4.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_5.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_6.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_7.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_8.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_9.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_10.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_11.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_12.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_13.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_14.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_15.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_16.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_17.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_18.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_19.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_20.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_21.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_22.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_23.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_24.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_25.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_26.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_27.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        ' Square 28 is a second single plot inside the sea, between sea at 27 and 29; the sea ends
        ' at 30.
        pb_Block_28.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_29.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        pb_Block_30.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sea_Block.png")
        ' Squares 31 to 75 are all construction, 45 plots in a row (75 - 31 + 1 = 45), the longest
        ' run in either method; with the plots at 3 and 28 that is 47 of the 71 plots.
        pb_Block_31.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_32.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_33.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_34.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_35.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_36.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_37.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_38.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_39.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_40.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_41.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_42.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_43.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_44.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_45.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_46.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_47.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_48.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_49.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_56.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_60.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_61.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_64.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_65.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_66.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_67.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_68.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_69.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_70.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_71.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_72.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_73.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_74.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_75.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        ' Square 76 is the first grass square in this method. From 76 to 90 grass and single plots
        ' mix: grass 76, plot 77, grass 78 to 80, plot 81, grass 82, plot 83, grass 84, plot 85,
        ' grass 86 to 88, plot 89, grass 90, giving 5 plots and 10 grass.
        pb_Block_76.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_78.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_79.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_82.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_83.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_84.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_85.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_86.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_87.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_88.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_89.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_90.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Squares 91 to 105 are a second unbroken run, fifteen plots (105 - 91 + 1 = 15); with the
        ' 47 before square 76 and the 5 between 76 and 90 that makes 67 plots, leaving 4 for
        ' squares 106 to 120.
        pb_Block_91.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_92.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_93.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_94.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_95.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_96.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_97.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_98.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_99.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_100.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_101.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_105.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        ' From 106 to 120 the layout repeats the 76-to-90 group shifted by 30 squares, with one
        ' difference: square 113 is grass where 83 is a plot, so this group holds 4 plots (107,
        ' 111, 115, 119) and 11 grass squares, bringing grass to 21.
        pb_Block_106.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_107.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_108.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_109.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_110.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_111.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_112.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_114.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_115.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_116.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_117.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_118.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Square 119 is the last construction plot of this method, and 120 after it is grass, so
        ' both methods end on a grass square.
        pb_Block_119.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
        ' When called on the form's UI thread, the squares are drawn together after the method
        ' returns, since setting BackgroundImage only marks a control for repainting and nothing
        ' here processes window messages.
        pb_Block_120.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_BLock.png")
    End Sub

End Class
