Imports Course
Imports UserLib
Imports Xunit

''' <summary>
''' Users are numbered from 1, like lessons. Each user's results are held per lesson and looked up
''' by lesson identifier.
''' </summary>
Public Class UserLibTests

    <Fact>
    Public Sub LoadsUsersWithTheirResultsPerLesson()
        Dim lessons As Lessons = CourseTests.loadLessons()
        ' ali has sound On and results for lessons a and b; sara has sound Off and no results.
        Dim users As New Users(writeFile("<Users><user id=""ali"" sound=""On""><Lesson id=""a""><Accuracy>95</Accuracy><KeyPerMinute>40</KeyPerMinute></Lesson><Lesson id=""b""><Accuracy>70</Accuracy><KeyPerMinute>25</KeyPerMinute></Lesson></user><user id=""sara"" sound=""Off"" /></Users>"))

        users.loadUsersFromFile(lessons)

        Assert.Equal(2, users.Length)
        Dim ali As User = users.getUserByIdentifier("ali")
        Assert.True(ali.soundOn)
        Assert.Equal(2, ali.lessonsLength)
        ' Same shows that loading links each result to the Lesson object from the lessons passed
        ' in.
        Assert.Same(lessons.getLessonByIdentifier("b"), ali.getLessonInfoByLesson("b").getLesson())
        Assert.Equal(70, ali.getLessonInfoByLesson("b").accuracy)
        Assert.Equal(25, ali.getLessonInfoByLesson("b").keyPerMinute)
        ' Users keep the order of the file, so index 2 is sara.
        Assert.False(users.getUserByIndex(2).soundOn)
        Assert.Equal(0, users.getUserByIndex(2).lessonsLength)
    End Sub

    <Fact>
    Public Sub SavesTheUsersFileAndLoadsItAgain()
        Dim lessons As Lessons = CourseTests.loadLessons()
        ' An empty temporary file; saving writes the whole document over it.
        Dim file As String = writeFile("")
        Dim users As New Users(file)
        Dim ali As New User("ali")
        ali.setLessonInfo(New LessonInfo(lessons.getLessonByIndex(2), 88, 33))
        users.addUser(ali)
        Dim sara As New User("sara") With {.soundOn = False}
        users.addUser(sara)

        users.saveUsersToFile()

        Dim doc As New Xml.XmlDocument()
        doc.Load(file)
        ' The saved layout is one user element per user, with id and sound On or Off, and one
        ' Lesson element per result holding Accuracy and KeyPerMinute.
        Assert.Equal("88", doc.SelectSingleNode("/Users/user[@id='ali'][@sound='On']/Lesson[@id='b']/Accuracy").InnerText)
        Assert.Equal("33", doc.SelectSingleNode("/Users/user[@id='ali']/Lesson[@id='b']/KeyPerMinute").InnerText)
        Assert.NotNull(doc.SelectSingleNode("/Users/user[@id='sara'][@sound='Off']"))
        ' A second Users object reads the saved file back to check the round trip.
        Dim again As New Users(file)
        again.loadUsersFromFile(lessons)
        Assert.Equal(2, again.Length)
        Assert.Equal(88, again.getUserByIdentifier("ali").getLessonInfoByLesson("b").accuracy)
        Assert.False(again.getUserByIdentifier("sara").soundOn)
    End Sub

    <Fact>
    Public Sub AddsFindsAndDeletesUsers()
        ' Nothing in this test reads or saves, so the file name is never used.
        Dim users As New Users("unused.xml")
        For Each id As String In {"a", "b", "c"}
            users.addUser(New User(id))
        Next

        Assert.Equal("b", users.getUserByIndex(2).identifier)
        ' Deleting returns True when a user was removed and False for an unknown identifier.
        Assert.True(users.deleteUserByIdentifier("b"))
        Assert.False(users.deleteUserByIdentifier("x"))

        Assert.Equal(2, users.Length)
        ' Users after the deleted one move down: c goes from index 3 to index 2.
        Assert.Equal("c", users.getUserByIndex(2).identifier)
        Assert.Null(users.getUserByIndex(3))
        Assert.Null(users.getUserByIdentifier("b"))
        Assert.Equal("a", users.getUserByIdentifier("a").identifier)
    End Sub

    <Fact>
    Public Sub SetLessonInfoReplacesTheResultOfTheSameLessonAndAppendsANewOne()
        Dim lessons As Lessons = CourseTests.loadLessons()
        Dim user As New User("ali")

        user.setLessonInfo(New LessonInfo(lessons.getLessonByIndex(1), 50, 10))
        ' A second result for the same lesson replaces the first one instead of adding another.
        user.setLessonInfo(New LessonInfo(lessons.getLessonByIndex(1), 80, 20))
        Assert.Equal(1, user.lessonsLength)
        Assert.Equal(80, user.getLessonInfoByLesson("a").accuracy)

        ' A result for a new lesson is appended after the existing ones.
        user.setLessonInfo(New LessonInfo(lessons.getLessonByIndex(2), 60, 30))
        Assert.Equal(2, user.lessonsLength)
        Assert.Equal("b", user.getLessonInfoByIndex(2).getLesson().Identifier)
        Assert.Null(user.getLessonInfoByIndex(3))
        Assert.Null(user.getLessonInfoByLesson("c"))
    End Sub

    <Fact>
    Public Sub MalformedUsersXmlShowsAMessage()
        ' The XML ends without its closing tags, so the file is malformed.
        Dim users As New Users(writeFile("<Users><user id=""ali"" sound=""On"">"))

        Using closer As New MessageBoxCloser()
            users.loadUsersFromFile(CourseTests.loadLessons())

            Assert.Single(closer.texts)
        End Using
        ' No user from the broken file is kept.
        Assert.Equal(0, users.Length)
    End Sub

End Class
