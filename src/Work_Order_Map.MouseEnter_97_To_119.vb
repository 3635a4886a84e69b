Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Swaps a map tile's background image as the pointer crosses it. The picture depends on the
    ''' active work order and on the construction stage of the plot that tile stands for in that
    ''' order. MouseEnter handlers show a tool hint image from Images/Mouse_Over, and MouseLeave
    ''' handlers show a ground or build-stage image from Images/Blocks. Each handler first branches
    ''' on Global_Storage.WorkOrderNumber and then on one BlockN_ConstructionStage counter, so a
    ''' tile reads a different counter in each work order and one counter can drive different tiles
    ''' across orders. The handlers keep no state of their own and read the shared values at the
    ''' moment the event fires.
    ''' </summary>
    Private Sub pb_Block_97_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_97.MouseEnter
        ' Work order 3 maps this tile to Block25, order 4 to Block52 and order 6 to Block16. Any
        ' other work order matches no branch and leaves the background untouched, so the tile
        ' keeps whatever image it already has.
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Stages 0 to 2 call for backhoe, mixer and level in turn. A stage above 2 matches no
            ' branch and the image stays as it was, so a plot past stage 2 shows no hint on hover.
            If Block25_ConstructionStage = 0 Then
                ' Image.FromFile resolves this relative path against the process working directory
                ' and throws if the file is absent, so the Images folder must be reachable from
                ' the directory the game runs in.
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block25_ConstructionStage = 1 Then
                ' The tool a stage asks for differs per work order, so stage 1 here means the
                ' mixer while the same stage value in work order 2 or 5 asks for cement.
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block25_ConstructionStage = 2 Then
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' In work order 4 the tiles pb_Block_97 to pb_Block_105 map in order to Block52
            ' through Block60, each with the same backhoe, mixer and level run.
            If Block52_ConstructionStage = 0 Then
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block52_ConstructionStage = 1 Then
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block52_ConstructionStage = 2 Then
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block16 is read here in work order 6 and by pb_Block_104 in work order 2, so what
            ' the counter's value means depends on which order is active when it is read. In this
            ' order the plot has two steps, backhoe then landscaping, rather than the three-step
            ' run used for orders 3 and 4.
            If Block16_ConstructionStage = 0 Then
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_98 stands for a different plot in each of four work orders (3, 4, 5 and 6), more
    ''' than any other tile handled here.
    ''' </summary>
    Private Sub pb_Block_98_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_98.MouseEnter
        ' In work order 3 this tile reads Block26, the plot after pb_Block_97's Block25.
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block26_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block26_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block26_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block53_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block53_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block53_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Work order 5 gives this tile the longest sequence here, six stages from 0 to 5: tape
            ' measure, cement, level, multimeter, paint brush and landscaping. For example, with
            ' WorkOrderNumber 5 and Block7_ConstructionStage 3, the first three tests fail and the
            ' fourth loads Use_Multi_Meter.png.
            If Block7_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block7_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block7_ConstructionStage = 3 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
            ElseIf Block7_ConstructionStage = 4 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            ElseIf Block7_ConstructionStage = 5 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' In work order 6 this tile uses Block29 with the three-step backhoe, mixer and level
            ' run, unlike the two-step plots that other tiles read in the same order.
            If Block29_ConstructionStage = 0 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block29_ConstructionStage = 1 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block29_ConstructionStage = 2 Then
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_99 follows the layout of pb_Block_97 one plot along: Block27 in order 3, Block54 in
    ''' order 4 and Block17 in order 6.
    ''' </summary>
    Private Sub pb_Block_99_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_99.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block27_ConstructionStage = 0 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block27_ConstructionStage = 1 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block27_ConstructionStage = 2 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block54_ConstructionStage = 0 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block54_ConstructionStage = 1 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block54_ConstructionStage = 2 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block17 in work order 6 is a two-step plot, backhoe then landscaping.
            If Block17_ConstructionStage = 0 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block17_ConstructionStage = 1 Then
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_100 has no branch for work order 3, so hovering it during that order changes
    ''' nothing. Orders 4 and 6 read Block55 and Block18.
    ''' </summary>
    Private Sub pb_Block_100_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_100.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block55_ConstructionStage = 0 Then
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block55_ConstructionStage = 1 Then
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block55_ConstructionStage = 2 Then
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block18 is another two-step plot in work order 6, like Block16 and Block17 on the
            ' two tiles before it.
            If Block18_ConstructionStage = 0 Then
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block18_ConstructionStage = 1 Then
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_101 reads Block6 in work order 3 and Block56 in work order 4, and it reacts to no
    ''' other order.
    ''' </summary>
    Private Sub pb_Block_101_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_101.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block6 is a two-step plot here, backhoe then landscaping. The leave handler of
            ' pb_Block_25 reads the same counter in work order 6.
            If Block6_ConstructionStage = 0 Then
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block6_ConstructionStage = 1 Then
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block56_ConstructionStage = 0 Then
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block56_ConstructionStage = 1 Then
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block56_ConstructionStage = 2 Then
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_102 is active in work orders 2 and 4, reading Block14 and Block57 respectively.
    ''' </summary>
    Private Sub pb_Block_102_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_102.MouseEnter
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Work order 2 plots take four steps, 0 to 3: backhoe, cement, level and tractor.
            ' Stage 4 or higher leaves the image alone.
            If Block14_ConstructionStage = 0 Then
                pb_Block_102.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_102.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block14_ConstructionStage = 2 Then
                pb_Block_102.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block14_ConstructionStage = 3 Then
                pb_Block_102.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block57_ConstructionStage = 0 Then
                pb_Block_102.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block57_ConstructionStage = 1 Then
                pb_Block_102.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block57_ConstructionStage = 2 Then
                pb_Block_102.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_103 mirrors pb_Block_102 one plot along, with Block15 for work order 2 and Block58
    ''' for work order 4.
    ''' </summary>
    Private Sub pb_Block_103_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_103.MouseEnter
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block15_ConstructionStage = 0 Then
                pb_Block_103.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_103.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block15_ConstructionStage = 2 Then
                pb_Block_103.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block15_ConstructionStage = 3 Then
                pb_Block_103.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block58_ConstructionStage = 0 Then
                pb_Block_103.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block58_ConstructionStage = 1 Then
                pb_Block_103.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block58_ConstructionStage = 2 Then
                pb_Block_103.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_104 reads Block16 in work order 2 and Block59 in work order 4.
    ''' </summary>
    Private Sub pb_Block_104_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_104.MouseEnter
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Here Block16 counts four stages ending with the tractor, while pb_Block_97 reads the
            ' same counter in work order 6 as a two-step backhoe and landscaping plot. A stored
            ' value of 1 therefore shows cement on this tile in order 2 but landscaping on
            ' pb_Block_97 in order 6.
            If Block16_ConstructionStage = 0 Then
                pb_Block_104.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_104.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block16_ConstructionStage = 2 Then
                pb_Block_104.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block16_ConstructionStage = 3 Then
                pb_Block_104.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block59_ConstructionStage = 0 Then
                pb_Block_104.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block59_ConstructionStage = 1 Then
                pb_Block_104.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block59_ConstructionStage = 2 Then
                pb_Block_104.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_105 responds during work order 4 alone, reading Block60 through the backhoe, mixer
    ''' and level run.
    ''' </summary>
    Private Sub pb_Block_105_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_105.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block60_ConstructionStage = 0 Then
                pb_Block_105.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block60_ConstructionStage = 1 Then
                pb_Block_105.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block60_ConstructionStage = 2 Then
                pb_Block_105.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_107 reacts in work order 4 with Block65, a two-stage plot where stage 0 shows the
    ''' backhoe and stage 1 shows landscaping.
    ''' </summary>
    Private Sub pb_Block_107_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_107.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block65_ConstructionStage = 0 Then
                pb_Block_107.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block65_ConstructionStage = 1 Then
                pb_Block_107.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same two-stage pattern as pb_Block_107, driven by Block66 in work order 4.
    ''' </summary>
    Private Sub pb_Block_111_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_111.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block66_ConstructionStage = 0 Then
                pb_Block_111.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block66_ConstructionStage = 1 Then
                pb_Block_111.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_112 reacts during work order 6 alone, reading Block19 as a backhoe then landscaping
    ''' plot.
    ''' </summary>
    Private Sub pb_Block_112_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_112.MouseEnter
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block19_ConstructionStage = 0 Then
                pb_Block_112.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block19_ConstructionStage = 1 Then
                pb_Block_112.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_113 reads Block28 in order 3 and Block30 in order 6, both with the three-step
    ''' backhoe, mixer and level run.
    ''' </summary>
    Private Sub pb_Block_113_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_113.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block28_ConstructionStage = 0 Then
                pb_Block_113.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block28_ConstructionStage = 1 Then
                pb_Block_113.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block28_ConstructionStage = 2 Then
                pb_Block_113.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block30_ConstructionStage = 0 Then
                pb_Block_113.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block30_ConstructionStage = 1 Then
                pb_Block_113.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block30_ConstructionStage = 2 Then
                pb_Block_113.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_114 reacts during work order 6 alone, using Block20 as a two-step backhoe and
    ''' landscaping plot.
    ''' </summary>
    Private Sub pb_Block_114_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_114.MouseEnter
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block20_ConstructionStage = 0 Then
                pb_Block_114.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block20_ConstructionStage = 1 Then
                pb_Block_114.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Work order 4 hint for Block67, which has two stages: backhoe, then landscaping.
    ''' </summary>
    Private Sub pb_Block_115_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_115.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block67_ConstructionStage = 0 Then
                pb_Block_115.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block67_ConstructionStage = 1 Then
                pb_Block_115.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Work order 4 hint for Block68, the last of the two-stage plots Block65 to Block68 that this
    ''' form reads.
    ''' </summary>
    Private Sub pb_Block_119_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_119.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block68_ConstructionStage = 0 Then
                pb_Block_119.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block68_ConstructionStage = 1 Then
                pb_Block_119.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
End Class
