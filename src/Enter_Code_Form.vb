''' <summary>
''' Takes a level code and opens the work-order map at the matching level. The constructor stores
''' the caller's Global_Storage and shows the form. Submit compares the typed text against five
''' codes and writes work-order number 2 to 6 into that storage. It then opens Work_Order_Map with
''' the storage and closes. Text that matches no code does nothing.
''' </summary>
Public Class Enter_Code_Form
    ''' <summary>
    ''' This initial instance is replaced by the constructor's argument before any handler runs.
    ''' </summary>
    Private Global_Storage As New Global_Storage
    Private frmWork_Order_Map As Work_Order_Map

    Public Sub New(ByRef argGlobal_Storage As Global_Storage)

        ' This call is required by the designer.
        InitializeComponent()

        Global_Storage = argGlobal_Storage

        ' Creating the form is enough to display it; Load runs during this Show, so the images are
        ' set before the constructor returns.
        Me.Show()


        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub Enter_Code_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DisposeReplacedImages(Me)
        pb_Enter_Code.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Enter_Code.png")
        btn_Main_Menu.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Back_To_Main_Menu.png")
        btn_Submit.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Submit_Password.png")
        pb_Entry_Box.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Enter_Code_Box.png")
    End Sub

    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Main_Menu_Form.Show()
        Me.Close()
    End Sub

    Private Sub btn_Submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Submit.Click
        ' Matching is exact: each code passes only capitalised as written or all lowercase, so
        ' other casing or extra spaces fall through with no feedback.
        If tb_Password.Text = "Hard Hat" Or tb_Password.Text = "hard hat" Then
            ' The number is set before the map is constructed, because the map is handed this
            ' storage in its constructor.
            Global_Storage.WorkOrderNumber = 2
            frmWork_Order_Map = New Work_Order_Map(Global_Storage)
            Me.Close()
        ElseIf tb_Password.Text = "Building" Or tb_Password.Text = "building" Then
            Global_Storage.WorkOrderNumber = 3
            frmWork_Order_Map = New Work_Order_Map(Global_Storage)
            Me.Close()
        ElseIf tb_Password.Text = "Blue Print" Or tb_Password.Text = "blue print" Then
            Global_Storage.WorkOrderNumber = 4
            frmWork_Order_Map = New Work_Order_Map(Global_Storage)
            Me.Close()
        ElseIf tb_Password.Text = "Masonry" Or tb_Password.Text = "masonry" Then
            Global_Storage.WorkOrderNumber = 5
            frmWork_Order_Map = New Work_Order_Map(Global_Storage)
            Me.Close()
        ElseIf tb_Password.Text = "Union" Or tb_Password.Text = "union" Then
            Global_Storage.WorkOrderNumber = 6
            frmWork_Order_Map = New Work_Order_Map(Global_Storage)
            Me.Close()
        End If
    End Sub
End Class
