Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Keeps each map tile's picture in step with its building stage as the pointer leaves it and
    ''' as it is clicked. The leave handlers read the shared Global_Storage.WorkOrderNumber to pick
    ''' which BlockN_ConstructionStage field the tile stands for in that order, so one picture box
    ''' can track different blocks in different orders. They then reload the picture file that
    ''' matches the stage. The click handlers test the stage together with the selected tool flag,
    ''' add one to the stage, swap the picture and play that tool's sound. On the last step they add
    ''' one to Global_Storage.BlockConstructionProgress, disable the tile and call
    ''' WorkOrderCompletedCheck. The stage fields are the only record of progress, so the click and
    ''' leave code for a tile must agree on which field and which picture go with each stage.
    ''' </summary>
    Private Sub pb_block_94_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_94.MouseLeave 'row o, col o
        ' Only work order 4 uses this tile. In any other order the handler does nothing, and the
        ' picture keeps whatever was last drawn on it.
        If Global_Storage.WorkOrderNumber = 4 Then
            ' The chain is tested top down and stops at the first match, so each stage value maps
            ' to exactly one picture. A stage above 3 matches no branch and leaves the current
            ' picture in place.
            If Block49_ConstructionStage = 0 Then
                ' Image.FromFile reads the file from disk on every leave, with a path relative to
                ' the working directory. The Images folder must be reachable from where the
                ' program runs, or the call throws and no picture is set.
                pb_Block_94.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block49_ConstructionStage = 1 Then
                ' Stage 1 means the first tool step is done. For example, Block49 at 1 shows
                ' Clay_2_Block.png once the pointer leaves.
                pb_Block_94.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block49_ConstructionStage = 2 Then
                pb_Block_94.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block49_ConstructionStage = 3 Then
                ' Stage 3 is the last picture for order 4 tiles here. Sidewalk_Block.png marks the
                ' end of the four-picture sequence 0 to 3.
                pb_Block_94.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' In order 3 this tile reads Block5, and in order 4 it reads Block50. The same picture box
    ''' therefore follows two separate stage counters, chosen by the current order.
    ''' </summary>
    Private Sub pb_block_95_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_95.MouseLeave 'row o, col 1
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Order 3 only draws stages 0 and 1 for Block5. From stage 2 on no branch matches, so
            ' the picture already on the tile stays.
            If Block5_ConstructionStage = 0 Then
                pb_Block_95.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_95.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block50 uses the same four-picture sequence as the other order 4 tiles, ending on
            ' Sidewalk_Block.png at stage 3.
            If Block50_ConstructionStage = 0 Then
                pb_Block_95.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block50_ConstructionStage = 1 Then
                pb_Block_95.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block50_ConstructionStage = 2 Then
                pb_Block_95.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block50_ConstructionStage = 3 Then
                pb_Block_95.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' This tile reads Block51 in order 4 and Block15 in order 6. Block15 is also read by
    ''' pb_Block_103 in order 2, so that one field backs two different tiles depending on the order.
    ''' </summary>
    Private Sub pb_block_96_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_96.MouseLeave 'row o, col 2
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block51_ConstructionStage = 0 Then
                pb_Block_96.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block51_ConstructionStage = 1 Then
                pb_Block_96.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            ElseIf Block51_ConstructionStage = 2 Then
                pb_Block_96.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block51_ConstructionStage = 3 Then
                pb_Block_96.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' In order 6 only stages 0 and 1 have a picture for this tile. Higher stage values
            ' leave the picture as it is.
            If Block15_ConstructionStage = 0 Then
                pb_Block_96.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_96.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            End If
        End If
    End Sub

    ''' <summary>
    ''' Three orders share this tile: Block25 for order 3, Block52 for order 4 and Block16 for order
    ''' 6. Block16 is also the field pb_Block_104 reads in order 2.
    ''' </summary>
    Private Sub pb_block_97_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_97.MouseLeave 'row o, col 3
        ' The outer ElseIf on WorkOrderNumber picks one stage field, so stages belonging to other
        ' orders never affect the picture chosen here.
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block25_ConstructionStage = 0 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block25_ConstructionStage = 1 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block25_ConstructionStage = 2 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block25_ConstructionStage = 3 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block52_ConstructionStage = 0 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block52_ConstructionStage = 1 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block52_ConstructionStage = 2 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block52_ConstructionStage = 3 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block16_ConstructionStage = 0 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_97.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' This tile serves four orders, each with its own stage field and its own picture sequence.
    ''' </summary>
    Private Sub pb_block_98_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_98.MouseLeave 'row o, col 4
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block26_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block26_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block26_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block26_ConstructionStage = 3 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block53_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block53_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block53_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block53_ConstructionStage = 3 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 runs a longer six-stage sequence, 0 to 5, for Block7. Its stage 1 shows
            ' Grass_2_Block.png instead of the clay picture the other orders use at that stage.
            If Block7_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Grass_2_Block.png") 'changes picture box of block
            ElseIf Block7_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block7_ConstructionStage = 3 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png") 'changes picture box of block
            ElseIf Block7_ConstructionStage = 4 Then
                ' Trace for Block7: a value of 4 shows Grasslands_Block.png and 5 shows
                ' Grain_Block.png. A value of 6 or more matches nothing, so the picture is left
                ' untouched.
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png") 'changes picture box of block
            ElseIf Block7_ConstructionStage = 5 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Grain_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block29 stops at stage 2 in order 6, so its last picture is Clay_Block.png rather
            ' than Sidewalk_Block.png.
            If Block29_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block29_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block29_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' The fields are Block27 for order 3, Block54 for order 4 and Block17 for order 6. Each branch
    ''' reads only its own field.
    ''' </summary>
    Private Sub pb_block_99_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_99.MouseLeave 'row o, col 5
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block27_ConstructionStage = 0 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block27_ConstructionStage = 1 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block27_ConstructionStage = 2 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block27_ConstructionStage = 3 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block54_ConstructionStage = 0 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block54_ConstructionStage = 1 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block54_ConstructionStage = 2 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block54_ConstructionStage = 3 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' As with the other order 6 tiles beside it, Block17 has pictures only for stages 0
            ' and 1.
            If Block17_ConstructionStage = 0 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block17_ConstructionStage = 1 Then
                pb_Block_99.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' This tile has no order 3 branch. It reads Block55 in order 4 and Block18 in order 6, and in
    ''' orders 3 and 5 nothing is redrawn.
    ''' </summary>
    Private Sub pb_block_100_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_100.MouseLeave 'row o, col 6
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block55_ConstructionStage = 0 Then
                pb_Block_100.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block55_ConstructionStage = 1 Then
                pb_Block_100.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block55_ConstructionStage = 2 Then
                pb_Block_100.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block55_ConstructionStage = 3 Then
                pb_Block_100.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block18_ConstructionStage = 0 Then
                pb_Block_100.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block18_ConstructionStage = 1 Then
                pb_Block_100.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' This tile reads Block6 for order 3, with only two pictures, and Block56 for order 4, with
    ''' the full four.
    ''' </summary>
    Private Sub pb_block_101_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_101.MouseLeave 'row o, col 7
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block6_ConstructionStage = 0 Then
                pb_Block_101.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block6_ConstructionStage = 1 Then
                pb_Block_101.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block56_ConstructionStage = 0 Then
                pb_Block_101.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block56_ConstructionStage = 1 Then
                pb_Block_101.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block56_ConstructionStage = 2 Then
                pb_Block_101.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block56_ConstructionStage = 3 Then
                pb_Block_101.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order 2 uses Block14, and its stage 3 shows Desert_Block.png. Order 4 uses Block57, whose
    ''' stage 3 shows Sidewalk_Block.png, so the same stage number draws different pictures
    ''' depending on the order.
    ''' </summary>
    Private Sub pb_block_102_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_102.MouseLeave 'row 1, col o
        ' Orders 3, 5 and 6 have no branch here, so leaving this tile in those orders changes
        ' nothing.
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block14_ConstructionStage = 0 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block14_ConstructionStage = 2 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block14_ConstructionStage = 3 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png") 'changes picture box of block

            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block57_ConstructionStage = 0 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block57_ConstructionStage = 1 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block57_ConstructionStage = 2 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block57_ConstructionStage = 3 Then
                pb_Block_102.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order 2 reads Block15, the same field pb_Block_96 reads in order 6. Only one order is
    ''' current at a time, so only one of those handlers acts on it at once.
    ''' </summary>
    Private Sub pb_block_103_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_103.MouseLeave 'row 1, col 1
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block15_ConstructionStage = 0 Then
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            ElseIf Block15_ConstructionStage = 2 Then
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block15_ConstructionStage = 3 Then
                ' For order 2 tiles, stage 3 is the desert picture. A stage of 4 or more keeps the
                ' current image.
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png") 'changes picture box of block

            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block58_ConstructionStage = 0 Then
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block58_ConstructionStage = 1 Then
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block58_ConstructionStage = 2 Then
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block58_ConstructionStage = 3 Then
                pb_Block_103.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' This tile reads Block16 in order 2, the field pb_Block_97 uses in order 6, and Block59 in
    ''' order 4.
    ''' </summary>
    Private Sub pb_block_104_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_104.MouseLeave 'row 1, col 2
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block16_ConstructionStage = 0 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            ElseIf Block16_ConstructionStage = 2 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block16_ConstructionStage = 3 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png") 'changes picture box of block

            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block59_ConstructionStage = 0 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block59_ConstructionStage = 1 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block59_ConstructionStage = 2 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block59_ConstructionStage = 3 Then
                pb_Block_104.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only order 4 uses this tile, through Block60, with the four-picture sequence 0 to 3.
    ''' </summary>
    Private Sub pb_block_105_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_105.MouseLeave 'row 1, col 3
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block60_ConstructionStage = 0 Then
                pb_Block_105.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block60_ConstructionStage = 1 Then
                pb_Block_105.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            ElseIf Block60_ConstructionStage = 2 Then
                pb_Block_105.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block60_ConstructionStage = 3 Then
                pb_Block_105.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Block65 has pictures only for stages 0 and 1 in order 4. Any later stage keeps whatever
    ''' picture is on the tile.
    ''' </summary>
    Private Sub pb_Block_107_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_107.MouseLeave 'row 1, col 4
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block65_ConstructionStage = 0 Then
                pb_Block_107.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block65_ConstructionStage = 1 Then
                pb_Block_107.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same two-picture pattern as pb_Block_107, but it reads Block66.
    ''' </summary>
    Private Sub pb_Block_111_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_111.MouseLeave 'row 1, col 5
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block66_ConstructionStage = 0 Then
                pb_Block_111.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block66_ConstructionStage = 1 Then
                pb_Block_111.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

            End If
        End If
    End Sub

    ''' <summary>
    ''' This tile is active only in order 6, through Block19, with pictures for stages 0 and 1.
    ''' </summary>
    Private Sub pb_Block_112_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_112.MouseLeave 'row 1, col 6
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block19_ConstructionStage = 0 Then
                pb_Block_112.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block19_ConstructionStage = 1 Then
                pb_Block_112.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order 3 reads Block28 with the full sequence to Sidewalk_Block.png. Order 6 reads Block30
    ''' and stops at Clay_Block.png for stage 2.
    ''' </summary>
    Private Sub pb_Block_113_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_113.MouseLeave 'row 1, col 7
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block28_ConstructionStage = 0 Then
                pb_Block_113.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block28_ConstructionStage = 1 Then
                pb_Block_113.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block28_ConstructionStage = 2 Then
                pb_Block_113.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            ElseIf Block28_ConstructionStage = 3 Then
                pb_Block_113.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png") 'changes picture box of block
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block30_ConstructionStage = 0 Then
                pb_Block_113.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block30_ConstructionStage = 1 Then
                pb_Block_113.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            ElseIf Block30_ConstructionStage = 2 Then
                pb_Block_113.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only order 6 uses this tile, through Block20. Stages above 1 are not redrawn.
    ''' </summary>
    Private Sub pb_Block_114_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_114.MouseLeave 'roe 2, col o
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block20_ConstructionStage = 0 Then
                pb_Block_114.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block20_ConstructionStage = 1 Then
                pb_Block_114.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Block67 in order 4 gets pictures only for stages 0 and 1.
    ''' </summary>
    Private Sub pb_Block_115_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_115.MouseLeave 'row 2, col 1
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block67_ConstructionStage = 0 Then
                pb_Block_115.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block67_ConstructionStage = 1 Then
                pb_Block_115.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            End If
        End If
    End Sub

    ''' <summary>
    ''' Block68 in order 4 follows the same two-picture pattern as Block67.
    ''' </summary>
    Private Sub pb_Block_119_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_119.MouseLeave 'row 2, col 2
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block68_ConstructionStage = 0 Then
                pb_Block_119.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block68_ConstructionStage = 1 Then
                pb_Block_119.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block
            End If
        End If
    End Sub
End Class
