' Keeps the in-memory list of User objects and loads and saves it as an XML file. The root holds
' one user element per user, each with id and sound attributes and Lesson children carrying
' Accuracy and KeyPerMinute. Loading needs the Course.Lessons collection to turn each stored
' lesson id back into a Lesson object, and it appends to whatever users are already held. Like
' User, the array is 1-based, with slot 0 unused and usersTotal as the last valid index.
Option Strict On
Imports System.Xml
Public Class Users

    Private xmlFileName As String
    Private userItems() As User
    Private usersTotal As Integer

    Public Sub New(ByVal fileName As String)
        xmlFileName = fileName
        usersTotal = 0
    End Sub

    Public ReadOnly Property Length() As Integer

        Get

            Return usersTotal

        End Get

    End Property

    Public Property fileName() As String

        Get

            Return xmlFileName

        End Get

        Set(ByVal value As String)

            xmlFileName = value

        End Set

    End Property

    Public Sub loadUsersFromFile(ByRef lessons As Course.Lessons)

        Try

            Dim doc As XmlDocument = New XmlDocument
            Dim rootNode As XmlElement
            Dim userElementNode As XmlElement
            Dim lessonElementNode As XmlElement
            Dim accuracy As Integer
            Dim keyPerMinute As Integer

            Dim user As User
            Dim userLesson As Course.Lesson
            Dim lessonInfo As LessonInfo

            ' Setting XmlResolver to Nothing stops the document from fetching external resources
            ' such as DTDs while loading.
            doc.XmlResolver = Nothing
            doc.Load(xmlFileName)
            rootNode = doc.DocumentElement

            For Each userElementNode In rootNode.ChildNodes

                user = New User(userElementNode.GetAttributeNode("id").InnerText)

                ' Only the exact text On turns sound on; any other value, including Off, turns it
                ' off.
                If userElementNode.GetAttributeNode("sound").InnerText = "On" Then
                    user.soundOn = True
                Else
                    user.soundOn = False
                End If

                For Each lessonElementNode In userElementNode

                    ' The stored id is resolved through the supplied lessons collection. The
                    ' Accuracy and KeyPerMinute texts are converted with CInt.
                    userLesson = lessons.getLessonByIdentifier(lessonElementNode.GetAttributeNode("id").InnerText)
                    accuracy = CInt(lessonElementNode.GetElementsByTagName("Accuracy").Item(0).InnerText)
                    keyPerMinute = CInt(lessonElementNode.GetElementsByTagName("KeyPerMinute").Item(0).InnerText)
                    lessonInfo = New LessonInfo(userLesson, accuracy, keyPerMinute)
                    user.addLessonInfo(lessonInfo)

                Next lessonElementNode

                addUser(user)

            Next userElementNode

        Catch ex As XmlException
            ' Only XmlException is caught here. Each user is added after all its lessons are read,
            ' so users completed before the failing node stay in the list.
            MsgBox("Exception lors du chargement du fichier xml des Utilisateurs")
        End Try

    End Sub

    Public Sub saveUsersToFile()

        Try

            Dim doc As XmlDocument
            Dim rootNode As XmlElement
            Dim userElementNode As XmlElement
            Dim lessonElementNode As XmlElement
            Dim accuracyElementNode As XmlElement
            Dim keyPerMinuteElementNode As XmlElement

            doc = New XmlDocument

            rootNode = doc.CreateElement("Users")

            ' Writes users and their lessons in list order, using the same element and attribute
            ' names that loadUsersFromFile reads back.
            For userIndex As Integer = 1 To usersTotal

                userElementNode = doc.CreateElement("user")
                userElementNode.SetAttribute("id", userItems(userIndex).identifier)

                If userItems(userIndex).soundOn Then
                    userElementNode.SetAttribute("sound", "On")
                Else
                    userElementNode.SetAttribute("sound", "Off")
                End If

                For lessonIndex As Integer = 1 To userItems(userIndex).lessonsLength

                    lessonElementNode = doc.CreateElement("Lesson")
                    lessonElementNode.SetAttribute("id", userItems(userIndex).getLessonInfoByIndex(lessonIndex).getLesson().Identifier)

                    accuracyElementNode = doc.CreateElement("Accuracy")
                    accuracyElementNode.InnerText = CStr(userItems(userIndex).getLessonInfoByIndex(lessonIndex).accuracy)
                    keyPerMinuteElementNode = doc.CreateElement("KeyPerMinute")
                    keyPerMinuteElementNode.InnerText = CStr(userItems(userIndex).getLessonInfoByIndex(lessonIndex).keyPerMinute)

                    lessonElementNode.AppendChild(accuracyElementNode)
                    lessonElementNode.AppendChild(keyPerMinuteElementNode)

                    userElementNode.AppendChild(lessonElementNode)

                Next lessonIndex

                rootNode.AppendChild(userElementNode)

            Next userIndex

            doc.AppendChild(rootNode)
            ' Save replaces the file at xmlFileName with the whole document.
            doc.Save(xmlFileName)

        Catch ex As XmlException
            MsgBox("Exception lors de la sauvegarde du fichier xml des Utilisateurs")
        End Try

    End Sub

    Public Sub addUser(ByVal user As User)

        usersTotal += 1
        ReDim Preserve userItems(usersTotal)
        userItems(usersTotal) = user

    End Sub

    Public Function getUserByIndex(ByVal index As Integer) As User

        If index > usersTotal Or index < 1 Then
            Return Nothing
        End If

        Return userItems(index)

    End Function

    Public Function getUserByIdentifier(ByVal id As String) As User

        Dim user As User = Nothing

        ' Scans every user without stopping, so with duplicate ids the last match is returned.
        ' Returns Nothing when nothing matches.
        For index = 1 To usersTotal
            If userItems(index).identifier = id Then
                user = userItems(index)
            End If
        Next index

        Return user

    End Function

    Public Function deleteUserByIdentifier(ByVal id As String) As Boolean

        If getUserByIdentifier(id) Is Nothing Then
            Return False
        End If

        ' The loop stops at the first matching slot, which must exist because the check above
        ' found the id.
        Dim index As Integer = 1
        While userItems(index).identifier <> id
            index += 1
        End While

        ' Later users shift down one slot to close the gap. For example, deleting slot 2 of 4
        ' moves slots 3 and 4 to slots 2 and 3, and then the array shrinks to 0 to 3.
        For userIndex = index To usersTotal - 1
            userItems(userIndex) = userItems(userIndex + 1)
        Next userIndex

        usersTotal -= 1
        ReDim Preserve userItems(usersTotal)

        Return True

    End Function

End Class
