''' <summary>
''' Shows the game's credits one entry at a time in two read-only text boxes, cycling through nine
''' entries. Load sets the images, then calls CreditsList so the first entry is visible before any
''' click. Each Next click calls CreditsList again, and the Showcredit counter carries the position
''' between calls. The back button shows Main_Menu_Form and closes this form.
''' </summary>
Public Class Credits_Form
    ''' <summary>
    ''' Number of the entry the next CreditsList call will show, always 1 to 9; each new instance
    ''' starts at 1.
    ''' </summary>
    Dim Showcredit As Integer = 1


    Private Sub Credits_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DisposeReplacedImages(Me)
        ' Paths are relative, so they resolve against the current working directory, not the
        ' executable's folder.
        pb_Credits.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Credits.png")
        btn_Main_Menu.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Back_To_Main_Menu.png")
        btn_Next.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Next_Button.png")
        pb_Credit_Box.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Enter_Code_Box.png")
        ' Shows entry 1 and moves the counter to 2, so the first Next click shows entry 2.
        CreditsList()

    End Sub

    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Main_Menu_Form.Show()
        Me.Close()
    End Sub

    Private Sub btn_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Next.Click
        CreditsList()

    End Sub

    ''' <summary>
    ''' Fills both boxes for the entry Showcredit names, then advances it; entry 9 resets it to 1,
    ''' so the tenth call shows entry 1 again.
    ''' </summary>
    Public Sub CreditsList()
        Select Case (Showcredit)

            Case 1
                tb_Title.Text = "Created by"
                tb_CreditPerson.Text = "Prinolor Allazo"
                Showcredit = Showcredit + 1
            Case 2
                tb_Title.Text = "Programing by"
                tb_CreditPerson.Text = "Prinolor Allazo"
                Showcredit = Showcredit + 1
            Case 3
                tb_Title.Text = "Art by"
                tb_CreditPerson.Text = "Prinolor Allazo, OpenGameArt.org, Clker.com"
                Showcredit = Showcredit + 1
            Case 4
                tb_Title.Text = "Sound FX by"
                tb_CreditPerson.Text = "FreeSound.org"
                Showcredit = Showcredit + 1
            Case 5
                tb_Title.Text = "Copyright by"
                tb_CreditPerson.Text = "ALTETRO Software 2012"
                Showcredit = Showcredit + 1
            Case 6
                tb_Title.Text = "Level Designer by"
                tb_CreditPerson.Text = "Prinolor Allazo"
                Showcredit = Showcredit + 1
            Case 7
                tb_Title.Text = "GUI Designer by"
                tb_CreditPerson.Text = "Prinolor Allazo"
                Showcredit = Showcredit + 1
            Case 8
                tb_Title.Text = "Marketing by"
                tb_CreditPerson.Text = "Prinolor Allazo"
                Showcredit = Showcredit + 1
            Case 9
                tb_Title.Text = "Sales by"
                tb_CreditPerson.Text = "ALTETRO Software, BMT Micro, Pay Pal"
                ' A new last entry must take over this reset, or the counter would pass the last
                ' case and later calls would change nothing.
                Showcredit = 1
        End Select

    End Sub
End Class
