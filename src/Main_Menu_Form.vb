''' <summary>
''' Shows the game's main menu: on load it starts looping music and loads the six picture-box
''' buttons' faces from image files under a relative Images folder. Each Click plays a cheer, which
''' replaces the music because only one sound plays at a time. It then either builds the matching
''' screen with this form's shared Global_Storage and closes the menu, or opens the website and
''' stays open. MouseEnter and MouseLeave pairs show and hide two cone pictures beside the hovered
''' button.
''' </summary>
Public Class Main_Menu_Form
    ''' <summary>
    ''' Created once with the form; every screen built below is passed this same reference.
    ''' </summary>
    Dim Global_Storage As New Global_Storage
    Dim frmWork_Order_Map As Work_Order_Map 'New Game
    Dim frmEnter_Code_Form As Enter_Code_Form
    Dim frmSandbox As Sandbox_Form 'Sandbox Availabe from begining of game just to test stuff out
    Dim frmFun_Facts As Fun_Facts_Form

    Private Sub Main_Menu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DisposeReplacedImages(Me)
        ' BackgroundLoop repeats the resource until another Play or Stop call, so any Click
        ' handler's cheer ends it.
        My.Computer.Audio.Play(My.Resources.Main_Menu, AudioPlayMode.BackgroundLoop)
        ' These paths are relative, so they resolve against the process's current directory. If a
        ' file is missing, Image.FromFile throws and the handler stops at that line, leaving the
        ' later buttons without faces.
        btn_New_Game.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/New_Game_Button.png")
        btn_Enter_Password.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Enter_Password_Button.png")
        btn_Sandbox.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Sandbox_Button.png")
        btn_Fun_Facts.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Fun_Facts_Button.png")
        btn_Visit_Website.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Visit_Website_Button.png")
        btn_Credits.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Credits_Button.png")
    End Sub

    Private Sub btn_New_Game_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_New_Game.Click
        My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
        ' Only New Game sets this flag. It is set before the map is constructed so the value is
        ' already in the storage when the constructor receives it; Enter Password and Sandbox
        ' leave the flag as it is.
        Global_Storage.NewGame = True
        frmWork_Order_Map = New Work_Order_Map(Global_Storage)
        Me.Close()
    End Sub
    Private Sub btn_Enter_Password_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Enter_Password.Click
        My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
        frmEnter_Code_Form = New Enter_Code_Form(Global_Storage)
        Me.Close()
    End Sub
    Private Sub btn_Sandbox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Sandbox.Click
        My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
        frmSandbox = New Sandbox_Form(Global_Storage)
        Me.Close()
    End Sub
    Private Sub btn_Fun_Facts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Fun_Facts.Click
        My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
        frmFun_Facts = New Fun_Facts_Form(Global_Storage)
        Me.Close()
    End Sub
    Private Sub btn_Visit_Website_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Visit_Website.Click
        My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
        ' Unlike the other choices, this one does not close the menu; Process.Start passes the
        ' address to the system's default handler.
        System.Diagnostics.Process.Start("http://www.uokgames.com")
    End Sub
    Private Sub btn_Credits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Credits.Click
        My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
        ' Credits is reached through the form's default instance and shown explicitly, and unlike
        ' the other screens it is not handed Global_Storage.
        Credits_Form.Show()
        Me.Close()
    End Sub


    Private Sub btn_New_Game_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_New_Game.MouseEnter
        ' pb_Cone1 sits at x 209 and pb_Cone1_1 at x 745, inside either end of the 629-wide button
        ' that starts at x 195. Both are 64 high at y 86, centred on the button at y 66 with
        ' height 104: 66 + (104 - 64) / 2 = 86. The other five rows repeat this layout.
        pb_Cone1.Visible = True
        pb_Cone1_1.Visible = True
        ' The image is loaded again on every entry because the matching MouseLeave sets it back to
        ' Nothing.
        pb_Cone1.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        pb_Cone1_1.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
    End Sub
    Private Sub btn_Enter_Password_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Enter_Password.MouseEnter
        pb_Cone2.Visible = True
        pb_Cone2_2.Visible = True
        pb_Cone2.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        pb_Cone2_2.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
    End Sub
    Private Sub btn_Sandbox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Sandbox.MouseEnter
        pb_Cone3.Visible = True
        pb_Cone3_3.Visible = True
        pb_Cone3.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        pb_Cone3_3.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
    End Sub
    Private Sub btn_Fun_Facts_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Fun_Facts.MouseEnter
        pb_Cone4.Visible = True
        pb_Cone4_4.Visible = True
        pb_Cone4.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        pb_Cone4_4.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
    End Sub
    Private Sub btn_Visit_Website_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Visit_Website.MouseEnter
        pb_Cone5.Visible = True
        pb_Cone5_5.Visible = True
        pb_Cone5.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        pb_Cone5_5.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
    End Sub
    Private Sub btn_Credits_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Credits.MouseEnter
        pb_Cone6.Visible = True
        pb_Cone6_6.Visible = True
        pb_Cone6.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
        pb_Cone6_6.BackgroundImage = Image.FromFile("Images/Buttons/Main_Buttons/Traffic_Cone.png")
    End Sub

    Private Sub btn_New_Game_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_New_Game.MouseLeave
        ' Hides both cones and drops their images, so each pair is always shown or hidden
        ' together.
        pb_Cone1.Visible = False
        pb_Cone1_1.Visible = False
        pb_Cone1.BackgroundImage = Nothing
        pb_Cone1_1.BackgroundImage = Nothing
    End Sub
    Private Sub btn_Enter_Password_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Enter_Password.MouseLeave
        pb_Cone2.Visible = False
        pb_Cone2_2.Visible = False
        pb_Cone2.BackgroundImage = Nothing
        pb_Cone2_2.BackgroundImage = Nothing
    End Sub
    Private Sub btn_Sandbox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Sandbox.MouseLeave
        pb_Cone3.Visible = False
        pb_Cone3_3.Visible = False
        pb_Cone3.BackgroundImage = Nothing
        pb_Cone3_3.BackgroundImage = Nothing
    End Sub
    Private Sub btn_Fun_Facts_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Fun_Facts.MouseLeave
        pb_Cone4.Visible = False
        pb_Cone4_4.Visible = False
        pb_Cone4.BackgroundImage = Nothing
        pb_Cone4_4.BackgroundImage = Nothing
    End Sub
    Private Sub btn_Visit_Website_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Visit_Website.MouseLeave
        pb_Cone5.Visible = False
        pb_Cone5_5.Visible = False
        pb_Cone5.BackgroundImage = Nothing
        pb_Cone5_5.BackgroundImage = Nothing
    End Sub
    Private Sub btn_Credits_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Credits.MouseLeave
        ' Same pattern for the Credits row, whose cones sit at y 638.
        pb_Cone6.Visible = False
        pb_Cone6_6.Visible = False
        pb_Cone6.BackgroundImage = Nothing
        pb_Cone6_6.BackgroundImage = Nothing
    End Sub






End Class
