Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Tile 49 takes part only in work order 4. Under any other order, leaving it keeps whatever
    ''' picture it already has.
    ''' </summary>
    Private Sub pb_Block_49_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_49.MouseLeave
        ' Every work order other than 4 skips the whole block, so nothing is reloaded.
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block19_ConstructionStage = 0 Then
                ' The path is relative, so it resolves against the process's current working
                ' directory. The picture is read from disk again on every leave.
                Me.pb_Block_49.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block19_ConstructionStage = 1 Then
                Me.pb_Block_49.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block19_ConstructionStage = 2 Then
                Me.pb_Block_49.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block19_ConstructionStage = 3 Then
                ' Stage 3 is the last stage handled for order 4. A counter that is negative or
                ' above 3 matches no branch, and the tile keeps its current picture.
                Me.pb_Block_49.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 50 has one branch for work order 1, using Block2, and one for work order 4, using
    ''' Block20.
    ''' </summary>
    Private Sub pb_Block_50_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_50.MouseLeave
        ' Work order 1 gives this tile only two stages, Construction and then Clay_2. Any higher
        ' value leaves the picture unchanged.
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block2_ConstructionStage = 0 Then
                Me.pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block2_ConstructionStage = 1 Then
                Me.pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block20_ConstructionStage = 0 Then
                Me.pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block20_ConstructionStage = 1 Then
                Me.pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block20_ConstructionStage = 2 Then
                Me.pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block20_ConstructionStage = 3 Then
                Me.pb_Block_50.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 51 reads a different counter under each order: Block21 under order 4, Block24 under
    ''' order 5 and Block9 under order 6.
    ''' </summary>
    Private Sub pb_Block_51_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_51.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block21_ConstructionStage = 0 Then
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block21_ConstructionStage = 1 Then
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block21_ConstructionStage = 2 Then
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block21_ConstructionStage = 3 Then
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block24 is read here under order 5, by tile 52 under order 6 and by tile 54 under
            ' order 4. What its value means depends on which order is active.
            If Block24_ConstructionStage = 0 Then
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block24_ConstructionStage = 1 Then
                ' Under order 5, stage 1 jumps straight from Construction to Grasslands, with no
                ' clay or desert steps in between.
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Under order 6, this tile has two stages, 0 and 1, driven by Block9.
            If Block9_ConstructionStage = 0 Then
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block9_ConstructionStage = 1 Then
                Me.pb_Block_51.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 52 follows the four-picture order 4 sequence through Block22, and a three-picture
    ''' sequence under order 6 through Block24.
    ''' </summary>
    Private Sub pb_Block_52_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_52.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block22_ConstructionStage = 0 Then
                Me.pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block22_ConstructionStage = 1 Then
                Me.pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block22_ConstructionStage = 2 Then
                Me.pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block22_ConstructionStage = 3 Then
                Me.pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Under order 6 the sequence stops at stage 2 (Clay), so a Block24 value of 3 leaves
            ' the picture as it is. Under order 4, tile 54 reads the same value of 3 as Desert.
            If Block24_ConstructionStage = 0 Then
                Me.pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block24_ConstructionStage = 1 Then
                Me.pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block24_ConstructionStage = 2 Then
                Me.pb_Block_52.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 53 is used by work orders 3, 4 and 6, each with its own counter.
    ''' </summary>
    Private Sub pb_Block_53_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_53.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block7_ConstructionStage = 0 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block7_ConstructionStage = 1 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block7_ConstructionStage = 2 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block7_ConstructionStage = 3 Then
                ' Under work order 3 the last stage shows the sidewalk picture, where the order 4
                ' sequence ends on desert.
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block23_ConstructionStage = 0 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block23_ConstructionStage = 1 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block23_ConstructionStage = 2 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block23_ConstructionStage = 3 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block25 is shared: tile 55 reads it under order 4, tile 57 under order 5 and this
            ' tile under order 6. A value of 2 shows Clay here and on tile 55, while tile 57
            ' handles only 0 and 1.
            If Block25_ConstructionStage = 0 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block25_ConstructionStage = 1 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block25_ConstructionStage = 2 Then
                Me.pb_Block_53.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 54 is driven by Block3 under order 1, Block24 under order 4 and Block31 under order 6.
    ''' </summary>
    Private Sub pb_Block_54_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_54.MouseLeave
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block3_ConstructionStage = 0 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block3_ConstructionStage = 1 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block24_ConstructionStage = 0 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block24_ConstructionStage = 1 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block24_ConstructionStage = 2 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block24_ConstructionStage = 3 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block31 also drives tile 61 under order 4. Here, under order 6, only stages 0 to 2
            ' change the picture.
            If Block31_ConstructionStage = 0 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block31_ConstructionStage = 1 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block31_ConstructionStage = 2 Then
                Me.pb_Block_54.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 55 reads Block25 under order 4 and Block10 under order 6.
    ''' </summary>
    Private Sub pb_Block_55_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_55.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block25_ConstructionStage = 0 Then
                Me.pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block25_ConstructionStage = 1 Then
                Me.pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block25_ConstructionStage = 2 Then
                Me.pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block25_ConstructionStage = 3 Then
                Me.pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block10 is read only here. Its two handled values are 0 (Construction) and 1
            ' (Clay_2).
            If Block10_ConstructionStage = 0 Then
                Me.pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block10_ConstructionStage = 1 Then
                Me.pb_Block_55.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 56 takes part only in order 4. Tile 62 reads the same Block26 counter under order 5,
    ''' where stage 1 means Grasslands.
    ''' </summary>
    Private Sub pb_Block_56_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_56.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block26_ConstructionStage = 0 Then
                Me.pb_Block_56.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block26_ConstructionStage = 1 Then
                Me.pb_Block_56.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block26_ConstructionStage = 2 Then
                Me.pb_Block_56.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block26_ConstructionStage = 3 Then
                Me.pb_Block_56.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 57 is used by orders 2, 4 and 5, which read Block4, Block27 and Block25.
    ''' </summary>
    Private Sub pb_Block_57_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_57.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Under order 2, Block4 runs through four pictures. Tile 58 reads the same counter
            ' under order 1, where stage 1 also shows Clay_2 but stages 2 and 3 are not handled.
            If Block4_ConstructionStage = 0 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block4_ConstructionStage = 1 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block4_ConstructionStage = 2 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block4_ConstructionStage = 3 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block27_ConstructionStage = 0 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block27_ConstructionStage = 1 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block27_ConstructionStage = 2 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block27_ConstructionStage = 3 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Under order 5, this tile has just two stages and ends on Grasslands.
            If Block25_ConstructionStage = 0 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block25_ConstructionStage = 1 Then
                Me.pb_Block_57.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 58 appears in orders 1, 2 and 4, reading Block4, Block5 and Block28.
    ''' </summary>
    Private Sub pb_Block_58_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_58.MouseLeave
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block4_ConstructionStage = 0 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block4_ConstructionStage = 1 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 2 Then
            ' Block5 is read only by this tile, under order 2, with the four-picture sequence.
            If Block5_ConstructionStage = 0 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block5_ConstructionStage = 1 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block5_ConstructionStage = 2 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block5_ConstructionStage = 3 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block28_ConstructionStage = 0 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block28_ConstructionStage = 1 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block28_ConstructionStage = 2 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block28_ConstructionStage = 3 Then
                Me.pb_Block_58.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 59 reads Block6 under order 2 and Block29 under order 4.
    ''' </summary>
    Private Sub pb_Block_59_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_59.MouseLeave
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Block6 also drives tile 63 under order 5. There, stage 1 shows Grass_2 rather than
            ' Clay_2, and the sequence runs on to stage 5.
            If Block6_ConstructionStage = 0 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block6_ConstructionStage = 1 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block6_ConstructionStage = 2 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block6_ConstructionStage = 3 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block29_ConstructionStage = 0 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block29_ConstructionStage = 1 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block29_ConstructionStage = 2 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block29_ConstructionStage = 3 Then
                Me.pb_Block_59.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 60 reads Block30 only under order 4. Tile 63 reads the same counter under order 3.
    ''' </summary>
    Private Sub pb_Block_60_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_60.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block30_ConstructionStage = 0 Then
                Me.pb_Block_60.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block30_ConstructionStage = 1 Then
                Me.pb_Block_60.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block30_ConstructionStage = 2 Then
                Me.pb_Block_60.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block30_ConstructionStage = 3 Then
                Me.pb_Block_60.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 61 takes part only in order 4, through Block31, which tile 54 also reads under order 6.
    ''' </summary>
    Private Sub pb_Block_61_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_61.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block31_ConstructionStage = 0 Then
                Me.pb_Block_61.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block31_ConstructionStage = 1 Then
                Me.pb_Block_61.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block31_ConstructionStage = 2 Then
                Me.pb_Block_61.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block31_ConstructionStage = 3 Then
                Me.pb_Block_61.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 62 reads Block3 under order 3, Block32 under order 4 and Block26 under order 5.
    ''' </summary>
    Private Sub pb_Block_62_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_62.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block3 is also read by tile 54 under order 1. Both tiles handle only stages 0 and 1,
            ' with the same pictures.
            If Block3_ConstructionStage = 0 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block3_ConstructionStage = 1 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block32_ConstructionStage = 0 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block32_ConstructionStage = 1 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block32_ConstructionStage = 2 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block32_ConstructionStage = 3 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Under order 5 this tile goes straight from Construction to Grasslands, as tiles 51
            ' and 57 do under the same order.
            If Block26_ConstructionStage = 0 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block26_ConstructionStage = 1 Then
                Me.pb_Block_62.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 63 has the longest sequences: seven stages under order 3 and six under order 5, plus
    ''' the usual four under order 4.
    ''' </summary>
    Private Sub pb_Block_63_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_63.MouseLeave
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Under order 3, Block30 steps through stages 0 to 6. For example, a value of 4 shows
            ' Desert and 5 shows Grasslands. Tile 60 reads the same counter under order 4 but maps
            ' only 0 to 3.
            If Block30_ConstructionStage = 0 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block30_ConstructionStage = 1 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block30_ConstructionStage = 2 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block30_ConstructionStage = 3 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block30_ConstructionStage = 4 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block30_ConstructionStage = 5 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block30_ConstructionStage = 6 Then
                ' The final stage loads from the Images/Building_Blocks folder rather than
                ' Images/Blocks, so that relative folder must also sit under the working
                ' directory.
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Building_Blocks/Sign_Grass_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block33_ConstructionStage = 0 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block33_ConstructionStage = 1 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block33_ConstructionStage = 2 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block33_ConstructionStage = 3 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Under order 5, Block6 runs 0 to 5. Stage 2 shows Clay directly, with no Clay_2 step,
            ' and the sequence ends on Grain.
            If Block6_ConstructionStage = 0 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block6_ConstructionStage = 1 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grass_2_Block.png")
            ElseIf Block6_ConstructionStage = 2 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block6_ConstructionStage = 3 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            ElseIf Block6_ConstructionStage = 4 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
            ElseIf Block6_ConstructionStage = 5 Then
                Me.pb_Block_63.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grain_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 64 takes part only in order 4, through Block34, with the four-picture sequence.
    ''' </summary>
    Private Sub pb_Block_64_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_64.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block34_ConstructionStage = 0 Then
                Me.pb_Block_64.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block34_ConstructionStage = 1 Then
                Me.pb_Block_64.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block34_ConstructionStage = 2 Then
                Me.pb_Block_64.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block34_ConstructionStage = 3 Then
                Me.pb_Block_64.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 65 takes part only in order 4, through Block35. It is the highest tile, Block35 being
    ''' 65 minus 30.
    ''' </summary>
    Private Sub pb_Block_65_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_65.MouseLeave
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block35_ConstructionStage = 0 Then
                Me.pb_Block_65.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Construction_Block.png")
            ElseIf Block35_ConstructionStage = 1 Then
                Me.pb_Block_65.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
            ElseIf Block35_ConstructionStage = 2 Then
                Me.pb_Block_65.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
            ElseIf Block35_ConstructionStage = 3 Then
                ' As in the other order 4 branches, Desert at stage 3 is the last picture. Any
                ' higher value leaves the tile as it is.
                Me.pb_Block_65.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
            End If
        End If
    End Sub

End Class
