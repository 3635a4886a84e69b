Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Reads Global_Storage.WorkOrderNumber first, so Global_Storage must be set before the pointer
    ''' can leave any tile, or the read throws NullReferenceException. The work order picks which
    ''' block's stage drives this tile, and then the stage picks the file. Image.FromFile resolves
    ''' the relative path against the current working directory and throws if the file is absent or
    ''' not a valid image, so the Images folder must sit there when the form runs. Work orders 1 and
    ''' 2 have no branch here and leave the picture alone.
    ''' </summary>
    Private Sub pb_Block_66_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_66.MouseLeave
        ' Example: with work order 3 and Block31 at 4, the first four tests fail and the tile gets
        ' Grasslands_Block. At 6 or more, nothing is assigned.
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block31_ConstructionStage = 0 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block31_ConstructionStage = 1 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block31_ConstructionStage = 2 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block31_ConstructionStage = 3 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block31_ConstructionStage = 4 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block31_ConstructionStage = 5 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Building_Blocks/Tent_1_Grass_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' In work order 4 the same tile stands for block 36 instead, with clay stages before
            ' desert.
            If Block36_ConstructionStage = 0 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block36_ConstructionStage = 1 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block36_ConstructionStage = 2 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block36_ConstructionStage = 3 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' In work order 5 tile 66 reads block 27, which work order 6 hands to tile 69. Here
            ' stage 1 jumps straight to Grasslands.
            If Block27_ConstructionStage = 0 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block27_ConstructionStage = 1 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' In work order 6 tile 66 reads block 11, the block that tile 76 shows in work order
            ' 3. Only stages 0 and 1 draw anything here.
            If Block11_ConstructionStage = 0 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block11_ConstructionStage = 1 Then
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles work orders 3, 4 and 6. In orders 1, 2 and 5, leaving tile 67 assigns nothing.
    ''' </summary>
    Private Sub pb_Block_67_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_67.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block 8 here ends in Sidewalk at stage 3, whereas tile 73 in work order 2 shows the
            ' same value 3 as Desert.
            If Block8_ConstructionStage = 0 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block8_ConstructionStage = 2 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block8_ConstructionStage = 3 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' In work order 4 this tile reads block 37, following the tile-minus-30 pattern.
            If Block37_ConstructionStage = 0 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block37_ConstructionStage = 1 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block37_ConstructionStage = 2 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block37_ConstructionStage = 3 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Work order 6 reads block 26 and stops at Clay. A stage of 3 or above leaves the
            ' picture in place.
            If Block26_ConstructionStage = 0 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block26_ConstructionStage = 1 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block26_ConstructionStage = 2 Then
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Answers the same three work orders as tile 67, but in order 6 this tile carries the
    ''' nine-stage block 34.
    ''' </summary>
    Private Sub pb_Block_68_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_68.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block 9 in work order 3 ends in Sidewalk at stage 3.
            If Block9_ConstructionStage = 0 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block9_ConstructionStage = 1 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block9_ConstructionStage = 2 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block9_ConstructionStage = 3 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block38_ConstructionStage = 0 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block38_ConstructionStage = 1 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block38_ConstructionStage = 2 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block38_ConstructionStage = 3 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block 34's run is 0 construction site, 1 Clay_2, 2 Clay, 3 Desert, 4 Grass_2, 5
            ' parking lot, 6 Grain, 7 Grasslands and 8 Sidewalk_2. Example: a stage of 5 fails the
            ' first five tests and loads Parking_1_Block from the Parking_Lot folder, while a
            ' stage of 9 matches nothing.
            If Block34_ConstructionStage = 0 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block34_ConstructionStage = 1 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block34_ConstructionStage = 2 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block34_ConstructionStage = 3 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block34_ConstructionStage = 4 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block34_ConstructionStage = 5 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
            ElseIf Block34_ConstructionStage = 6 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
            ElseIf Block34_ConstructionStage = 7 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block34_ConstructionStage = 8 Then
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 69 follows the same shape as tiles 67 and 68 in orders 3 and 4, then reads block 27 in
    ''' work order 6.
    ''' </summary>
    Private Sub pb_Block_69_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_69.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block10_ConstructionStage = 0 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block10_ConstructionStage = 1 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block10_ConstructionStage = 2 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block10_ConstructionStage = 3 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block39_ConstructionStage = 0 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block39_ConstructionStage = 1 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block39_ConstructionStage = 2 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block39_ConstructionStage = 3 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' A Block27 value of 1 shows Clay_2 here, but the same value shows Grasslands on tile
            ' 66 in work order 5.
            If Block27_ConstructionStage = 0 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block27_ConstructionStage = 1 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block27_ConstructionStage = 2 Then
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only work orders 4 and 6 repaint tile 70. In the other orders, leaving it does nothing.
    ''' </summary>
    Private Sub pb_Block_70_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_70.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block40_ConstructionStage = 0 Then
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block40_ConstructionStage = 1 Then
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block40_ConstructionStage = 2 Then
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block40_ConstructionStage = 3 Then
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block 12 has two stages in work order 6, while tile 77 draws it through four stages
            ' in work order 3.
            If Block12_ConstructionStage = 0 Then
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 71 repaints in work order 4 alone, from block 41. Every other work order leaves its
    ''' picture untouched.
    ''' </summary>
    Private Sub pb_Block_71_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_71.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block41_ConstructionStage = 0 Then
                pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block41_ConstructionStage = 1 Then
                pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block41_ConstructionStage = 2 Then
                pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block41_ConstructionStage = 3 Then
                pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 72 answers four work orders, 2 to 5, each reading a different block: 7, 32, 42 and 28.
    ''' </summary>
    Private Sub pb_Block_72_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_72.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Block 7 in work order 2 runs four stages, from construction site to Desert.
            If Block7_ConstructionStage = 0 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block7_ConstructionStage = 2 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block7_ConstructionStage = 3 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Block 32's seven stages start at Grass_2, move through Clay_2, Clay and Desert,
            ' return to Grasslands and end with the well. Example: stage 4 loads Desert_Block.
            If Block32_ConstructionStage = 0 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block32_ConstructionStage = 1 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block32_ConstructionStage = 2 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block32_ConstructionStage = 3 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block32_ConstructionStage = 4 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block32_ConstructionStage = 5 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block32_ConstructionStage = 6 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Building_Blocks/Well_Grass_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block42_ConstructionStage = 0 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block42_ConstructionStage = 1 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block42_ConstructionStage = 2 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block42_ConstructionStage = 3 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' In work order 5 the tile uses block 28, which goes straight from construction site
            ' to Grasslands at stage 1.
            If Block28_ConstructionStage = 0 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block28_ConstructionStage = 1 Then
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 73 reads block 8 in work order 2, block 4 in order 3 and block 43 in order 4.
    ''' </summary>
    Private Sub pb_Block_73_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_73.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Block 8 here runs to Desert at stage 3, unlike tile 67, which ends it in Sidewalk
            ' under work order 3.
            If Block8_ConstructionStage = 0 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block8_ConstructionStage = 2 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block8_ConstructionStage = 3 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Block 4 has just two stages in work order 3, so a value of 2 or more leaves this
            ' tile's picture as it was.
            If Block4_ConstructionStage = 0 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block4_ConstructionStage = 1 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block43_ConstructionStage = 0 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block43_ConstructionStage = 1 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block43_ConstructionStage = 2 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block43_ConstructionStage = 3 Then
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 74 mirrors tile 73 for work orders 2 and 4 but has no work order 3 branch.
    ''' </summary>
    Private Sub pb_Block_74_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_74.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Block 9 in work order 2 runs to Desert, while tile 68 shows stage 3 of the same
            ' block as Sidewalk in order 3.
            If Block9_ConstructionStage = 0 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block9_ConstructionStage = 1 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block9_ConstructionStage = 2 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block9_ConstructionStage = 3 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block44_ConstructionStage = 0 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block44_ConstructionStage = 1 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block44_ConstructionStage = 2 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block44_ConstructionStage = 3 Then
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 75 repeats tile 74's shape, with block 10 in work order 2 and block 45 in work order 4.
    ''' </summary>
    Private Sub pb_Block_75_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_75.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block10_ConstructionStage = 0 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block10_ConstructionStage = 1 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block10_ConstructionStage = 2 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block10_ConstructionStage = 3 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block45_ConstructionStage = 0 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block45_ConstructionStage = 1 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block45_ConstructionStage = 2 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block45_ConstructionStage = 3 Then
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 76 is the one tile here with a work order 1 branch. It also answers orders 3 and 5, and
    ''' has no branch for 2, 4 or 6.
    ''' </summary>
    Private Sub pb_Block_76_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_76.MouseLeave
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block5_ConstructionStage = 0 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Block 11 in work order 3 runs to Sidewalk at stage 3. In work order 6, tile 66 draws
            ' only its first two stages.
            If Block11_ConstructionStage = 0 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block11_ConstructionStage = 1 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block11_ConstructionStage = 2 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block11_ConstructionStage = 3 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block 8 in work order 5 has two stages, so a value of 2 or 3, which orders 2 and 3
            ' use, leaves the tile as is.
            If Block8_ConstructionStage = 0 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 77 answers work orders 3, 4 and 5, with blocks 12, 61 and 19.
    ''' </summary>
    Private Sub pb_Block_77_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_77.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block12_ConstructionStage = 0 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block12_ConstructionStage = 2 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block12_ConstructionStage = 3 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block 61 draws only stages 0 and 1.
            If Block61_ConstructionStage = 0 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block61_ConstructionStage = 1 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block 19 in work order 5 goes from construction site straight to Grasslands.
            If Block19_ConstructionStage = 0 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block19_ConstructionStage = 1 Then
                pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 78 answers work orders 3 and 5 only.
    ''' </summary>
    Private Sub pb_Block_78_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_78.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block13_ConstructionStage = 0 Then
                pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block13_ConstructionStage = 2 Then
                pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block13_ConstructionStage = 3 Then
                pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block 9 in work order 5 takes stage 1 to Grasslands, whereas stage 1 of the same
            ' block is Clay_2 on tile 74 in order 2 and on tile 68 in order 3.
            If Block9_ConstructionStage = 0 Then
                pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block9_ConstructionStage = 1 Then
                pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 79, the last in this range, answers work orders 3 and 5 with blocks 14 and 10.
    ''' </summary>
    Private Sub pb_Block_79_MouseLeave(sender As Object, e As EventArgs) Handles pb_Block_79.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block14_ConstructionStage = 0 Then
                pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block14_ConstructionStage = 2 Then
                pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block14_ConstructionStage = 3 Then
                pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Example: with work order 5 and Block10 at 1, this loads Grasslands_Block. The same
            ' value gives Clay_2 on tile 75 in order 2 and on tile 69 in order 3. At 2, this tile
            ' keeps its picture.
            If Block10_ConstructionStage = 0 Then
                pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block10_ConstructionStage = 1 Then
                pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub


End Class
