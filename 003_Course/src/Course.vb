' Reads lessons from an XML file into Lesson objects, each holding an identifier and an ordered
' list of sequence strings, and gathers them in a Lessons collection. loadLessonsFromFile treats
' the root's children as lessons and their children as sequences, adding them through addSequence
' and addLesson. Both classes keep 1-based arrays grown by one slot per add, so index 0 stays
' empty.
Imports System.Xml

Public Class Lesson
    Private lessonId As String
    Private sequences() As String
    Private sequencesTotal As Integer

    Public Sub New(ByVal id As String)
        lessonId = id
        sequencesTotal = 0
    End Sub

    Public Property Identifier () As String
        Set(ByVal Value As String)
            lessonId = Value
        End Set
        Get
            Return lessonId
        End Get
    End Property
    Public ReadOnly Property Length() As Integer
        Get
            Return sequencesTotal
        End Get
    End Property

    Public Sub addSequence(ByVal value As String)
        sequencesTotal += 1
        ' The upper bound is set equal to the new count, so after three adds the array spans 0..3
        ' and the third item sits at index 3.
        ReDim Preserve sequences(sequencesTotal)
        sequences(sequencesTotal) = value
    End Sub

    Public Function getSequence(ByVal position As Integer) As String
        ' With two sequences, positions 1 and 2 return items, while 0 or 3 return Nothing.
        If (position > sequencesTotal Or position < 1) Then
            Return Nothing
        End If
        Return sequences(position)
    End Function

    Public Sub printLesson()
        Dim content As String = "ID = " + lessonId

        For i As Integer = 1 To sequencesTotal

            content = content & "Sequence " & i & " : " & sequences(i)

        Next

        MsgBox(content)
    End Sub
End Class

Public Class Lessons
    Private lessonItems() As Lesson
    Private lessonsTotal As Integer
    Private xmlFileName As String
    Public Sub New(ByVal fileName As String)

        xmlFileName = fileName
        lessonsTotal = 0

    End Sub

    Public ReadOnly Property Length() As Integer
        Get
            Return lessonsTotal
        End Get
    End Property

    Public Sub loadLessonsFromFile()
        Dim xmlDoc As XmlDocument
        Dim root, lessonElement, sequenceElement As XmlElement
        Dim newLesson As Lesson

        Try
            xmlDoc = New XmlDocument()
            ' With no resolver, external resources such as a referenced DTD are not fetched.
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(xmlFileName)
            root = xmlDoc.DocumentElement

            For Each lessonElement In root.ChildNodes
                ' Each root child must be an element with an id attribute; otherwise an exception
                ' other than XmlException is raised, which the Catch below does not handle.
                newLesson = New Lesson(lessonElement.GetAttributeNode("id").InnerText)

                For Each sequenceElement In lessonElement.ChildNodes
                    newLesson.addSequence(sequenceElement.InnerText)
                Next

                addLesson(newLesson)
            Next
        Catch e As XmlException
            ' Load parses the whole file before the loop, so a malformed file adds no lessons.
            MsgBox("Exception lors du chargement du fichier xml des lessons")
        End Try

    End Sub

    Public Sub addLesson(ByVal value As Lesson)
        lessonsTotal += 1
        ' Grows the array the same way as addSequence, keeping index 0 unused.
        ReDim Preserve lessonItems(lessonsTotal)
        lessonItems(lessonsTotal) = value
    End Sub

    Public Function getLessonByIndex(ByVal index As Integer) As Lesson
        If (index > lessonsTotal Or index < 1) Then
            Return Nothing
        End If
        Return lessonItems(index)
    End Function
    Public Function getLessonByIdentifier(ByVal id As String) As Lesson
        For i As Integer = 1 To lessonsTotal

            ' The first match wins, so a later lesson with a duplicate identifier can only be
            ' reached by index.
            If (lessonItems(i).Identifier = id) Then
                Return lessonItems(i)
            End If

        Next

        Return Nothing
    End Function

    Public Sub printLessons()
        For i As Integer = 1 To lessonsTotal
            lessonItems(i).printLesson()
        Next
    End Sub
End Class
