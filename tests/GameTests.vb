Imports Xunit

' Mono's Windows Forms crashed the test host when two classes built forms on two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test for each job of the game, played on the real Form1 as a player does: check a choice,
''' click the button.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Each test gets a shown form because PerformClick does nothing on a button that cannot be
    ''' selected, and a button on a hidden form cannot be selected; callers wrap the form in Using
    ''' so it is disposed.
    ''' </summary>
    Friend Shared Function NewGame() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Array order fixes the numbering that Play uses, so index 0 is choice 1 and index 2 is choice
    ''' 3.
    ''' </summary>
    Friend Shared Function Choices(form As Form1) As RadioButton()
        Return {form.RadioButton1, form.RadioButton2, form.RadioButton3}
    End Function

    ''' <summary>Checks choice 1, 2 or 3 and clicks "Faites votre choix".</summary>
    Friend Shared Sub Play(form As Form1, choice As Integer)
        ' Choice 1 to 3 maps to index 0 to 2, so a choice of 0 or 4 throws
        ' IndexOutOfRangeException before any click happens.
        Choices(form)(choice - 1).Checked = True
        form.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsTheTitleTheButtonAndTheCardBacks()
        Using form = NewGame()
            Assert.Equal("Histoire de Tarot", form.Text)
            Assert.Equal("Démarrer la partie", form.Button1.Text)
            Assert.Equal("", form.Label1.Text)
            For Each card In {form.PictureBox1, form.PictureBox2, form.PictureBox3, form.PictureBox4}
                Assert.NotNull(card.BackgroundImage)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FirstClickLaysOutTheOpeningScene()
        Using form = NewGame()
            form.Button1.PerformClick()
            Assert.StartsWith("Un vieillard mystérieux", form.Label1.Text)
            Assert.All(Choices(form), Sub(choice) Assert.NotEqual("", choice.Text))
            Assert.Equal("Faites votre choix", form.Button1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoicesLeadFromSceneToScene()
        Using form = NewGame()
            form.Button1.PerformClick()
            Dim opening = form.Label1.Text
            ' A second click with no choice checked must leave the opening scene as it was.
            form.Button1.PerformClick()
            Assert.Equal(opening, form.Label1.Text)
            Play(form, 1)
            Assert.Contains("rivière silencieuse", form.Label1.Text)
            Play(form, 2)
            Assert.Contains("La carte des Amoureux", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DefeatOffersToPlayAgain()
        Using form = NewGame()
            form.Button1.PerformClick()
            ' At the opening, choice 2 leads straight to a defeat, so one move is enough to reach
            ' the replay state.
            Play(form, 2)
            Assert.Contains("au fond du ravin", form.Label1.Text)
            Assert.All(Choices(form), Sub(choice) Assert.Equal("", choice.Text))
            Assert.All(Choices(form), Sub(choice) Assert.False(choice.Enabled))
            Assert.Equal("Rejouer", form.Button1.Text)
            ' Replaying must restore the opening and re-enable the choices that the defeat cleared
            ' and disabled.
            form.Button1.PerformClick()
            Assert.StartsWith("Un vieillard mystérieux", form.Label1.Text)
            Assert.All(Choices(form), Sub(choice) Assert.True(choice.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub VictoryClosesTheGame()
        Using form = NewGame()
            form.Button1.PerformClick()
            ' The route 3, 1, 1, 1 from the opening is one that ends in victory.
            For Each choice In {3, 1, 1, 1}
                Play(form, choice)
            Next
            Assert.Contains("Trésor du Dix de Denier", form.Label1.Text)
            Assert.All(Choices(form), Sub(choice) Assert.Equal("", choice.Text))
            Assert.Equal("Fermer le jeu", form.Button1.Text)
            form.Button1.PerformClick()
            ' The closing click disposes the form, and the Dispose call at End Using then runs on
            ' a form that is already disposed.
            Assert.True(form.IsDisposed)
        End Using
    End Sub

End Class
