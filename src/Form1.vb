''' <summary>
''' Main form. Its only behaviour is filling the five result labels from fixed word lists each time
''' Button1 is clicked.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Enter reaches this handler too, because Button1 has the lowest TabIndex and is the only
    ''' control that can take focus. Each call redraws all five fields, so earlier results are
    ''' always replaced.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These are declared without a type, so each is an Object holding Nothing until one of the
        ' If branches below assigns it.
        Dim thing1
        Dim thing2
        Dim thing3
        Dim thing4
        Dim thing5
        Dim thing6
        ' One generator serves every draw in this call. The parameterless constructor seeds it
        ' from the system clock.
        Dim RandomNumber As New Random()
        Dim number As Integer
        Dim number2 As Integer
        Dim number3 As Integer
        Dim number4 As Integer
        ' Next(n) returns 0 to n - 1, so the bound must equal the number of If branches that
        ' follow: here 12 entries, 0 to 11. A larger bound would leave thing6 as Nothing and the
        ' label blank on some clicks. A smaller one makes the last entries unreachable.
        number = RandomNumber.Next(12)
        If number = 0 Then
            thing6 = "Yellow Jogger"
        End If
        If number = 1 Then
            thing6 = "Judge"
        End If
        If number = 2 Then
            thing6 = "Burglar"
        End If
        If number = 3 Then
            thing6 = "Pirate"
        End If
        If number = 4 Then
            thing6 = "Swashbuckler"
        End If
        If number = 5 Then
            thing6 = "Giraffe"
        End If
        If number = 6 Then
            thing6 = "Alladin"
        End If
        If number = 7 Then
            thing6 = "Al the Alien"
        End If
        If number = 8 Then
            thing6 = "Street Puncher"
        End If
        If number = 9 Then
            thing6 = "Black Runner"
        End If
        If number = 10 Then
            thing6 = "Referee"
        End If
        If number = 11 Then
            thing6 = "Gorilla"
        End If
        protagonist.text = thing6
        ' 11 antagonists, numbered 0 to 10.
        number2 = RandomNumber.Next(11)
        If number2 = 0 Then
            thing1 = "Yellow Jogger"
        End If
        If number2 = 1 Then
            thing1 = "Judge"
        End If
        If number2 = 2 Then
            thing1 = "Kangaroo"
        End If
        If number2 = 3 Then
            thing1 = "Penguin"
        End If
        If number2 = 4 Then
            thing1 = "Robbiebot"
        End If
        If number2 = 5 Then
            thing1 = "Valet"
        End If
        If number2 = 6 Then
            thing1 = "A Dinosaur"
        End If
        If number2 = 7 Then
            thing1 = "Evil Face"
        End If
        If number2 = 8 Then
            thing1 = "Normal Guy"
        End If
        If number2 = 9 Then
            thing1 = "Kung Fu Guy"
        End If
        If number2 = 10 Then
            thing1 = "Dracula"
        End If
        antagonist.text = thing1
        ' 13 settings, numbered 0 to 12.
        number3 = RandomNumber.Next(13)
        If number3 = 0 Then
            thing3 = "On the Moon"
        End If
        If number3 = 1 Then
            thing3 = "In the Sewers"
        End If
        If number3 = 2 Then
            thing3 = "On a pirate ship"
        End If
        If number3 = 3 Then
            thing3 = "In a house"
        End If
        If number3 = 4 Then
            thing3 = "At London"
        End If
        If number3 = 5 Then
            thing3 = "In the sea"
        End If
        If number3 = 6 Then
            thing3 = "At a pillow factory"
        End If
        If number3 = 7 Then
            thing3 = "On a Dog's back"
        End If
        If number3 = 8 Then
            thing3 = "On space"
        End If
        If number3 = 9 Then
            thing3 = "At Disneyworld"
        End If
        If number3 = 10 Then
            thing3 = "Lost City"
        End If
        If number3 = 11 Then
            thing3 = "In a pyramid"
        End If
        If number3 = 12 Then
            thing3 = "In Hell"
        End If
        local.Text = thing3

        ' 12 attack methods, numbered 0 to 11.
        number4 = RandomNumber.Next(12)
        If number4 = 0 Then
            thing2 = "with your imagination"
        End If
        If number4 = 1 Then
            thing2 = "shooting bees"
        End If
        If number4 = 2 Then
            thing2 = "with a sword"
        End If
        If number4 = 3 Then
            thing2 = "you're defenseless"
        End If
        If number4 = 4 Then
            thing2 = "shaolin kung-fu"
        End If
        If number4 = 5 Then
            thing2 = "with the power of words"
        End If
        If number4 = 6 Then
            thing2 = "with your voice"
        End If
        If number4 = 7 Then
            thing2 = "with a hammer"
        End If
        If number4 = 8 Then
            thing2 = "shooting fire"
        End If
        If number4 = 9 Then
            thing2 = "destroy yourself"
        End If
        If number4 = 10 Then
            thing2 = "with the power of music"
        End If
        If number4 = 11 Then
            thing2 = "stomping the enemies"
        End If
        attack.Text = thing2

        Dim number11 As Integer
        Dim number12 As Integer
        ' 15 verbs, numbered 0 to 14.
        number11 = RandomNumber.Next(15)
        ' 16 + 1 gives 17 targets, numbered 0 to 16. The verb and target are drawn separately, so
        ' any of 15 × 17 = 255 pairings can appear.
        number12 = RandomNumber.Next(16 + 1)
        If number11 = 0 Then
            thing5 = "protect"
        End If
        If number11 = 1 Then
            thing5 = "destroy"
        End If
        If number11 = 2 Then
            thing5 = "gather all"
        End If
        If number11 = 3 Then
            thing5 = "repair"
        End If
        If number11 = 4 Then
            thing5 = "kill"
        End If
        If number11 = 5 Then
            thing5 = "steal all"
        End If
        If number11 = 6 Then
            thing5 = "stop"
        End If
        If number11 = 7 Then
            thing5 = "clean all"
        End If
        If number11 = 8 Then
            thing5 = "make friends with"
        End If
        If number11 = 9 Then
            thing5 = "burn"
        End If
        If number11 = 10 Then
            thing5 = "arrest"
        End If
        If number11 = 11 Then
            thing5 = "punish"
        End If
        If number11 = 12 Then
            thing5 = "humiliate"
        End If
        If number11 = 13 Then
            thing5 = "listen to"
        End If
        If number11 = 14 Then
            thing5 = "eat all"
        End If
        If number12 = 0 Then
            thing4 = "sharks"
        End If
        If number12 = 1 Then
            thing4 = "world"
        End If
        If number12 = 2 Then
            thing4 = "presidents"
        End If
        If number12 = 3 Then
            thing4 = "cars"
        End If
        If number12 = 4 Then
            thing4 = "spaceships"
        End If
        If number12 = 5 Then
            thing4 = "sand"
        End If
        If number12 = 6 Then
            thing4 = "trees"
        End If
        If number12 = 7 Then
            thing4 = "ice cream men"
        End If
        If number12 = 8 Then
            thing4 = "communists"
        End If
        If number12 = 9 Then
            thing4 = "nazis"
        End If
        If number12 = 10 Then
            thing4 = "penguins"
        End If
        If number12 = 11 Then
            thing4 = "rappers"
        End If
        If number12 = 12 Then
            thing4 = "Who"
        End If
        If number12 = 13 Then
            thing4 = "Moon"
        End If
        If number12 = 14 Then
            thing4 = "stars"
        End If
        If number12 = 15 Then
            thing4 = "horses"
        End If
        If number12 = 16 Then
            thing4 = "food"
        End If

        ' For example, number11 = 1 and number12 = 13 give "destroy the Moon".
        mission.Text = thing5 & " the " & thing4
    End Sub
 
End Class
