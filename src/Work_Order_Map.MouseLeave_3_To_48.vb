Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Restores pb_Block_3 to the picture of its plot's present stage when the pointer leaves,
    ''' reading Block71 during work order 4. In any other order the image is not touched.
    ''' </summary>
    Private Sub pb_Block_3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_3.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Stage 0 shows the bare construction plot, and each later stage up to 4 shows the
            ' ground image for that step; for example, Block71 at 2 loads Clay_Block.png. Values
            ' above 4 match nothing and leave the tile's current image in place.
            If Block71_ConstructionStage = 0 Then
                ' Each branch reads the file from disk on every leave event, so a missing or
                ' misnamed image raises an exception at that moment rather than when the form
                ' loads.
                pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block71_ConstructionStage = 1 Then
                pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block71_ConstructionStage = 2 Then
                pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block71_ConstructionStage = 3 Then
                pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block71_ConstructionStage = 4 Then
                pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_7 reads Block1 during work order 6 as a two-stage plot: the construction block at
    ''' stage 0 and Clay_2_Block at stage 1.
    ''' </summary>
    Private Sub pb_Block_7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_7.MouseLeave
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_7.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_7.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_8 reads Block21 in work order 6 and adds a third image, Clay_Block, for stage 2.
    ''' </summary>
    Private Sub pb_Block_8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_8.MouseLeave
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block21_ConstructionStage = 0 Then
                pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block21_ConstructionStage = 1 Then
                pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block21_ConstructionStage = 2 Then
                pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_9 restores Block2's image in work order 6. pb_Block_32 reads the same counter in
    ''' work order 4 with four images instead of two.
    ''' </summary>
    Private Sub pb_Block_9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_9.MouseLeave
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_19 reads Block1 in work order 3. Block1 is also read by pb_Block_7, pb_Block_21 and
    ''' pb_Block_31 in orders 6, 5 and 4, so the counter stands for whichever plot the active order
    ''' assigns to it.
    ''' </summary>
    Private Sub pb_Block_19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_19.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_19.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_19.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_21 stands for Block1 in work order 5 and Block3 in work order 6.
    ''' </summary>
    Private Sub pb_Block_21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_21.MouseLeave
        If Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 has six images for stages 0 to 5; for example, a value of 4 loads
            ' Grasslands_Block.png and 5 loads Grain_Block.png.
            If Block1_ConstructionStage = 0 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block1_ConstructionStage = 2 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block1_ConstructionStage = 3 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block1_ConstructionStage = 4 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block1_ConstructionStage = 5 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block3_ConstructionStage = 0 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block3_ConstructionStage = 1 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_22 restores Block4 in work order 6: the construction block, then Clay_2_Block.
    ''' </summary>
    Private Sub pb_Block_22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_22.MouseLeave
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block4_ConstructionStage = 0 Then
                pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block4_ConstructionStage = 1 Then
                pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_23 uses Block22 in work order 6 with three images, the same table pb_Block_8 uses
    ''' with Block21.
    ''' </summary>
    Private Sub pb_Block_23_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_23.MouseLeave
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block22_ConstructionStage = 0 Then
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block22_ConstructionStage = 1 Then
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block22_ConstructionStage = 2 Then
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_24 restores Block5 in work order 6 as a two-image plot.
    ''' </summary>
    Private Sub pb_Block_24_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_24.MouseLeave
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block5_ConstructionStage = 0 Then
                pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_25 restores Block6 in work order 6, while the enter handler of pb_Block_101 reads
    ''' Block6 in work order 3.
    ''' </summary>
    Private Sub pb_Block_25_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_25.MouseLeave
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block6_ConstructionStage = 0 Then
                pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block6_ConstructionStage = 1 Then
                pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_28 follows the same five-image table as pb_Block_3, driven by Block69 in work order
    ''' 4.
    ''' </summary>
    Private Sub pb_Block_28_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_28.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block69_ConstructionStage = 0 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block69_ConstructionStage = 1 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block69_ConstructionStage = 2 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block69_ConstructionStage = 3 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block69_ConstructionStage = 4 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_31 restores Block1 in work order 4 with four images, for stages 0 to 3.
    ''' </summary>
    Private Sub pb_Block_31_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_31.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Unlike the order 5 table on pb_Block_21, stage 1 here maps to Clay_2_Block rather
            ' than Grass_2_Block, so the same stage number yields a different ground in each
            ' order.
            If Block1_ConstructionStage = 0 Then
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block1_ConstructionStage = 2 Then
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block1_ConstructionStage = 3 Then
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_32 restores Block2 in work order 4 through the same four-image table as
    ''' pb_Block_31, so the two tiles show matching ground at equal stages.
    ''' </summary>
    Private Sub pb_Block_32_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_32.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block2_ConstructionStage = 2 Then
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block2_ConstructionStage = 3 Then
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores a map tile's picture when the pointer leaves it. Each handler reads the shared
    ''' Global_Storage.WorkOrderNumber to decide which block's stage counter the tile stands for,
    ''' then maps that counter to an image file. The handlers only read the stage counters and never
    ''' change them, so a counter must already hold its new value before the tile's next MouseLeave
    ''' for the new picture to appear. One tile can stand for different blocks in different work
    ''' orders, and one stage number can mean different pictures depending on the order. Any work
    ''' order or stage a handler does not list leaves the tile's current image as it is.
    ''' </summary>
    Private Sub pb_Block_33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_33.MouseLeave
        ' Tile 33 shows a stage only in work order 4; under any other WorkOrderNumber this handler
        ' does nothing. In order 4, tiles 33 to 48 read Block3 through Block18 in turn, the tile
        ' number minus 30: for example, tile 45 reads Block15.
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Only stages 0 to 3 are covered, running construction, Clay_2, Clay, Desert. A
            ' counter of 4 or more, or a negative one, matches no branch, and the tile keeps
            ' whatever image it had.
            If Block3_ConstructionStage = 0 Then
                ' The path is relative, so Image.FromFile resolves it against the process's
                ' current directory. A missing file raises FileNotFoundException inside this event
                ' handler, and the tile's image is not replaced.
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block3_ConstructionStage = 1 Then
                ' In work order 4, stage 1 means Clay_2. In work order 5 the same stage 1 maps to
                ' Grass_2, so the picture depends on both the order and the counter.
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block3_ConstructionStage = 2 Then
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block3_ConstructionStage = 3 Then
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same four-stage ladder as tile 33, read from Block4_ConstructionStage. Tile 37
    ''' reads Block4 in work order 5, where its stages run up to 5 with a different picture set.
    ''' </summary>
    Private Sub pb_Block_34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_34.MouseLeave
        ' Work order 4 is again the only order handled here, so tile 34 is untouched in every
        ' other order.
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block4_ConstructionStage = 0 Then
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block4_ConstructionStage = 1 Then
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block4_ConstructionStage = 2 Then
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block4_ConstructionStage = 3 Then
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 35 follows Block5 in work order 4. Tile 43 reads the same Block5 counter in work order
    ''' 5 with a six-step grass ladder. Stage values 4 and 5, which have pictures there, fall
    ''' through every branch here.
    ''' </summary>
    Private Sub pb_Block_35_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_35.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block5_ConstructionStage = 0 Then
                pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block5_ConstructionStage = 2 Then
                pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block5_ConstructionStage = 3 Then
                pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 36 stands for Block6 in order 4, Block23 in order 5 and Block7 in order 6. The orders
    ''' are tested in one If/ElseIf chain, so at most one branch runs per leave.
    ''' </summary>
    Private Sub pb_Block_36_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_36.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Block6 is read only by this tile in order 4, with the usual construction, Clay_2,
            ' Clay, Desert ladder.
            If Block6_ConstructionStage = 0 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block6_ConstructionStage = 1 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block6_ConstructionStage = 2 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block6_ConstructionStage = 3 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' In work order 5 this tile has only two pictures, construction and Grasslands. Tile
            ' 38 reads Block23_ConstructionStage in work order 6, where stage 1 means Clay_2
            ' instead.
            If Block23_ConstructionStage = 0 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block23_ConstructionStage = 1 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block7 drives this tile in order 6 but tile 37 in order 4, so the same counter moves
            ' a different tile depending on WorkOrderNumber. Only stages 0 and 1 have a picture
            ' here.
            If Block7_ConstructionStage = 0 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 37 handles three orders, each with its own counter and ladder: Block7 in order 4,
    ''' Block4 in order 5 and Block32 in order 6.
    ''' </summary>
    Private Sub pb_Block_37_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_37.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block7_ConstructionStage = 0 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block7_ConstructionStage = 2 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block7_ConstructionStage = 3 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Work order 5's ladder puts Grass_2 at stage 1 where order 4 has Clay_2, and adds
            ' Grasslands at 4 and Grain at 5. For example, Block4_ConstructionStage = 4 loads
            ' Grasslands_Block.png.
            If Block4_ConstructionStage = 0 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block4_ConstructionStage = 1 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block4_ConstructionStage = 2 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block4_ConstructionStage = 3 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block4_ConstructionStage = 4 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block4_ConstructionStage = 5 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Work order 6 has the longest ladder here, stages 0 to 8. The sequence is
            ' construction, Clay_2, Clay, Desert, Grass_2, parking, Grain, Grasslands, Sidewalk_2.
            If Block32_ConstructionStage = 0 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block32_ConstructionStage = 1 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block32_ConstructionStage = 2 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block32_ConstructionStage = 3 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block32_ConstructionStage = 4 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block32_ConstructionStage = 5 Then
                ' Worked case: WorkOrderNumber 6 with Block32_ConstructionStage 5 passes the order
                ' 6 test and skips stages 0 to 4. It then loads
                ' Images/Parking_Lot/Parking_1_Block.png onto tile 37, the only stage whose
                ' picture comes from the Parking_Lot folder rather than Blocks.
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
            ElseIf Block32_ConstructionStage = 6 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            ElseIf Block32_ConstructionStage = 7 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block32_ConstructionStage = 8 Then
                ' Stage 8 is the last picture tile 37 can show in order 6. A counter of 9 or more
                ' leaves the tile as it is.
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 38 handles work orders 3, 4 and 6, reading Block29, Block8 and Block23 in turn.
    ''' </summary>
    Private Sub pb_Block_38_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_38.MouseLeave
        ' In work order 3 this tile reads Block29. Its stage 5 loads the one picture in this file
        ' taken from the Building_Blocks folder, a statue on grass.
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block29_ConstructionStage = 0 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block29_ConstructionStage = 1 Then
                ' Order 3 starts this tile's ladder with Grass_2 at stage 1, the same as order 5
                ' does for the grass tiles.
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block29_ConstructionStage = 2 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block29_ConstructionStage = 3 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block29_ConstructionStage = 4 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            ElseIf Block29_ConstructionStage = 5 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Building_Blocks/Statue_1_Grass_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block8 drives this tile in order 4 and tile 40 in order 6, so its value shows on a
            ' different tile depending on the work order.
            If Block8_ConstructionStage = 0 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block8_ConstructionStage = 2 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block8_ConstructionStage = 3 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' In work order 6 this tile reads Block23, covering only stages 0 to 2. Higher values
            ' leave the tile unchanged.
            If Block23_ConstructionStage = 0 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block23_ConstructionStage = 1 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block23_ConstructionStage = 2 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 39 uses the four-stage ladder on Block9 in order 4 and the nine-stage ladder on Block33
    ''' in order 6.
    ''' </summary>
    Private Sub pb_Block_39_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_39.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block9_ConstructionStage = 0 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block9_ConstructionStage = 1 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block9_ConstructionStage = 2 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block9_ConstructionStage = 3 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block33_ConstructionStage is a counter, not tile pb_Block_33, which never reads it.
            ' It gives tile 39 the same nine-stage order 6 ladder as tile 37. Because Block32 and
            ' Block33 are separate counters, the two tiles can stand at different stages.
            If Block33_ConstructionStage = 0 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block33_ConstructionStage = 1 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block33_ConstructionStage = 2 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block33_ConstructionStage = 3 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block33_ConstructionStage = 4 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block33_ConstructionStage = 5 Then
                ' Stage 5 again loads the parking picture from the Parking_Lot folder, matching
                ' tile 37's stage 5 in work order 6.
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
            ElseIf Block33_ConstructionStage = 6 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            ElseIf Block33_ConstructionStage = 7 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block33_ConstructionStage = 8 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 40 reads Block10 in order 4 and Block8 in order 6, and nothing in any other order.
    ''' </summary>
    Private Sub pb_Block_40_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_40.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block10_ConstructionStage = 0 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block10_ConstructionStage = 1 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block10_ConstructionStage = 2 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block10_ConstructionStage = 3 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' In work order 6 only stages 0 and 1 have a picture, as for tile 36. Tile 38 reads
            ' this same Block8 counter in order 4.
            If Block8_ConstructionStage = 0 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 41 reads Block2 in work order 3 and Block11 in work order 4.
    ''' </summary>
    Private Sub pb_Block_41_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_41.MouseLeave
        ' Work order 3 gives Block2 a two-stage ladder here. Tile 43 reads Block2 in order 2 and
        ' tile 42 reads it in order 5, each with more stages.
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block11_ConstructionStage = 0 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block11_ConstructionStage = 1 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block11_ConstructionStage = 2 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block11_ConstructionStage = 3 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 42 handles work orders 2, 4 and 5, reading Block1, Block12 and Block2 in turn.
    ''' </summary>
    Private Sub pb_Block_42_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_42.MouseLeave
        ' In work order 2, tiles 42, 43 and 44 read Block1, Block2 and Block3. These are
        ' low-numbered counters that other orders give to other tiles.
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block1_ConstructionStage = 2 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block1_ConstructionStage = 3 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block12_ConstructionStage = 0 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block12_ConstructionStage = 2 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block12_ConstructionStage = 3 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' In work order 5 this tile reads Block2 on the six-step grass ladder. For example, a
            ' counter of 5 loads Grain_Block.png, and a counter of 6 or more leaves the tile as it
            ' is.
            If Block2_ConstructionStage = 0 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block2_ConstructionStage = 2 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block2_ConstructionStage = 3 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block2_ConstructionStage = 4 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block2_ConstructionStage = 5 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 43 reads Block2 in order 2, Block13 in order 4 and Block5 in order 5.
    ''' </summary>
    Private Sub pb_Block_43_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_43.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block2_ConstructionStage = 2 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block2_ConstructionStage = 3 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block13_ConstructionStage = 0 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block13_ConstructionStage = 2 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block13_ConstructionStage = 3 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block5 also drives tile 35 in work order 4 with only four stages. Here stages 4 and
            ' 5 add Grasslands and Grain.
            If Block5_ConstructionStage = 0 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block5_ConstructionStage = 2 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block5_ConstructionStage = 3 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block5_ConstructionStage = 4 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block5_ConstructionStage = 5 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 44 reads Block3 in order 2 and Block14 in order 4.
    ''' </summary>
    Private Sub pb_Block_44_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_44.MouseLeave
        ' Block3 is read by three tiles in three orders: this one in order 2, tile 33 in order 4
        ' and tile 47 in order 5. Its value is interpreted by whichever order is active.
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block3_ConstructionStage = 0 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block3_ConstructionStage = 1 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block3_ConstructionStage = 2 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block3_ConstructionStage = 3 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block14_ConstructionStage = 0 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block14_ConstructionStage = 2 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block14_ConstructionStage = 3 Then
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 45 has pictures only in work order 4, reading Block15 on the four-stage ladder.
    ''' </summary>
    Private Sub pb_Block_45_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_45.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block15_ConstructionStage = 0 Then
                pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block15_ConstructionStage = 2 Then
                pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block15_ConstructionStage = 3 Then
                pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 46 reads Block1 in work order 1 and Block16 in work order 4.
    ''' </summary>
    Private Sub pb_Block_46_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_46.MouseLeave
        ' Work order 1 is handled only by this tile, with just two stages, construction and
        ' Clay_2. Tile 42 reads Block1 again in work order 2 with four stages.
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block16_ConstructionStage = 0 Then
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block16_ConstructionStage = 2 Then
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block16_ConstructionStage = 3 Then
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 47 reads Block17 in order 4 and Block3 in order 5.
    ''' </summary>
    Private Sub pb_Block_47_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_47.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block17_ConstructionStage = 0 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block17_ConstructionStage = 1 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block17_ConstructionStage = 2 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block17_ConstructionStage = 3 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' In work order 5, Block3 follows the six-step grass ladder. For example, a counter of
            ' 3 loads Desert_Block.png, the same as it would on tile 44 in order 2.
            If Block3_ConstructionStage = 0 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block3_ConstructionStage = 1 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block3_ConstructionStage = 2 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block3_ConstructionStage = 3 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block3_ConstructionStage = 4 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block3_ConstructionStage = 5 Then
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 48 is the last tile handled. It reads Block18 only in work order 4, and orders 1, 2, 3,
    ''' 5 and 6 leave it untouched.
    ''' </summary>
    Private Sub pb_Block_48_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_48.MouseLeave
        ' Block18 is read only here. Its stages 0 to 3 follow the same construction, Clay_2, Clay,
        ' Desert ladder as every tile in work order 4.
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block18_ConstructionStage = 0 Then
                pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block18_ConstructionStage = 1 Then
                pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block18_ConstructionStage = 2 Then
                pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block18_ConstructionStage = 3 Then
                pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

End Class
