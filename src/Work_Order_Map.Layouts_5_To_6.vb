Partial Public Class Work_Order_Map
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints a 120-tile map with terrain pictures for one of two fixed layouts, and swaps a
    ''' hovered tile's picture for a prompt naming a tool. WorkOrder5 and WorkOrder6 each give every
    ''' tile from pb_Block_1 to pb_Block_120 a freshly loaded background image. Calling either one
    ''' therefore replaces everything the other layout or a hover had drawn. The MouseEnter handlers
    ''' read Global_Storage.WorkOrderNumber and a construction stage counter, and only when the
    ''' order number matches do they overwrite the tile with the prompt for the current stage. The
    ''' layout methods and the handlers share only the tile controls and the image files under
    ''' Images, which are loaded by relative path.
    ''' </summary>
    Sub WorkOrder5()
        ' Image.FromFile resolves these relative paths against the process's current directory, so
        ' the Images folder must be found there. A missing file throws FileNotFoundException and
        ' ends the method partway, leaving earlier tiles repainted and later tiles untouched.
        ' Every call builds a new Image, so the 120 assignments load 120 separate images even
        ' where the same file repeats. GDI+ keeps each file open while its Image lives.
        pb_Block_1.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_2.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Mountain tiles in this layout are 3, 15, 28, 54, 68, 104 and 114, seven in all. Forest
        ' tiles are 7, 12, 32, 107 and 118, five in all.
        pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Mountain_Block.png")
        pb_Block_4.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_5.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_6.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_7.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_10.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_11.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_12.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_13.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_14.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_15.BackgroundImage = Image.FromFile("Images/Blocks/Mountain_Block.png")
        ' Both the Grass_BLock.png and the Grass_Block.png spellings appear in these paths, and
        ' FromFile opens exactly the path it is given, so each spelling has to resolve to a file
        ' where the program runs.
        pb_Block_16.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_17.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_18.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_19.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_20.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Construction tiles here are 21, 36, 37, 42, 43, 47, 51, 57, 62, 63, 66, 72, the unbroken
        ' run from 76 to 90, and 98. That makes 12 + 15 + 1 = 28 tiles, which leaves 120 - 28 - 7
        ' - 5 = 80 grass tiles.
        pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_26.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_27.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Mountain_Block.png")
        pb_Block_29.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_30.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_49.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tile 54 is mountain in this layout but construction in WorkOrder6, so running the other
        ' layout after this one changes the tile's kind and not just its picture.
        pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Mountain_Block.png")
        pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_56.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_60.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_61.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_64.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_65.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Mountain_Block.png")
        pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        ' Tiles 76 to 90 form the longest construction run in either layout: fifteen consecutive
        ' tiles, the same count as the stride between run starts in WorkOrder6.
        pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        ' After the 76 to 90 run the layout returns to grass, broken only by construction at 98,
        ' mountain at 104 and 114, and forest at 107 and 118.
        pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_94.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_101.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_102.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_103.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_104.BackgroundImage = Image.FromFile("Images/Blocks/Mountain_Block.png")
        pb_Block_105.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_106.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_107.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_108.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_109.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_110.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_111.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_112.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_113.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_114.BackgroundImage = Image.FromFile("Images/Blocks/Mountain_Block.png")
        pb_Block_115.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_116.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_117.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_118.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_119.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Each assignment stands alone and no line reads another tile. Reordering these lines
        ' changes only which tiles are already painted if a load throws.
        pb_Block_120.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
    End Sub
    ''' <summary>
    ''' Assigns all 120 tiles again for the second layout, using only grass and construction
    ''' pictures with no forest or mountain. Tiles that WorkOrder5 painted as terrain therefore
    ''' change when this runs after it: tile 3 goes from mountain to grass, and tile 7 goes from
    ''' forest to construction.
    ''' </summary>
    Sub WorkOrder6()
        pb_Block_1.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_2.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_4.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_5.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_6.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tiles 7, 8 and 9 open the construction area. Tiles 7 and 8 also have MouseEnter handlers
        ' that check for work order 6, so their hover prompts land on tiles this layout draws as
        ' construction.
        pb_Block_7.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_10.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_11.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_12.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_13.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_14.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_15.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_16.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_17.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_18.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_19.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_20.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' From tile 21 onward, the construction tiles come in runs of five whose starts are 15
        ' apart: 21, 36, 51, 66, 81 and 96. Each run covers its start through start + 4, for
        ' example 36 to 40. If the grid is drawn 15 tiles wide, the runs stack into one block and
        ' the 120 tiles make 8 rows.
        pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_26.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_27.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_29.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_30.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_49.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_56.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_60.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_61.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_64.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_65.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        ' Tiles 71 to 80 are all grass, the gap between the run that starts at 66 and the run that
        ' starts at 81.
        pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_94.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_101.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_102.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_103.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_104.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_105.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_106.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_107.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_108.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_109.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_110.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_111.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' The last run is only three tiles, 112 to 114. Construction thus totals 3 + 6 × 5 + 3 =
        ' 36 tiles, and grass takes the remaining 84.
        pb_Block_112.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_113.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_114.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_115.BackgroundImage = Image.FromFile("Images/Blocks/Grass_Block.png")
        pb_Block_116.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_117.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_118.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_119.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_120.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
    End Sub
    ''' <summary>
    ''' Acts only when Global_Storage.WorkOrderNumber is 4 and reads Block71_ConstructionStage. For
    ''' any other order number the handler does nothing, and the tile keeps whatever picture it was
    ''' last given.
    ''' </summary>
    Private Sub pb_Block_3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_3.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            ' The If lines are tested from top to bottom, and each match ends the handler with
            ' Exit Sub, so at most one prompt is loaded. A stage of 2, for example, fails the 0
            ' and 1 tests, loads Use_Level.png and returns. A stage outside 0 to 4 matches
            ' nothing, and the picture stays as it was.
            If Block71_ConstructionStage = 0 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png") : Exit Sub
            If Block71_ConstructionStage = 1 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png") : Exit Sub
            If Block71_ConstructionStage = 2 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png") : Exit Sub
            If Block71_ConstructionStage = 3 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png") : Exit Sub
            ' Stage 4 is the highest value this handler answers. The prompt replaces the terrain
            ' picture itself rather than drawing over it, and nothing in these handlers puts the
            ' terrain back when the pointer leaves.
            If Block71_ConstructionStage = 4 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png") : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Responds only under work order 6 and reads Block1_ConstructionStage with two stages. A value
    ''' of 0 shows the backhoe prompt, a value of 1 shows the landscaping prompt, and any other
    ''' value leaves the tile alone.
    ''' </summary>
    Private Sub pb_Block_7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_7.MouseEnter
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block1_ConstructionStage = 0 Then pb_Block_7.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png") : Exit Sub
            If Block1_ConstructionStage = 1 Then pb_Block_7.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png") : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the tile 7 handler but reads Block21_ConstructionStage across
    ''' three stages: 0 shows the backhoe, 1 the mixer and 2 the level. A stage of 3 or more, or a
    ''' negative one, matches no line and leaves the construction picture from WorkOrder6 in place.
    ''' </summary>
    Private Sub pb_Block_8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_8.MouseEnter
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block21_ConstructionStage = 0 Then pb_Block_8.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png") : Exit Sub
            If Block21_ConstructionStage = 1 Then pb_Block_8.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png") : Exit Sub
            ' Adding a stage means appending another If line below this one. Because every earlier
            ' line exits on a match, a new line is reached only by values that none of the earlier
            ' tests took.
            If Block21_ConstructionStage = 2 Then pb_Block_8.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png") : Exit Sub
        End If
    End Sub


End Class
