Partial Public Class Work_Order_Map

	''' <summary>
	''' Shows a hover hint on each map plot. When the pointer enters a plot's picture box, its
	''' handler reads Global_Storage.WorkOrderNumber, picks the BlockN_ConstructionStage counter
	''' that this plot stands for under that order, and loads the matching Use_*.png from
	''' Images/Mouse_Over as the box's background image. The handlers only read the order number and
	''' the stage counters and never advance a stage, so a plot's hint changes only after other code
	''' moves its counter. One counter can serve different plots under different orders, so which
	''' plot a counter belongs to depends on the active work order. When the order or the stage
	''' matches no branch, the background image is left as it was. For pb_Block_44, order 2 reads
	''' Block3_ConstructionStage through Backhoe, Cement, Level and Tractor, and order 4 reads
	''' Block14_ConstructionStage through Backhoe, DumpTruck and Level.
	''' </summary>
	Private Sub pb_Block_44_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_44.MouseEnter
		' Each branch of this If is one work order, and any other order number falls through with
		' no image change, so whatever this plot last showed stays on screen.
		If Global_Storage.WorkOrderNumber = 2 Then
			If Block3_ConstructionStage = 0 Then
				' Image.FromFile resolves the relative path against the process's current
				' directory and reads the file on every hover; a missing file raises
				' FileNotFoundException out of the event handler.
				Me.pb_Block_44.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block3_ConstructionStage = 1 Then
				' Order 2 uses a four-step list for Block3, stages 0 to 3, so with the counter at
				' 1 the plot shows Use_Cement.png; a value of 4 or more matches nothing.
				Me.pb_Block_44.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
			ElseIf Block3_ConstructionStage = 2 Then
				Me.pb_Block_44.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			ElseIf Block3_ConstructionStage = 3 Then
				Me.pb_Block_44.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			' Under work order 4 every plot from pb_Block_44 to pb_Block_63 reads the counter
			' numbered 30 below its own, so 44 reads Block14 and 63 reads Block33; that fixed
			' offset is the only link between plot and counter in this order.
			If Block14_ConstructionStage = 0 Then
				Me.pb_Block_44.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block14_ConstructionStage = 1 Then
				' Order 4 uses the three-step Backhoe, DumpTruck, Level list. With
				' Block14_ConstructionStage = 1 this shows Use_DumpTruck.png, and at 3 or more no
				' branch matches and the image stays unchanged.
				Me.pb_Block_44.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block14_ConstructionStage = 2 Then
				Me.pb_Block_44.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_45, which takes part only in work order 4 and there follows
	''' Block15_ConstructionStage, 45 minus 30, through the three order-4 steps.
	''' </summary>
	Private Sub pb_Block_45_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_45.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block15_ConstructionStage = 0 Then
				Me.pb_Block_45.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block15_ConstructionStage = 1 Then
				Me.pb_Block_45.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block15_ConstructionStage = 2 Then
				Me.pb_Block_45.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_46. Under order 1 it tracks Block1_ConstructionStage through the
	''' two-step Backhoe then Landscaping list, and under order 4 it tracks
	''' Block16_ConstructionStage through the usual three steps.
	''' </summary>
	Private Sub pb_Block_46_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_46.MouseEnter
		If Global_Storage.WorkOrderNumber = 1 Then
			' Order 1 plots have only two stages: stage 0 shows the backhoe and stage 1
			' landscaping, and any later value leaves the image unchanged.
			If Block1_ConstructionStage = 0 Then
				Me.pb_Block_46.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block1_ConstructionStage = 1 Then
				Me.pb_Block_46.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			If Block16_ConstructionStage = 0 Then
				Me.pb_Block_46.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block16_ConstructionStage = 1 Then
				Me.pb_Block_46.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block16_ConstructionStage = 2 Then
				Me.pb_Block_46.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_47, the one plot that reads Block3_ConstructionStage under order 5.
	''' The same counter feeds pb_Block_44 in order 2, pb_Block_54 in order 1 and pb_Block_62 in
	''' order 3, so its value belongs to whichever of those plots the active order selects.
	''' </summary>
	Private Sub pb_Block_47_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_47.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block17_ConstructionStage = 0 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block17_ConstructionStage = 1 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block17_ConstructionStage = 2 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 5 Then
			' Order 5 runs Block3 through six stages, 0 to 5: Tape_Measure, Cement, Level,
			' Multi_Meter, PaintBrush and Landscaping. For example, stage 3 shows
			' Use_Multi_Meter.png.
			If Block3_ConstructionStage = 0 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
			ElseIf Block3_ConstructionStage = 1 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
			ElseIf Block3_ConstructionStage = 2 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			ElseIf Block3_ConstructionStage = 3 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
			ElseIf Block3_ConstructionStage = 4 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
			ElseIf Block3_ConstructionStage = 5 Then
				Me.pb_Block_47.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_48, used only in order 4, where it reads Block18_ConstructionStage
	''' through Backhoe, DumpTruck and Level.
	''' </summary>
	Private Sub pb_Block_48_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_48.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block18_ConstructionStage = 0 Then
				Me.pb_Block_48.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block18_ConstructionStage = 1 Then
				Me.pb_Block_48.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block18_ConstructionStage = 2 Then
				Me.pb_Block_48.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_49, used only in order 4, where it reads Block19_ConstructionStage
	''' with the same three order-4 steps.
	''' </summary>
	Private Sub pb_Block_49_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_49.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block19_ConstructionStage = 0 Then
				Me.pb_Block_49.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block19_ConstructionStage = 1 Then
				Me.pb_Block_49.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block19_ConstructionStage = 2 Then
				Me.pb_Block_49.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_50. Order 1 reads Block2_ConstructionStage with the two-step Backhoe
	''' then Landscaping list, and order 4 reads Block20_ConstructionStage with the three order-4
	''' steps.
	''' </summary>
	Private Sub pb_Block_50_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_50.MouseEnter
		If Global_Storage.WorkOrderNumber = 1 Then
			If Block2_ConstructionStage = 0 Then
				Me.pb_Block_50.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block2_ConstructionStage = 1 Then
				Me.pb_Block_50.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			If Block20_ConstructionStage = 0 Then
				Me.pb_Block_50.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block20_ConstructionStage = 1 Then
				Me.pb_Block_50.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block20_ConstructionStage = 2 Then
				Me.pb_Block_50.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_51, which serves three orders, each with its own counter: order 4
	''' reads Block21, order 5 Block24 and order 6 Block9.
	''' </summary>
	Private Sub pb_Block_51_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_51.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block21_ConstructionStage = 0 Then
				Me.pb_Block_51.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block21_ConstructionStage = 1 Then
				Me.pb_Block_51.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block21_ConstructionStage = 2 Then
				Me.pb_Block_51.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 5 Then
			' Order 5 gives Block24 a two-step Tractor then Landscaping list. pb_Block_54 reads
			' the same counter under order 4 and pb_Block_52 under order 6, each with a different
			' step list, so one stage value means a different tool depending on the order.
			If Block24_ConstructionStage = 0 Then
				Me.pb_Block_51.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
			ElseIf Block24_ConstructionStage = 1 Then
				Me.pb_Block_51.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 6 Then
			' Order 6 reads Block9_ConstructionStage: stage 0 shows the backhoe and stage 1
			' landscaping, and later values leave the image unchanged.
			If Block9_ConstructionStage = 0 Then
				Me.pb_Block_51.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block9_ConstructionStage = 1 Then
				Me.pb_Block_51.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_52. Order 4 reads Block22_ConstructionStage through the order-4
	''' steps, and order 6 reads Block24_ConstructionStage through Backhoe, Mixer and Level.
	''' </summary>
	Private Sub pb_Block_52_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_52.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block22_ConstructionStage = 0 Then
				Me.pb_Block_52.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block22_ConstructionStage = 1 Then
				Me.pb_Block_52.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block22_ConstructionStage = 2 Then
				Me.pb_Block_52.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 6 Then
			' Under order 6 Block24 follows Backhoe, Mixer, Level, so stage 1 here shows
			' Use_Mixer.png, while the same value under order 5 on pb_Block_51 shows
			' Use_Landscaping.png.
			If Block24_ConstructionStage = 0 Then
				Me.pb_Block_52.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block24_ConstructionStage = 1 Then
				Me.pb_Block_52.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
			ElseIf Block24_ConstructionStage = 2 Then
				Me.pb_Block_52.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_53, which serves three orders: order 3 reads Block7, order 4 Block23
	''' and order 6 Block25.
	''' </summary>
	Private Sub pb_Block_53_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_53.MouseEnter
		' Order 3 runs Block7 through Backhoe, Mixer, Level, the same three-step list that order 6
		' uses for its foundation plots.
		If Global_Storage.WorkOrderNumber = 3 Then
			If Block7_ConstructionStage = 0 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block7_ConstructionStage = 1 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
			ElseIf Block7_ConstructionStage = 2 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			If Block23_ConstructionStage = 0 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block23_ConstructionStage = 1 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block23_ConstructionStage = 2 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 6 Then
			' Block25 is also read by pb_Block_55 under order 4 and pb_Block_57 under order 5.
			' Here, under order 6, it follows Backhoe, Mixer, Level, so stage 2 shows
			' Use_Level.png.
			If Block25_ConstructionStage = 0 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block25_ConstructionStage = 1 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
			ElseIf Block25_ConstructionStage = 2 Then
				Me.pb_Block_53.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_54. Order 1 reads Block3 with two steps, order 4 reads Block24 with
	''' the order-4 steps, and order 6 reads Block31 with Backhoe, Mixer, Level.
	''' </summary>
	Private Sub pb_Block_54_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_54.MouseEnter
		If Global_Storage.WorkOrderNumber = 1 Then
			If Block3_ConstructionStage = 0 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block3_ConstructionStage = 1 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			If Block24_ConstructionStage = 0 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block24_ConstructionStage = 1 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block24_ConstructionStage = 2 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 6 Then
			' Block31 is shared with pb_Block_61, which reads it under order 4 with DumpTruck as
			' step 1 instead of Mixer, so stage 1 shows a different tool on each plot.
			If Block31_ConstructionStage = 0 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block31_ConstructionStage = 1 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
			ElseIf Block31_ConstructionStage = 2 Then
				Me.pb_Block_54.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_55. Order 4 reads Block25_ConstructionStage with three steps, and
	''' order 6 reads Block10_ConstructionStage with only Backhoe then Landscaping.
	''' </summary>
	Private Sub pb_Block_55_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_55.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block25_ConstructionStage = 0 Then
				Me.pb_Block_55.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block25_ConstructionStage = 1 Then
				Me.pb_Block_55.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block25_ConstructionStage = 2 Then
				Me.pb_Block_55.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 6 Then
			If Block10_ConstructionStage = 0 Then
				Me.pb_Block_55.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block10_ConstructionStage = 1 Then
				Me.pb_Block_55.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_56, used only in order 4, where it reads Block26_ConstructionStage
	''' through Backhoe, DumpTruck and Level.
	''' </summary>
	Private Sub pb_Block_56_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_56.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block26_ConstructionStage = 0 Then
				Me.pb_Block_56.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block26_ConstructionStage = 1 Then
				Me.pb_Block_56.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block26_ConstructionStage = 2 Then
				Me.pb_Block_56.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_57. Order 2 reads Block4 through four steps ending in Tractor, order
	''' 4 reads Block27, and order 5 reads Block25 through Tractor then Landscaping.
	''' </summary>
	Private Sub pb_Block_57_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_57.MouseEnter
		If Global_Storage.WorkOrderNumber = 2 Then
			If Block4_ConstructionStage = 0 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block4_ConstructionStage = 1 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
			ElseIf Block4_ConstructionStage = 2 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			ElseIf Block4_ConstructionStage = 3 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			' Block27 is read only here and only under order 4, following the fixed plot-minus-30
			' numbering.
			If Block27_ConstructionStage = 0 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block27_ConstructionStage = 1 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block27_ConstructionStage = 2 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 5 Then
			' Under order 5 the Tractor comes first. With Block25_ConstructionStage = 0 the plot
			' shows Use_Tractor.png, and with 1 it shows Use_Landscaping.png.
			If Block25_ConstructionStage = 0 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
			ElseIf Block25_ConstructionStage = 1 Then
				Me.pb_Block_57.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_58. Order 1 reads Block4, order 2 reads Block5 and order 4 reads
	''' Block28.
	''' </summary>
	Private Sub pb_Block_58_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_58.MouseEnter
		If Global_Storage.WorkOrderNumber = 1 Then
			' Block4 also drives pb_Block_57 in order 2 with a four-step list, but here in order 1
			' only stages 0 and 1 show a hint, so a value of 2 or 3 leaves this plot's image
			' unchanged.
			If Block4_ConstructionStage = 0 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block4_ConstructionStage = 1 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 2 Then
			' Order 2 runs Block5 through Backhoe, Cement, Level and Tractor, stages 0 to 3.
			If Block5_ConstructionStage = 0 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block5_ConstructionStage = 1 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
			ElseIf Block5_ConstructionStage = 2 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			ElseIf Block5_ConstructionStage = 3 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			If Block28_ConstructionStage = 0 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block28_ConstructionStage = 1 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block28_ConstructionStage = 2 Then
				Me.pb_Block_58.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_59. Order 2 reads Block6 with the four-step Backhoe, Cement, Level,
	''' Tractor list, and order 4 reads Block29.
	''' </summary>
	Private Sub pb_Block_59_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_59.MouseEnter
		If Global_Storage.WorkOrderNumber = 2 Then
			If Block6_ConstructionStage = 0 Then
				Me.pb_Block_59.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block6_ConstructionStage = 1 Then
				Me.pb_Block_59.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
			ElseIf Block6_ConstructionStage = 2 Then
				Me.pb_Block_59.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			ElseIf Block6_ConstructionStage = 3 Then
				Me.pb_Block_59.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			If Block29_ConstructionStage = 0 Then
				Me.pb_Block_59.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block29_ConstructionStage = 1 Then
				Me.pb_Block_59.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block29_ConstructionStage = 2 Then
				Me.pb_Block_59.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_60, used only in order 4, where it reads Block30_ConstructionStage;
	''' only stages 0 to 2 show a hint here.
	''' </summary>
	Private Sub pb_Block_60_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_60.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block30_ConstructionStage = 0 Then
				Me.pb_Block_60.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block30_ConstructionStage = 1 Then
				Me.pb_Block_60.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block30_ConstructionStage = 2 Then
				Me.pb_Block_60.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_61, used only in order 4, where it reads Block31_ConstructionStage
	''' with DumpTruck at stage 1.
	''' </summary>
	Private Sub pb_Block_61_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_61.MouseEnter
		If Global_Storage.WorkOrderNumber = 4 Then
			If Block31_ConstructionStage = 0 Then
				Me.pb_Block_61.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block31_ConstructionStage = 1 Then
				Me.pb_Block_61.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block31_ConstructionStage = 2 Then
				Me.pb_Block_61.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_62. Order 3 reads Block3 with Backhoe then Landscaping, order 4
	''' reads Block32, and order 5 reads Block26 with Tractor then Landscaping.
	''' </summary>
	Private Sub pb_Block_62_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_62.MouseEnter
		If Global_Storage.WorkOrderNumber = 3 Then
			If Block3_ConstructionStage = 0 Then
				Me.pb_Block_62.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block3_ConstructionStage = 1 Then
				Me.pb_Block_62.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			If Block32_ConstructionStage = 0 Then
				Me.pb_Block_62.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block32_ConstructionStage = 1 Then
				Me.pb_Block_62.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block32_ConstructionStage = 2 Then
				Me.pb_Block_62.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 5 Then
			' Block26 is pb_Block_56's order-4 counter too. Here, under order 5, only stages 0 and
			' 1 show a hint.
			If Block26_ConstructionStage = 0 Then
				Me.pb_Block_62.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
			ElseIf Block26_ConstructionStage = 1 Then
				Me.pb_Block_62.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		End If
	End Sub

	''' <summary>
	''' Hover hint for pb_Block_63, the plot with the longest lists. Order 3 reads Block30 through
	''' six steps, order 4 reads Block33 through three, and order 5 reads Block6 through six.
	''' </summary>
	Private Sub pb_Block_63_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_63.MouseEnter
		If Global_Storage.WorkOrderNumber = 3 Then
			' Order 3 gives Block30 six stages: Tape_Measure, Backhoe, Cement, Level, Landscaping,
			' PaintBrush. Stage 5 shows Use_PaintBrush.png, and Block30 is also the order-4
			' counter for pb_Block_60.
			If Block30_ConstructionStage = 0 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
			ElseIf Block30_ConstructionStage = 1 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block30_ConstructionStage = 2 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
			ElseIf Block30_ConstructionStage = 3 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			ElseIf Block30_ConstructionStage = 4 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			ElseIf Block30_ConstructionStage = 5 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 4 Then
			' Block33 is read only here, under order 4, following the plot-minus-30 numbering.
			If Block33_ConstructionStage = 0 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
			ElseIf Block33_ConstructionStage = 1 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
			ElseIf Block33_ConstructionStage = 2 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			End If
		ElseIf Global_Storage.WorkOrderNumber = 5 Then
			' Order 5 follows Block6 through the same six-step list as pb_Block_47, ending in
			' Landscaping rather than PaintBrush as in order 3. Block6 is also pb_Block_59's
			' counter in order 2.
			If Block6_ConstructionStage = 0 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
			ElseIf Block6_ConstructionStage = 1 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
			ElseIf Block6_ConstructionStage = 2 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
			ElseIf Block6_ConstructionStage = 3 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
			ElseIf Block6_ConstructionStage = 4 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
			ElseIf Block6_ConstructionStage = 5 Then
				Me.pb_Block_63.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
			End If
		End If
	End Sub

End Class
