Imports Xunit

''' <summary>
''' Walks the whole story: every choice at every scene, each route replayed on a new form. No two
''' choices of a scene may read the same. Each defeat must lay the opening out again, with its
''' choices enabled.
''' </summary>
Public Class StoryTests

    Private victories As Integer
    Private defeats As Integer

    <Fact>
    Public Sub EveryRouteEndsInVictoryOrDefeat()
        Walk({})
        Assert.Equal(36, victories)
        Assert.Equal(3, defeats)
    End Sub

    Private Sub Walk(route As Integer())
        Assert.True(route.Length < 5, "Route " & String.Join(" ", route) & " never ends.")
        For choice = 1 To 3
            Dim taken = route.Concat({choice}).ToArray()
            Using form = GameTests.NewGame()
                form.Button1.PerformClick()
                For Each earlier In route
                    GameTests.Play(form, earlier)
                Next
                Dim scene = form.Label1.Text
                Dim texts = GameTests.Choices(form).Select(Function(button) button.Text)
                Assert.True(texts.Distinct().Count() = 3, "Route " & String.Join(" ", route) & " shows two choices with the same text.")
                GameTests.Play(form, choice)
                Assert.True(scene <> form.Label1.Text, "Route " & String.Join(" ", taken) & " leaves the scene unchanged.")
                Select Case form.Button1.Text
                    Case "Fermer le jeu"
                        victories += 1
                    Case "Rejouer"
                        defeats += 1
                        form.Button1.PerformClick()
                        Assert.StartsWith("Un vieillard mystérieux", form.Label1.Text)
                        Assert.All(GameTests.Choices(form), Sub(again) Assert.True(again.Enabled))
                    Case Else
                        Walk(taken)
                End Select
            End Using
        Next
    End Sub

End Class
