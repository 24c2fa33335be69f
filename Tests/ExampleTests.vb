Imports Xunit

Public Class ExampleTests

    <Fact>
    Public Sub TheExampleRunsALessonAndSavesTheUsersResult()
        ' A new folder for each run means no users.xml exists, so the form starts a new user.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim lessonsFile As String = IO.Path.Combine(folder, "lessons.xml")
        Dim usersFile As String = IO.Path.Combine(folder, "users.xml")
        IO.File.WriteAllText(lessonsFile, "<Lessons><Lesson id=""one""><S>بت</S><S>ك</S></Lesson><Lesson id=""two""><S>سلم</S></Lesson></Lessons>")
        Dim window As Example.ExampleForm
        ' Under Mono the typing field inside the form shows a message while it is built; the
        ' closer dismisses it.
        Using closer As New MessageBoxCloser()
            window = New Example.ExampleForm(lessonsFile, usersFile, "ali")
        End Using

        Using window
            window.Show()
            Application.DoEvents()
            Dim board As Keyboard.keyboard = window.Controls.OfType(Of Keyboard.keyboard)().Single()
            Dim field As TypingField.TypingField = window.Controls.OfType(Of TypingField.TypingField)().Single()
            ' Single fails unless exactly one key is lit.
            Dim focused = Function() board.Controls.Cast(Of KeyboardKey.KeyboardKey)().Single(Function(k) k.keyStatus = KeyboardKey.KeyStatus.focusKey).key
            Assert.Equal("ب", focused())

            ' ب is right. x stands in place of ت as a wrong press and ends sequence بت. ك ends
            ' lesson one, so the form loads lesson two and lights its first character.
            typeText(field.Controls("input"), "بxك")

            Assert.Equal("س", focused())
        End Using

        Dim lessons As New Course.Lessons(lessonsFile)
        lessons.loadLessonsFromFile()
        Dim users As New UserLib.Users(usersFile)
        users.loadUsersFromFile(lessons)
        Dim result As UserLib.LessonInfo = users.getUserByIdentifier("ali").getLessonInfoByLesson("one")
        ' Three characters with one wrong press: 100 * 2 / 3 rounds to 67.
        Assert.Equal(67, result.accuracy)
        ' The speed depends on real typing time, so only its sign is checked.
        Assert.True(result.keyPerMinute > 0)
    End Sub

End Class
