Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Restores each map tile's resting picture when the pointer moves off it, for the tiles
    ''' pb_Block_80 through pb_Block_93. Every handler first branches on the shared
    ''' Global_Storage.WorkOrderNumber to pick which BlockN_ConstructionStage counter governs that
    ''' tile in the active work order, then maps that counter's value to one image file loaded with
    ''' Image.FromFile. The same counter can drive different tiles under different work orders, and
    ''' one tile reads different counters per order, so the tile-to-counter pairing exists only in
    ''' these branches. The order number and counters are only read here, so they must already hold
    ''' the current state when the pointer leaves. A work order or stage value with no branch leaves
    ''' the tile's current background image in place.
    ''' </summary>
    Private Sub pb_Block_80_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_80.MouseLeave
        ' Work orders 1, 3 and 5 each use this tile under a different counter: Block6 in order 1,
        ' Block15 in order 3 and Block11 in order 5; any other order number falls through every
        ' branch and the tile keeps its current image.
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block6_ConstructionStage = 0 Then
                ' Stage 0 is the starting value of every counter in this file and always maps to
                ' Construction_Block.png. The relative path is resolved against the process's
                ' current directory, so the Images folder must sit there or Image.FromFile throws
                ' FileNotFoundException; a file that is not a valid image makes it throw
                ' OutOfMemoryException.
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block6_ConstructionStage = 1 Then
                ' In work order 1 this tile has only two stages, so a counter value of 2 or more
                ' matches no branch and leaves the image unchanged.
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Block15 is shared: here in work order 3 it drives this tile through four stages,
            ' while in work order 5 pb_Block_86 reads the same counter with a two-stage sequence
            ' ending in Grasslands.
            If Block15_ConstructionStage = 0 Then
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block15_ConstructionStage = 2 Then
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block15_ConstructionStage = 3 Then
                ' Stage 3 ends the sequence Construction, Clay_2, Clay, Sidewalk that every work
                ' order 3 tile except pb_Block_83 follows.
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block11 here belongs to work order 5, while pb_Block_87 reads Block11 under work
            ' order 2, where stage 1 means Clay_2 instead of Grasslands; a stage value only has
            ' meaning together with the order number.
            If Block11_ConstructionStage = 0 Then
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block11_ConstructionStage = 1 Then
                pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_81 takes part in work orders 3 through 6, reading Block16, Block62, Block20 and
    ''' Block13 respectively.
    ''' </summary>
    Private Sub pb_Block_81_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_81.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block16_ConstructionStage = 0 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block16_ConstructionStage = 2 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block16_ConstructionStage = 3 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Work order 4 gives this tile a short two-stage sequence; the same pattern appears on
            ' pb_Block_85 with Block63 and on pb_Block_89 with Block64.
            If Block62_ConstructionStage = 0 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block62_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block20_ConstructionStage = 0 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block20_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block13 also drives pb_Block_89 in work order 2 and pb_Block_84 in work order 5;
            ' because the ElseIf chain on WorkOrderNumber selects exactly one branch, only one of
            ' those readings applies at a time.
            If Block13_ConstructionStage = 0 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_82 is one of the two tiles with the longest sequence, nine stages in work order 6,
    ''' and is unused in work orders 1, 2 and 4.
    ''' </summary>
    Private Sub pb_Block_82_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_82.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block17 is this tile's counter in work order 3; pb_Block_89 reads the same counter
            ' under work order 5 with a Grasslands sequence.
            If Block17_ConstructionStage = 0 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block17_ConstructionStage = 1 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block17_ConstructionStage = 2 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block17_ConstructionStage = 3 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block12 here is the work order 5 counter; under work order 2 the same counter drives
            ' pb_Block_88 through four stages ending in Desert.
            If Block12_ConstructionStage = 0 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block35 runs 0 to 8 in work order 6: Construction, Clay_2, Clay, Desert, Grass_2,
            ' Parking_1, Grain, Grasslands, Sidewalk_2. For example, with WorkOrderNumber 6 and
            ' Block35_ConstructionStage 5 the tile shows Parking_1_Block.png.
            If Block35_ConstructionStage = 0 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block35_ConstructionStage = 1 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block35_ConstructionStage = 2 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block35_ConstructionStage = 3 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block35_ConstructionStage = 4 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block35_ConstructionStage = 5 Then
                ' Only this stage loads from Images/Parking_Lot rather than Images/Blocks, so that
                ' folder must also exist under the working directory.
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
            ElseIf Block35_ConstructionStage = 6 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            ElseIf Block35_ConstructionStage = 7 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block35_ConstructionStage = 8 Then
                ' Stage 8 is the last value handled; anything above it leaves the tile showing
                ' whatever image it had when the pointer left.
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_83 differs from its neighbours: in work orders 3 and 4 its stage 1 is Grass_2
    ''' rather than Clay_2.
    ''' </summary>
    Private Sub pb_Block_83_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_83.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block33 takes seven stages in work order 3, longer than the four-stage Sidewalk
            ' sequence of the other work order 3 tiles, and ends on a fountain image.
            If Block33_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block33_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block33_ConstructionStage = 2 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block33_ConstructionStage = 3 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block33_ConstructionStage = 4 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block33_ConstructionStage = 5 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block33_ConstructionStage = 6 Then
                ' Stage 6 loads from Images/Building_Blocks, the only path in this file from that
                ' folder.
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Building_Blocks/Fountain_Grass_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block70 skips Clay_2: stage 2 is Clay and stage 4 is Grain, so stage numbers do not
            ' line up with the Block33 sequence above; for example stage 2 is Clay here but Clay_2
            ' for Block33.
            If Block70_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block70_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block70_ConstructionStage = 2 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block70_ConstructionStage = 3 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block70_ConstructionStage = 4 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block22_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block22_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block28 has three stages in work order 6, ending at Clay.
            If Block28_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block28_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block28_ConstructionStage = 2 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_84 appears in work orders 1, 3, 5 and 6 and matches pb_Block_82 in work order 6.
    ''' </summary>
    Private Sub pb_Block_84_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_84.MouseLeave
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block7_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Block18 is this tile's work order 3 counter; under work order 5 it drives
            ' pb_Block_90 instead.
            If Block18_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block18_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block18_ConstructionStage = 2 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block18_ConstructionStage = 3 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block13 here is the work order 5 counter for this tile; stage 1 gives Grasslands,
            ' while the same counter value under work order 6 gives Clay_2 on pb_Block_81.
            If Block13_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block36 follows the same nine-stage sequence as Block35 on pb_Block_82; the two
            ' handlers hold separate copies of this stage-to-image table, so editing one does not
            ' change the other.
            If Block36_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block36_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block36_ConstructionStage = 2 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block36_ConstructionStage = 3 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block36_ConstructionStage = 4 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block36_ConstructionStage = 5 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
            ElseIf Block36_ConstructionStage = 6 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            ElseIf Block36_ConstructionStage = 7 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block36_ConstructionStage = 8 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_85 reads Block14 in both work orders 5 and 6, with a different image for stage 1 in
    ''' each.
    ''' </summary>
    Private Sub pb_Block_85_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_85.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block19_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block19_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block19_ConstructionStage = 2 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block19_ConstructionStage = 3 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block63 has two stages in work order 4, ending at Clay_2.
            If Block63_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block63_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block14_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Same counter as the work order 5 branch, but read differently:
            ' Block14_ConstructionStage 1 shows Grasslands under order 5 and Clay_2 under order 6.
            If Block14_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_86 is used only in work orders 3 and 5, reading Block20 and Block15; Block20 also
    ''' drives pb_Block_81 in work order 5.
    ''' </summary>
    Private Sub pb_Block_86_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_86.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block20_ConstructionStage = 0 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block20_ConstructionStage = 1 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block20_ConstructionStage = 2 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block20_ConstructionStage = 3 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block15 is this tile's work order 5 counter and pb_Block_80's work order 3 counter.
            If Block15_ConstructionStage = 0 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    Private Sub pb_Block_87_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_87.MouseLeave
        ' Work order 2 uses tiles 87, 88 and 89 with Block11, Block12 and Block13, each running
        ' four stages from Construction to Desert.
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block11_ConstructionStage = 0 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block11_ConstructionStage = 1 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block11_ConstructionStage = 2 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block11_ConstructionStage = 3 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Block21 governs this tile in both work orders 3 and 5; whichever branch matches the
            ' current order decides what its value means.
            If Block21_ConstructionStage = 0 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block21_ConstructionStage = 1 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block21_ConstructionStage = 2 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block21_ConstructionStage = 3 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block21_ConstructionStage = 0 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block21_ConstructionStage = 1 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_88 appears in work orders 1, 2, 3 and 5; in work order 1 it forms a set with
    ''' pb_Block_80 on Block6 and pb_Block_84 on Block7.
    ''' </summary>
    Private Sub pb_Block_88_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_88.MouseLeave
        If Global_Storage.WorkOrderNumber = 1 Then
            ' Block8 has two stages, so values above 1 leave the image unchanged.
            If Block8_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 2 Then
            If Block12_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block12_ConstructionStage = 2 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block12_ConstructionStage = 3 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Block22 is also read by pb_Block_83 in work order 5, where stage 1 means Grasslands
            ' rather than Clay_2.
            If Block22_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block22_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block22_ConstructionStage = 2 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block22_ConstructionStage = 3 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block16_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_89 is used in work orders 2 through 5, with four stages in orders 2 and 3 and two
    ''' in orders 4 and 5.
    ''' </summary>
    Private Sub pb_Block_89_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_89.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block13_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block13_ConstructionStage = 2 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block13_ConstructionStage = 3 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            If Block23_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block23_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block23_ConstructionStage = 2 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block23_ConstructionStage = 3 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block64 has two stages in work order 4, like Block62 and Block63 on tiles 81 and 85.
            If Block64_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block64_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block17 also drives pb_Block_82 under work order 3.
            If Block17_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block17_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_90 is the last tile of work orders 3 and 5, reading Block24 and Block18; Block18
    ''' also drives pb_Block_84 in work order 3.
    ''' </summary>
    Private Sub pb_Block_90_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_90.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block24_ConstructionStage = 0 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block24_ConstructionStage = 1 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block24_ConstructionStage = 2 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block24_ConstructionStage = 3 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block18_ConstructionStage = 0 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block18_ConstructionStage = 1 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tiles 91 to 93 are used only in work order 4, with Block46, Block47 and Block48 each running
    ''' the four-stage Sidewalk sequence; under any other work order these handlers change nothing.
    ''' </summary>
    Private Sub pb_Block_91_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_91.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block46_ConstructionStage = 0 Then
                pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block46_ConstructionStage = 1 Then
                pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block46_ConstructionStage = 2 Then
                pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block46_ConstructionStage = 3 Then
                pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handler name uses a lowercase b, but Visual Basic identifiers are case-insensitive, and
    ''' the Handles clause binds it to pb_Block_92's MouseLeave event.
    ''' </summary>
    Private Sub pb_block_92_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_92.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block47_ConstructionStage = 0 Then
                pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block47_ConstructionStage = 1 Then
                pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block47_ConstructionStage = 2 Then
                pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block47_ConstructionStage = 3 Then
                pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as pb_Block_92; for example Block48_ConstructionStage 3 shows
    ''' Sidewalk_Block.png.
    ''' </summary>
    Private Sub pb_block_93_MouseLeave(sender As Object, e As System.EventArgs) Handles pb_Block_93.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block48_ConstructionStage = 0 Then
                pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block48_ConstructionStage = 1 Then
                pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block48_ConstructionStage = 2 Then
                pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block48_ConstructionStage = 3 Then
                pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        End If
    End Sub
End Class
