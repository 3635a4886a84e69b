Public Class Fun_Facts_Form
    ''' <summary>
    ''' Starts as a fresh instance only until the constructor runs. The constructor then points it
    ''' at the caller's object, so screens given that object read and write the same game state.
    ''' </summary>
    Dim Global_Storage As New Global_Storage   'COMMENT: initializing
    ''' <summary>
    ''' Number of the fact FunFactsList will show next, kept between 1 and 7. Starting at 1 means
    ''' the Load event shows fact 1 first.
    ''' </summary>
    Dim Fact As Integer = 1                    'COMMENT: initializing
    ''' <summary>
    ''' Global_Storage is a class, so the field ends up referring to the caller's object itself
    ''' rather than a copy.
    ''' </summary>
    Public Sub New(ByRef argGlobal_Storage As Global_Storage)  'initialize FFF

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Global_Storage = argGlobal_Storage                         'COMMENT: copied information to GS    
        ' Showing the form from its own constructor means creating it is enough to display it. The
        ' first Show raises Load, which fills in the first fact.
        Me.Show()                                                  'COMMENT: show FFF

    End Sub

    Private Sub Fun_Facts_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DisposeReplacedImages(Me)
        ' Image.FromFile resolves these relative paths against the current working directory and
        ' throws if a file is missing, which would stop Load before any fact appears.
        pb_Fun_Facts.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Fun_Facts.png") 'COMMENT: Display PB Fun facts
        btn_Main_Menu.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Back_To_Main_Menu.png") 'COMMENT: Display Main Menu
        btn_Next_Fact.BackgroundImage = Image.FromFile("Images/Buttons/Side_Menus/Next_Fact.png") 'COMMENT: Display next fact

        ' After this call the boxes hold fact 1 and Fact is 2, so the first click shows fact 2.
        FunFactsList()  'run the function that displays facts

    End Sub

    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Main_Menu_Form.Show()   'COMMENT: Click on main menu shows main menu form
        ' Closing a form opened with Show also disposes it, so its Fact position goes with it.
        Me.Close()              'COMMENT: Click on main menu closes FFF
    End Sub

    Private Sub btn_Next_Fact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Next_Fact.Click
        FunFactsList()  'COMMENT: Runs function that displays next Fact  
    End Sub

    ''' <summary>
    ''' Each call writes the text and source for the current Fact, then moves Fact on. For example,
    ''' Fact = 7 shows fact 7 and resets Fact to 1, so the order is 1 to 7 and then 1 again. A Fact
    ''' outside 1 to 7 would match no case and leave the boxes unchanged.
    ''' </summary>
    Sub FunFactsList()  'COMMENT: function which displays the next fact
        Select Case Fact
            Case 1
                tb_Facts.Text = "Fact 1: No building in DC may be taller than 13 floors so that no matter where in the city you are, you can see the monument to our first President, Washington."
                tb_Source.Text = "Source: Associated Builders and Contractors, Inc."
                Fact += 1
            Case 2
                tb_Facts.Text = "Fact 2: Hard Hats were first invented specifically for workers on the Hoover Dam back in 1933."
                tb_Source.Text = "Source: Associated Builders and Contractors, Inc."
                Fact += 1
            Case 3
                tb_Facts.Text = "Fact 3:The Great Pyramid at Giza, Egypt, constructed around 2500 BC, was the tallest building in the world until the Eiffel Tower was erected in 1889."
                tb_Source.Text = "Source: Associated Builders and Contractors, Inc."
                Fact += 1
            Case 4
                tb_Facts.Text = "Fact 4: San Francisco’s Golden Gate Bridge took 25 million man-hours to build."
                tb_Source.Text = "Source:Associated Builders and Contractors, Inc."
                Fact += 1
            Case 5
                tb_Facts.Text = "Fact 5: Built in only 16 months , the Pentagon is only 71ft tall and yet it has 5 floors, 17.5 miles of corridors, 131 stairways, 284 restrooms, 691 drinking fountains, and 7,754 windows."
                tb_Source.Text = "Source: Associated Builders and Contractors, Inc."
                Fact += 1
            Case 6

                tb_Facts.Text = "Fact 6: Bricks are the oldest manufactured building material still in use.  Egyptians used them 7,000 years ago."
                tb_Source.Text = "Source: Associated Builders and Contractors, Inc."
                Fact += 1
            Case 7
                tb_Facts.Text = "Fact 7: Construction is one of the nation’s largest industries with 8.3 million workers."
                tb_Source.Text = "Source: Home Builders Institute."
                ' Wrapping here instead of incrementing keeps Fact from reaching 8, which no case
                ' handles.
                Fact = 1   'go back to first fact
        End Select
    End Sub

    Private Sub tb_Facts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_Facts.TextChanged

    End Sub
End Class
