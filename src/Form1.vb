''' <summary>
''' Fills five on-form controls with a randomly built game scenario on each click of Button1 by
''' picking one entry from each of six fixed word lists. A single Random instance is made at the
''' start of every click and serves all six draws in a fixed order: protagonist, antagonist,
''' location, attack, verb, then target. Each list is an index draw followed by a chain of If tests
''' that map the index to a string. Four of the strings go straight to their own control. The verb
''' and target are instead joined into one mission line. Every value lives in locals, so nothing
''' carries over from one click to the next.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Every call overwrites all five outputs, so the previous scenario is fully replaced rather
    ''' than extended.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These six holders have no declared type, so they are Object and start as Nothing. Each
        ' one receives a String only when its index matches one of the If tests below.
        Dim antagonistName
        Dim attackMethod
        Dim locationName
        Dim target
        Dim verb
        Dim protagonistName
        ' All six draws come from this one instance in sequence. Inserting a new draw in the
        ' middle changes which number every later draw receives from the same sequence.
        Dim RandomNumber As New Random()
        ' Each index is in the range its Next bound allows, and every list below has exactly that
        ' many entries. As a result, every control always gets a non-empty value.
        Dim protagonistIndex As Integer
        Dim antagonistIndex As Integer
        Dim locationIndex As Integer
        Dim attackIndex As Integer
        ' Next(n) returns 0 to n - 1, so the bound must equal the number of If branches that
        ' follow: here 12 entries, 0 to 11. A larger bound would leave protagonistName as Nothing and the
        ' label blank on some clicks. A smaller one makes the last entries unreachable.
        protagonistIndex = RandomNumber.Next(12)
        ' The tests are separate Ifs rather than ElseIf, so all of them are evaluated on each
        ' click. Because the index holds a single value, exactly one assignment takes effect.
        If protagonistIndex = 0 Then
            protagonistName = "Yellow Jogger"
        End If
        If protagonistIndex = 1 Then
            protagonistName = "Judge"
        End If
        If protagonistIndex = 2 Then
            protagonistName = "Burglar"
        End If
        If protagonistIndex = 3 Then
            protagonistName = "Pirate"
        End If
        If protagonistIndex = 4 Then
            protagonistName = "Swashbuckler"
        End If
        If protagonistIndex = 5 Then
            protagonistName = "Giraffe"
        End If
        If protagonistIndex = 6 Then
            protagonistName = "Alladin"
        End If
        If protagonistIndex = 7 Then
            protagonistName = "Al the Alien"
        End If
        If protagonistIndex = 8 Then
            protagonistName = "Street Puncher"
        End If
        If protagonistIndex = 9 Then
            protagonistName = "Black Runner"
        End If
        If protagonistIndex = 10 Then
            protagonistName = "Referee"
        End If
        If protagonistIndex = 11 Then
            protagonistName = "Gorilla"
        End If
        protagonist.Text = protagonistName
        ' There are 11 antagonists, numbered 0 to 10. Entries 0 and 1 repeat the first two
        ' protagonists, and the two draws are independent. So the same character faces itself in 2
        ' of the 12 × 11 = 132 possible pairings, about 1.5% of clicks.
        antagonistIndex = RandomNumber.Next(11)
        If antagonistIndex = 0 Then
            antagonistName = "Yellow Jogger"
        End If
        If antagonistIndex = 1 Then
            antagonistName = "Judge"
        End If
        If antagonistIndex = 2 Then
            antagonistName = "Kangaroo"
        End If
        If antagonistIndex = 3 Then
            antagonistName = "Penguin"
        End If
        If antagonistIndex = 4 Then
            antagonistName = "Robbiebot"
        End If
        If antagonistIndex = 5 Then
            antagonistName = "Valet"
        End If
        If antagonistIndex = 6 Then
            antagonistName = "A Dinosaur"
        End If
        If antagonistIndex = 7 Then
            antagonistName = "Evil Face"
        End If
        If antagonistIndex = 8 Then
            antagonistName = "Normal Guy"
        End If
        If antagonistIndex = 9 Then
            antagonistName = "Kung Fu Guy"
        End If
        If antagonistIndex = 10 Then
            antagonistName = "Dracula"
        End If
        ' This value is set independently of the protagonist, so nothing here prevents the
        ' duplicate pairing described above.
        antagonist.Text = antagonistName
        ' There are 13 locations, numbered 0 to 12, and the chosen one is written to the control
        ' named local.
        locationIndex = RandomNumber.Next(13)
        If locationIndex = 0 Then
            locationName = "On the Moon"
        End If
        If locationIndex = 1 Then
            locationName = "In the Sewers"
        End If
        If locationIndex = 2 Then
            locationName = "On a pirate ship"
        End If
        If locationIndex = 3 Then
            locationName = "In a house"
        End If
        If locationIndex = 4 Then
            locationName = "At London"
        End If
        If locationIndex = 5 Then
            locationName = "In the sea"
        End If
        If locationIndex = 6 Then
            locationName = "At a pillow factory"
        End If
        If locationIndex = 7 Then
            locationName = "On a Dog's back"
        End If
        If locationIndex = 8 Then
            locationName = "On space"
        End If
        If locationIndex = 9 Then
            locationName = "At Disneyworld"
        End If
        If locationIndex = 10 Then
            locationName = "Lost City"
        End If
        If locationIndex = 11 Then
            locationName = "In a pyramid"
        End If
        If locationIndex = 12 Then
            locationName = "In Hell"
        End If
        local.Text = locationName

        ' There are 12 attack phrases, numbered 0 to 11. They are shown verbatim, so entries such
        ' as "you're defenseless" or "destroy yourself" appear without any joining words.
        attackIndex = RandomNumber.Next(12)
        If attackIndex = 0 Then
            attackMethod = "with your imagination"
        End If
        If attackIndex = 1 Then
            attackMethod = "shooting bees"
        End If
        If attackIndex = 2 Then
            attackMethod = "with a sword"
        End If
        If attackIndex = 3 Then
            attackMethod = "you're defenseless"
        End If
        If attackIndex = 4 Then
            attackMethod = "shaolin kung-fu"
        End If
        If attackIndex = 5 Then
            attackMethod = "with the power of words"
        End If
        If attackIndex = 6 Then
            attackMethod = "with your voice"
        End If
        If attackIndex = 7 Then
            attackMethod = "with a hammer"
        End If
        If attackIndex = 8 Then
            attackMethod = "shooting fire"
        End If
        If attackIndex = 9 Then
            attackMethod = "destroy yourself"
        End If
        If attackIndex = 10 Then
            attackMethod = "with the power of music"
        End If
        If attackIndex = 11 Then
            attackMethod = "stomping the enemies"
        End If
        attack.Text = attackMethod

        ' Across all six draws, a click can produce 12 × 11 × 13 × 12 × 15 × 17 = 5,250,960
        ' distinct outcomes.
        Dim verbIndex As Integer
        Dim targetIndex As Integer
        ' There are 15 verbs, numbered 0 to 14. Both this index and the target index are drawn
        ' before either mapping chain runs, so reordering the two chains does not change which
        ' pair appears.
        verbIndex = RandomNumber.Next(15)
        ' 17 targets, numbered 0 to 16. The verb and target are drawn separately, so
        ' any of 15 × 17 = 255 pairings can appear.
        targetIndex = RandomNumber.Next(17)
        ' Several verbs end in "all", such as "gather all" or "eat all". Joined with " the ", they
        ' read as, for example, "gather all the sharks".
        If verbIndex = 0 Then
            verb = "protect"
        End If
        If verbIndex = 1 Then
            verb = "destroy"
        End If
        If verbIndex = 2 Then
            verb = "gather all"
        End If
        If verbIndex = 3 Then
            verb = "repair"
        End If
        If verbIndex = 4 Then
            verb = "kill"
        End If
        If verbIndex = 5 Then
            verb = "steal all"
        End If
        If verbIndex = 6 Then
            verb = "stop"
        End If
        If verbIndex = 7 Then
            verb = "clean all"
        End If
        If verbIndex = 8 Then
            verb = "make friends with"
        End If
        If verbIndex = 9 Then
            verb = "burn"
        End If
        If verbIndex = 10 Then
            verb = "arrest"
        End If
        If verbIndex = 11 Then
            verb = "punish"
        End If
        If verbIndex = 12 Then
            verb = "humiliate"
        End If
        If verbIndex = 13 Then
            verb = "listen to"
        End If
        If verbIndex = 14 Then
            verb = "eat all"
        End If
        ' Targets 12 and 13 are capitalised as "Who" and "Moon", and that casing passes through
        ' unchanged. For example, verbIndex = 13 with targetIndex = 12 gives "listen to the Who".
        If targetIndex = 0 Then
            target = "sharks"
        End If
        If targetIndex = 1 Then
            target = "world"
        End If
        If targetIndex = 2 Then
            target = "presidents"
        End If
        If targetIndex = 3 Then
            target = "cars"
        End If
        If targetIndex = 4 Then
            target = "spaceships"
        End If
        If targetIndex = 5 Then
            target = "sand"
        End If
        If targetIndex = 6 Then
            target = "trees"
        End If
        If targetIndex = 7 Then
            target = "ice cream men"
        End If
        If targetIndex = 8 Then
            target = "communists"
        End If
        If targetIndex = 9 Then
            target = "nazis"
        End If
        If targetIndex = 10 Then
            target = "penguins"
        End If
        If targetIndex = 11 Then
            target = "rappers"
        End If
        If targetIndex = 12 Then
            target = "Who"
        End If
        If targetIndex = 13 Then
            target = "Moon"
        End If
        If targetIndex = 14 Then
            target = "stars"
        End If
        If targetIndex = 15 Then
            target = "horses"
        End If
        If targetIndex = 16 Then
            target = "food"
        End If

        ' For example, verbIndex = 1 and targetIndex = 13 give "destroy the Moon".
        mission.Text = verb & " the " & target
    End Sub
 
End Class
