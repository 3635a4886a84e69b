Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Field initializers run before the constructor body, so this instance exists only until the
    ''' constructor replaces it with the argument. Every later read or write of NewGame and
    ''' WorkOrderNumber in this form goes through the object the constructor stored.
    ''' </summary>
    Dim Global_Storage As New Global_Storage

    ''' <summary>
    ''' The Load handler reads NewGame and WorkOrderNumber from the object stored here. It may also
    ''' set WorkOrderNumber to 1 and NewGame to False on that same object.
    ''' </summary>
    Public Sub New(ByRef argGlobal_Storage As Global_Storage)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Global_Storage = argGlobal_Storage

        ' Showing the form inside the constructor raises the Load event before Show returns, so
        ' Work_Order_Map_Load runs during construction. The Global_Storage assignment above must
        ' stay ahead of this call, or Load would read the field's initial instance instead of the
        ' argument.
        Show()

    End Sub

    ''' <summary>
    ''' Load runs once per form instance, so each new Work_Order_Map picks its layout from
    ''' WorkOrderNumber as it stands when the form is shown. The steps run in a fixed order: reset
    ''' check, equipment label, tile painting with the order label, button and countdown refresh,
    ''' then the timer.
    ''' </summary>
    Private Sub Work_Order_Map_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DisposeReplacedImages(Me)
        ' On a new game the order number is forced back to 1 before the layout is chosen. NewGame
        ' is cleared straight away, so a later map built from the same storage keeps whatever
        ' WorkOrderNumber has become instead of resetting again.
        If Global_Storage.NewGame = True Then
            Global_Storage.WorkOrderNumber = 1 'Sets the workorder number to 01
            Global_Storage.NewGame = False
        End If
        ' This is cleared on every load, before any layout is painted, so the label starts empty
        ' whichever order is chosen.
        lbl_Selected_Equipment.Text = "" 'Clears Selected equipment name
        ' For example, with WorkOrderNumber = 2 the second branch calls WorkOrder2 and shows "02".
        ' Only the values 1 through 6 match. Any other value, such as 0 or 7, paints no tiles and
        ' leaves lbl_WorkOrder with its designer text, yet the two refreshes and the timer start
        ' below still run.
        If Global_Storage.WorkOrderNumber = 1 Then 'Checks var to see witch workorder to load
            WorkOrder1()
            ' Each branch sets a fixed two-digit string rather than formatting the number, so a
            ' new order needs both its own branch and its own label text.
            lbl_WorkOrder.Text = "01"
        ElseIf Global_Storage.WorkOrderNumber = 2 Then
            WorkOrder2()
            lbl_WorkOrder.Text = "02"
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            WorkOrder3()
            lbl_WorkOrder.Text = "03"
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            WorkOrder4()
            lbl_WorkOrder.Text = "04"
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            WorkOrder5()
            lbl_WorkOrder.Text = "05"
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            WorkOrder6()
            lbl_WorkOrder.Text = "06"
        End If
        ' Both refreshes run after the tiles and the order label are set, whichever branch was
        ' taken, and before the timer starts.
        UpdateButtonState()
        CountdownUpdate()
        ' The timer starts only after the map, the order label and the countdown are in place.
        WorkDayTimer.Start()

    End Sub

    ''' <summary>
    ''' Paints order 1 by giving every one of the 120 tiles its own background image from a PNG
    ''' under Images/Blocks. Because each tile is assigned, running this after another layout fully
    ''' replaces that layout. A tile left out here or in any other order method would keep its
    ''' designer image or the previous order's image. The layout is grass except forest at 16, 28,
    ''' 35, 94 and 115, road along 61 through 75, and eight construction tiles.
    ''' </summary>
    Sub WorkOrder1()
        'Grass Background
        pb_Block_1.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Image.FromFile reads the file on every call, so each tile gets a separate Image object.
        ' The relative path resolves against the process's current directory. A missing or
        ' unreadable file throws, which stops this method and leaves every later tile in it
        ' unchanged.
        pb_Block_2.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_4.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_5.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_6.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_7.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_10.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_11.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_12.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_13.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_14.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_15.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' This is the first forest tile of order 1; the others are 28, 35, 94 and 115. WorkOrder2
        ' also makes all five of these positions forest.
        pb_Block_16.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_17.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_18.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_19.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_20.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_26.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_27.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_29.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_30.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Construction sites in this order form two groups of four, with tile numbers four apart.
        ' The group 46, 50, 54, 58 comes before the road numbers and the group 76, 80, 84, 88
        ' comes after them.
        pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_49.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_56.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_60.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tiles 61 through 75 are the only road tiles in either layout here: fifteen consecutive
        ' tile numbers that all use Road_1_Block.png.
        pb_Block_61.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_64.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_65.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Road_1_Block.png")
        ' Tile 76 follows the last road tile by number and starts the second construction group,
        ' which mirrors 46 through 58 offset by thirty: 46 + 30 = 76 and 58 + 30 = 88.
        pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tile 94 is forest in both this order and WorkOrder2.
        pb_Block_94.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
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
        pb_Block_112.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_113.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_114.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_115.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_116.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_117.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_118.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_119.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tile 120 ends the layout. Tiles 116 through 120 are all grass in this order; WorkOrder2
        ' differs only at 118, which it makes forest.
        pb_Block_120.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
    End Sub

    ''' <summary>
    ''' Paints order 2 over the same 120 tiles and sets every one, so it fully replaces whatever
    ''' layout was shown before. There is no road in this order. Construction sites form five runs
    ''' by tile number: 42–44, 57–59, 72–75, 87–89 and 102–104, sixteen tiles in all. Forest grows
    ''' from five tiles to ten: 16, 28, 35, 50, 64, 67, 81, 94, 115 and 118.
    ''' </summary>
    Sub WorkOrder2()
        'Grass Background
        pb_Block_1.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' The loading rules from order 1 hold here too: each call loads a fresh Image from a
        ' relative path, and a failed load stops the method at that tile.
        pb_Block_2.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_3.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_4.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_5.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_6.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_7.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_10.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_11.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_12.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_13.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_14.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_15.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_16.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_17.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_18.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_19.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_20.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_26.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_27.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_29.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_30.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' The first construction run starts at 42. Each later run starts fifteen numbers after the
        ' previous one: 42, 57, 72, 87, 102.
        pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tile 46 was construction in order 1 and is grass here. Of order 1's eight construction
        ' tiles, only 58 and 88 stay construction in this order.
        pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_49.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tile 50 changes from construction in order 1 to forest here.
        pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_56.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_60.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tiles 61 through 75 were all road in order 1. Here they become grass, forest at 64 and
        ' 67, and construction at 72 through 75, so this order loads no road image at all.
        pb_Block_61.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_64.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_65.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' This is the only run of four in this order, 72 through 75. The other runs have three
        ' tiles each, so the run lengths sum to 3 + 3 + 4 + 3 + 3 = 16.
        pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_77.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_78.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_79.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_80.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_81.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        ' Tile 88 is construction in both orders, as is 58 in the second run.
        pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_94.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_101.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' The last construction run, 102 through 104, starts fifteen numbers after 87, the start
        ' of the run before it.
        pb_Block_102.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_103.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_104.BackgroundImage = Image.FromFile("Images/Blocks/Construction_Block.png")
        pb_Block_105.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_106.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_107.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_108.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_109.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_110.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_111.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_112.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_113.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_114.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_115.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_116.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        pb_Block_117.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tile 118 is the only forest tile among 116 through 120, and it is forest only in this
        ' order.
        pb_Block_118.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
        pb_Block_119.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
        ' Tile 120 ends this layout on grass, the same as order 1.
        pb_Block_120.BackgroundImage = Image.FromFile("Images/Blocks/Grass_BLock.png")
    End Sub

End Class
