''' <summary>
''' Shows a hand picture in an image box and swaps it for a per-finger picture when it is given a
''' key. The hand side is set first through typingHand, either in the constructor or later. setKey
''' then matches the key against that side's character sets and named keys and sets typingFinger,
''' which picks the picture. Every picture is a right-hand one from the ImageList, mirrored
''' horizontally when the side is LEFT, and a side of NONE shows the blank picture.
''' </summary>
Public Class TypingFinger
    ''' <summary>
    ''' Starts at 0, which is Hand.NONE.
    ''' </summary>
    Private typingHandAttr As Hand
    Private typingFingerAttr As Finger

    Public Sub New()
        ' This call is required by the designer.
        ' Add any initialization after the InitializeComponent() call.
        InitializeComponent()
        image.Image = ImageList.Images("blank.png") 'when nothing up
        typingHand = Hand.NONE
    End Sub

    ''' <summary>
    ''' Setting the property rather than the field also loads the matching hand picture.
    ''' </summary>
    Public Sub New(ByVal whichHand As Hand)
        ' This call is required by the designer.
        InitializeComponent()
        Me.typingHand = whichHand
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Property typingHand() As Hand
        Get
            Return typingHandAttr
        End Get
        Set(ByVal value As Hand)
            If value = Hand.NONE Then
                image.Image = ImageList.Images.Item("blank.png")
            Else
                image.Image = ImageList.Images.Item("RightHand.png")
                ' A left hand is shown by mirroring the right-hand picture.
                If value = Hand.LEFT Then
                    image.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
                End If
            End If
            ' The field is stored after the picture is chosen, and typingFinger reads it to decide
            ' whether to mirror.
            typingHandAttr = value
        End Set
    End Property

    Public WriteOnly Property typingFinger() As Finger
        Set(ByVal whichFinger As Finger)
            typingFingerAttr = whichFinger 'on change the image switch the image
            Select Case typingFingerAttr
                Case Finger.THUMB
                    image.Image = ImageList.Images.Item("RightThumb.png")
                Case Finger.INDEX
                    image.Image = ImageList.Images.Item("RightIndex.png")
                Case Finger.MIDDLE
                    image.Image = ImageList.Images.Item("RightMiddle.png")
                Case Finger.RING
                    image.Image = ImageList.Images.Item("RightRing.png")
                Case Finger.BABY
                    image.Image = ImageList.Images.Item("RightBaby.png")
                Case Finger.NONE
                    image.Image = ImageList.Images.Item("RightHand.png")
            End Select
            ' Mirroring follows the stored side, so typingHand must be set first. With side NONE
            ' the right-hand finger pictures show unmirrored.
            If typingHandAttr = Hand.LEFT Then
                image.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
            End If
        End Set
    End Property
    Public Sub setKey(ByVal key As String)
        ' A side of NONE matches neither branch, so the picture is left as it was.
        If typingHandAttr = Hand.LEFT Then
            ' Contains tests for a substring, so single characters match by membership and an
            ' empty key matches this first set, giving INDEX. Multi-character names such as "Tab"
            ' fall through to the equality tests.
            If "بقفللالآرلألإ}]ٌ".Contains(key) Then
                Me.typingFinger = Finger.INDEX
            ElseIf "{[ُيثؤ".Contains(key) Then
                Me.typingFinger = Finger.MIDDLE
            ElseIf "ًٍْصسء".Contains(key) Then
                Me.typingFinger = Finger.RING
            ElseIf "َِّضشئ".Contains(key) Or key = "Tab" Or key = "CapsLock" Or key = "LeftShift" Or key = "LeftCtrl" Then
                Me.typingFinger = Finger.BABY
            Else
                Me.typingFinger = Finger.NONE
            End If
        ElseIf typingHandAttr = Hand.RIGHT Then
            If "تعغاىةـأإ’ـ‘".Contains(key) Then
                Me.typingFinger = Finger.INDEX
            ElseIf "هنو,،".Contains(key) Then
                Me.typingFinger = Finger.MIDDLE
            ElseIf "خمز/.".Contains(key) Then
                Me.typingFinger = Finger.RING
            ElseIf "طجدحكظ؛:؟".Contains(key) Or key = "Enter" Or key = "RightCtrl" Or key = "RightShift" Or key = "Backspace" Then
                Me.typingFinger = Finger.BABY
            ElseIf key = "Space" Or key = " " Then
                Me.typingFinger = Finger.THUMB
            Else
                Me.typingFinger = Finger.NONE
            End If
        End If
    End Sub

    Private Sub image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles image.Click

    End Sub
End Class

''' <summary>
''' NONE comes first, so it is the value 0 that an unset field holds.
''' </summary>
Public Enum Hand
    NONE
    RIGHT
    LEFT
End Enum
Public Enum Finger
    NONE
    THUMB
    INDEX
    MIDDLE
    RING
    BABY
End Enum
