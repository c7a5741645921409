''' <summary>
''' The generate job: Button1 on Form1 fills the five result labels from the word lists.
''' </summary>
Public Class GenerateTest

    <Fact>
    Public Sub EveryClickFillsAllFiveFieldsAndEveryEntryTurnsUp()
        Using form As New Form1()
            form.Show()
            Dim button As Button = form.Controls("Button1")
            Dim names = {"protagonist", "antagonist", "local", "attack"}
            Dim seen = names.ToDictionary(Function(name) name, Function(name) New HashSet(Of String)())
            Dim verbs As New HashSet(Of String)()
            Dim targets As New HashSet(Of String)()
            ' Two thousand clicks make it very likely that every entry is drawn at least once, so
            ' the distinct-value counts below can reach their full size.
            For click = 1 To 2000
                button.PerformClick()
                For Each name In names
                    Dim text = form.Controls(name).Text
                    Assert.False(String.IsNullOrEmpty(text), name & " was left blank")
                    seen(name).Add(text)
                Next
                ' The mission text must contain " the " exactly once, splitting into a verb and a
                ' target that are both non-empty; a second occurrence would give three parts and
                ' fail.
                Dim parts = form.Controls("mission").Text.Split({" the "}, StringSplitOptions.None)
                Assert.Equal(2, parts.Length)
                Assert.NotEmpty(parts(0))
                Assert.NotEmpty(parts(1))
                verbs.Add(parts(0))
                targets.Add(parts(1))
            Next
            ' Each label must show exactly this many distinct values across all clicks, so a
            ' missing or extra entry fails.
            Assert.Equal(12, seen("protagonist").Count)
            Assert.Equal(11, seen("antagonist").Count)
            Assert.Equal(13, seen("local").Count)
            Assert.Equal(12, seen("attack").Count)
            Assert.Equal(15, verbs.Count)
            Assert.Equal(17, targets.Count)
        End Using
    End Sub

End Class
