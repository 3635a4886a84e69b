''' <summary>
''' Shows the code word and story for the work order number held in the shared storage, then leads
''' either to the work map or back to the main menu.
''' </summary>
Public Class Work_Order_Code_Form

    ''' <summary>
    ''' Replaced in the constructor. CodeUpdater reads WorkOrderNumber from whatever this holds when
    ''' the form loads.
    ''' </summary>
    Private Global_Storage As New Global_Storage
    Dim frmWork_Order_Map As Work_Order_Map
    Dim frmMain_Menu As Main_Menu_Form

    ''' <summary>
    ''' Creates a new window where the instructions are given
    ''' </summary>
    ''' <param name="argGlobal_Storage"></param>
    ''' <remarks></remarks>
    Public Sub New(ByRef argGlobal_Storage As Global_Storage)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.Global_Storage = argGlobal_Storage

        ' Show raises Load, which calls CodeUpdater, so the storage must be assigned above first
        ' or the placeholder's number would be used.
        Me.Show()
    End Sub

    Private Sub Work_Order_Code_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DisposeReplacedImages(Me)

        ' Paths are relative to the working directory. A missing file makes Image.FromFile throw,
        ' and each loaded file stays locked while its image is in use.
        pb_Work_Order.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Work_Order.png")
        pb_Back.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Enter_Code_Box.png")
        pb_Story.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Enter_Code_Box.png")
        btn_Main_Menu.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Back_To_Main_Menu.png")
        pb_Cone_1.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        pb_Cone_2.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        btn_Next.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Next_Button.png")

        CodeUpdater()

    End Sub

    Private Sub btn_Main_Menu_Click(sender As System.Object, e As System.EventArgs) Handles btn_Main_Menu.Click

        ' Uses the default form instance of Main_Menu_Form and shows it before this window closes.
        Main_Menu_Form.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Updates the text box's to display the current work order code and story
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CodeUpdater()

        'To add a new work order code add another elseif statement under this text and change the work order number as well as changing the code and the story

        If Global_Storage.WorkOrderNumber = 2 Then
            ' Only numbers 2 to 6 have text. For example, WorkOrderNumber 4 shows "Blue Print",
            ' while any other value leaves both boxes as they were.
            tb_Code.Text = "Hard Hat"
            tb_Story.Text = "We need to build a parking lot for people to park their cars and visit the fair. Lets get to work!"

        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            tb_Code.Text = "Building"
            tb_Story.Text = "Great job on the parking lot. Now we need to start building the entrance to the fair. Lets get to work!"

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            tb_Code.Text = "Blue Print"
            tb_Story.Text = "Awesome work building the entrance to the fair, I think the town’s people will love it. Now we need to build some attractions."

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            tb_Code.Text = "Masonry"
            tb_Story.Text = "I think the towns people will love the new beach attraction you built. Now we need to build some more attractions. Lets get to work!"

        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            tb_Code.Text = "Union"
            tb_Story.Text = "Great job building the farm houses. Now we need to build is the main attractions and finish the job. Lets get to work!"

        End If

    End Sub

    Private Sub btn_Next_Click(sender As System.Object, e As System.EventArgs) Handles btn_Next.Click

        ' The storage, with its work order number, is passed to the new map, and the reference is
        ' kept in frmWork_Order_Map.
        frmWork_Order_Map = New Work_Order_Map(Global_Storage)
        Me.Close()

    End Sub
End Class
