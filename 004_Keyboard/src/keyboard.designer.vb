<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class keyboard
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.KeyboardKey57 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey56 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey55 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey42 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey43 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey44 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey45 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey46 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey47 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey48 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey49 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey50 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey51 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey52 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey53 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey54 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey29 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey30 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey31 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey32 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey33 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey35 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey36 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey37 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey38 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey39 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey40 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey41 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey15 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey16 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey17 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey18 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey19 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey20 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey21 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey22 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey23 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey24 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey25 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey26 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey27 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey28 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey14 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey13 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey7 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey8 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey9 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey10 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey11 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey12 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey4 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey5 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey6 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey3 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey2 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey1 = New KeyboardKey.KeyboardKey()
        Me.KeyboardKey34 = New KeyboardKey.KeyboardKey()
        Me.SuspendLayout()
        '
        'KeyboardKey57
        '
        Me.KeyboardKey57.key = "Space"
        Me.KeyboardKey57.Location = New System.Drawing.Point(142, 145)
        Me.KeyboardKey57.MaximumSize = New System.Drawing.Size(278, 34)
        Me.KeyboardKey57.MinimumSize = New System.Drawing.Size(278, 34)
        Me.KeyboardKey57.Name = "KeyboardKey57"
        Me.KeyboardKey57.secondKey = " "
        Me.KeyboardKey57.Size = New System.Drawing.Size(278, 34)
        Me.KeyboardKey57.TabIndex = 56
        '
        'KeyboardKey56
        '
        Me.KeyboardKey56.key = "Alt"
        Me.KeyboardKey56.Location = New System.Drawing.Point(77, 145)
        Me.KeyboardKey56.MaximumSize = New System.Drawing.Size(59, 34)
        Me.KeyboardKey56.MinimumSize = New System.Drawing.Size(59, 34)
        Me.KeyboardKey56.Name = "KeyboardKey56"
        Me.KeyboardKey56.secondKey = ""
        Me.KeyboardKey56.Size = New System.Drawing.Size(59, 34)
        Me.KeyboardKey56.TabIndex = 55
        '
        'KeyboardKey55
        '
        Me.KeyboardKey55.key = "RightCtrl"
        Me.KeyboardKey55.Location = New System.Drawing.Point(426, 145)
        Me.KeyboardKey55.MaximumSize = New System.Drawing.Size(112, 34)
        Me.KeyboardKey55.MinimumSize = New System.Drawing.Size(112, 34)
        Me.KeyboardKey55.Name = "KeyboardKey55"
        Me.KeyboardKey55.secondKey = ""
        Me.KeyboardKey55.Size = New System.Drawing.Size(112, 34)
        Me.KeyboardKey55.TabIndex = 54
        '
        'KeyboardKey42
        '
        Me.KeyboardKey42.key = "LeftCtrl"
        Me.KeyboardKey42.Location = New System.Drawing.Point(3, 145)
        Me.KeyboardKey42.MaximumSize = New System.Drawing.Size(68, 34)
        Me.KeyboardKey42.MinimumSize = New System.Drawing.Size(68, 34)
        Me.KeyboardKey42.Name = "KeyboardKey42"
        Me.KeyboardKey42.secondKey = ""
        Me.KeyboardKey42.Size = New System.Drawing.Size(68, 34)
        Me.KeyboardKey42.TabIndex = 53
        '
        'KeyboardKey43
        '
        Me.KeyboardKey43.key = "RightShift"
        Me.KeyboardKey43.Location = New System.Drawing.Point(435, 109)
        Me.KeyboardKey43.MaximumSize = New System.Drawing.Size(103, 34)
        Me.KeyboardKey43.MinimumSize = New System.Drawing.Size(103, 34)
        Me.KeyboardKey43.Name = "KeyboardKey43"
        Me.KeyboardKey43.secondKey = ""
        Me.KeyboardKey43.Size = New System.Drawing.Size(103, 34)
        Me.KeyboardKey43.TabIndex = 52
        '
        'KeyboardKey44
        '
        Me.KeyboardKey44.key = "ظ"
        Me.KeyboardKey44.Location = New System.Drawing.Point(398, 109)
        Me.KeyboardKey44.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey44.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey44.Name = "KeyboardKey44"
        Me.KeyboardKey44.secondKey = "؟"
        Me.KeyboardKey44.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey44.TabIndex = 51
        '
        'KeyboardKey45
        '
        Me.KeyboardKey45.key = "ز"
        Me.KeyboardKey45.Location = New System.Drawing.Point(362, 109)
        Me.KeyboardKey45.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey45.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey45.Name = "KeyboardKey45"
        Me.KeyboardKey45.secondKey = "."
        Me.KeyboardKey45.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey45.TabIndex = 50
        '
        'KeyboardKey46
        '
        Me.KeyboardKey46.key = "و"
        Me.KeyboardKey46.Location = New System.Drawing.Point(326, 109)
        Me.KeyboardKey46.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey46.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey46.Name = "KeyboardKey46"
        Me.KeyboardKey46.secondKey = ","
        Me.KeyboardKey46.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey46.TabIndex = 49
        '
        'KeyboardKey47
        '
        Me.KeyboardKey47.key = "ة"
        Me.KeyboardKey47.Location = New System.Drawing.Point(290, 109)
        Me.KeyboardKey47.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey47.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey47.Name = "KeyboardKey47"
        Me.KeyboardKey47.secondKey = "’"
        Me.KeyboardKey47.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey47.TabIndex = 48
        '
        'KeyboardKey48
        '
        Me.KeyboardKey48.key = "ى"
        Me.KeyboardKey48.Location = New System.Drawing.Point(254, 109)
        Me.KeyboardKey48.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey48.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey48.Name = "KeyboardKey48"
        Me.KeyboardKey48.secondKey = "آ"
        Me.KeyboardKey48.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey48.TabIndex = 47
        '
        'KeyboardKey49
        '
        Me.KeyboardKey49.key = "لا"
        Me.KeyboardKey49.Location = New System.Drawing.Point(218, 109)
        Me.KeyboardKey49.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey49.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey49.Name = "KeyboardKey49"
        Me.KeyboardKey49.secondKey = "لآ"
        Me.KeyboardKey49.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey49.TabIndex = 46
        '
        'KeyboardKey50
        '
        Me.KeyboardKey50.key = "ر"
        Me.KeyboardKey50.Location = New System.Drawing.Point(182, 109)
        Me.KeyboardKey50.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey50.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey50.Name = "KeyboardKey50"
        Me.KeyboardKey50.secondKey = "{"
        Me.KeyboardKey50.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey50.TabIndex = 45
        '
        'KeyboardKey51
        '
        Me.KeyboardKey51.key = "ؤ"
        Me.KeyboardKey51.Location = New System.Drawing.Point(146, 109)
        Me.KeyboardKey51.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey51.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey51.Name = "KeyboardKey51"
        Me.KeyboardKey51.secondKey = "}"
        Me.KeyboardKey51.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey51.TabIndex = 44
        '
        'KeyboardKey52
        '
        Me.KeyboardKey52.key = "ء"
        Me.KeyboardKey52.Location = New System.Drawing.Point(110, 109)
        Me.KeyboardKey52.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey52.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey52.Name = "KeyboardKey52"
        Me.KeyboardKey52.secondKey = "ْ"
        Me.KeyboardKey52.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey52.TabIndex = 43
        '
        'KeyboardKey53
        '
        Me.KeyboardKey53.key = "ئ"
        Me.KeyboardKey53.Location = New System.Drawing.Point(74, 109)
        Me.KeyboardKey53.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey53.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey53.Name = "KeyboardKey53"
        Me.KeyboardKey53.secondKey = ""
        Me.KeyboardKey53.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey53.TabIndex = 42
        '
        'KeyboardKey54
        '
        Me.KeyboardKey54.key = "LeftShift"
        Me.KeyboardKey54.Location = New System.Drawing.Point(3, 109)
        Me.KeyboardKey54.MaximumSize = New System.Drawing.Size(68, 34)
        Me.KeyboardKey54.MinimumSize = New System.Drawing.Size(68, 34)
        Me.KeyboardKey54.Name = "KeyboardKey54"
        Me.KeyboardKey54.secondKey = ""
        Me.KeyboardKey54.Size = New System.Drawing.Size(68, 34)
        Me.KeyboardKey54.TabIndex = 41
        '
        'KeyboardKey29
        '
        Me.KeyboardKey29.key = "Star"
        Me.KeyboardKey29.Location = New System.Drawing.Point(452, 73)
        Me.KeyboardKey29.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey29.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey29.Name = "KeyboardKey29"
        Me.KeyboardKey29.secondKey = ""
        Me.KeyboardKey29.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey29.TabIndex = 40
        '
        'KeyboardKey30
        '
        Me.KeyboardKey30.key = "ط"
        Me.KeyboardKey30.Location = New System.Drawing.Point(415, 73)
        Me.KeyboardKey30.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey30.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey30.Name = "KeyboardKey30"
        Me.KeyboardKey30.secondKey = """"
        Me.KeyboardKey30.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey30.TabIndex = 39
        '
        'KeyboardKey31
        '
        Me.KeyboardKey31.key = "ك"
        Me.KeyboardKey31.Location = New System.Drawing.Point(379, 73)
        Me.KeyboardKey31.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey31.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey31.Name = "KeyboardKey31"
        Me.KeyboardKey31.secondKey = ":"
        Me.KeyboardKey31.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey31.TabIndex = 38
        '
        'KeyboardKey32
        '
        Me.KeyboardKey32.key = "م"
        Me.KeyboardKey32.Location = New System.Drawing.Point(343, 73)
        Me.KeyboardKey32.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey32.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey32.Name = "KeyboardKey32"
        Me.KeyboardKey32.secondKey = "/"
        Me.KeyboardKey32.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey32.TabIndex = 37
        '
        'KeyboardKey33
        '
        Me.KeyboardKey33.key = "ن"
        Me.KeyboardKey33.Location = New System.Drawing.Point(307, 73)
        Me.KeyboardKey33.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey33.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey33.Name = "KeyboardKey33"
        Me.KeyboardKey33.secondKey = ""
        Me.KeyboardKey33.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey33.TabIndex = 36
        '
        'KeyboardKey35
        '
        Me.KeyboardKey35.key = "ا"
        Me.KeyboardKey35.Location = New System.Drawing.Point(234, 73)
        Me.KeyboardKey35.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey35.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey35.Name = "KeyboardKey35"
        Me.KeyboardKey35.secondKey = "أ"
        Me.KeyboardKey35.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey35.TabIndex = 34
        '
        'KeyboardKey36
        '
        Me.KeyboardKey36.key = "ل"
        Me.KeyboardKey36.Location = New System.Drawing.Point(198, 73)
        Me.KeyboardKey36.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey36.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey36.Name = "KeyboardKey36"
        Me.KeyboardKey36.secondKey = "لأ"
        Me.KeyboardKey36.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey36.TabIndex = 33
        '
        'KeyboardKey37
        '
        Me.KeyboardKey37.key = "ب"
        Me.KeyboardKey37.Location = New System.Drawing.Point(163, 73)
        Me.KeyboardKey37.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey37.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey37.Name = "KeyboardKey37"
        Me.KeyboardKey37.secondKey = "["
        Me.KeyboardKey37.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey37.TabIndex = 32
        '
        'KeyboardKey38
        '
        Me.KeyboardKey38.key = "ي"
        Me.KeyboardKey38.Location = New System.Drawing.Point(127, 73)
        Me.KeyboardKey38.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey38.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey38.Name = "KeyboardKey38"
        Me.KeyboardKey38.secondKey = "]"
        Me.KeyboardKey38.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey38.TabIndex = 31
        '
        'KeyboardKey39
        '
        Me.KeyboardKey39.key = "س"
        Me.KeyboardKey39.Location = New System.Drawing.Point(92, 73)
        Me.KeyboardKey39.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey39.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey39.Name = "KeyboardKey39"
        Me.KeyboardKey39.secondKey = "ٍ"
        Me.KeyboardKey39.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey39.TabIndex = 30
        '
        'KeyboardKey40
        '
        Me.KeyboardKey40.key = "ش"
        Me.KeyboardKey40.Location = New System.Drawing.Point(56, 73)
        Me.KeyboardKey40.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey40.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey40.Name = "KeyboardKey40"
        Me.KeyboardKey40.secondKey = "ِ"
        Me.KeyboardKey40.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey40.TabIndex = 29
        '
        'KeyboardKey41
        '
        Me.KeyboardKey41.key = "CapsLock"
        Me.KeyboardKey41.Location = New System.Drawing.Point(2, 73)
        Me.KeyboardKey41.MaximumSize = New System.Drawing.Size(50, 34)
        Me.KeyboardKey41.MinimumSize = New System.Drawing.Size(50, 34)
        Me.KeyboardKey41.Name = "KeyboardKey41"
        Me.KeyboardKey41.secondKey = ""
        Me.KeyboardKey41.Size = New System.Drawing.Size(50, 34)
        Me.KeyboardKey41.TabIndex = 28
        '
        'KeyboardKey15
        '
        Me.KeyboardKey15.key = "Enter"
        Me.KeyboardKey15.Location = New System.Drawing.Point(479, 37)
        Me.KeyboardKey15.MaximumSize = New System.Drawing.Size(59, 70)
        Me.KeyboardKey15.MinimumSize = New System.Drawing.Size(59, 70)
        Me.KeyboardKey15.Name = "KeyboardKey15"
        Me.KeyboardKey15.secondKey = ""
        Me.KeyboardKey15.Size = New System.Drawing.Size(59, 70)
        Me.KeyboardKey15.TabIndex = 27
        '
        'KeyboardKey16
        '
        Me.KeyboardKey16.key = "د"
        Me.KeyboardKey16.Location = New System.Drawing.Point(443, 37)
        Me.KeyboardKey16.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey16.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey16.Name = "KeyboardKey16"
        Me.KeyboardKey16.secondKey = ""
        Me.KeyboardKey16.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey16.TabIndex = 26
        '
        'KeyboardKey17
        '
        Me.KeyboardKey17.key = "ج"
        Me.KeyboardKey17.Location = New System.Drawing.Point(407, 37)
        Me.KeyboardKey17.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey17.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey17.Name = "KeyboardKey17"
        Me.KeyboardKey17.secondKey = ""
        Me.KeyboardKey17.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey17.TabIndex = 25
        '
        'KeyboardKey18
        '
        Me.KeyboardKey18.key = "ح"
        Me.KeyboardKey18.Location = New System.Drawing.Point(371, 37)
        Me.KeyboardKey18.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey18.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey18.Name = "KeyboardKey18"
        Me.KeyboardKey18.secondKey = ""
        Me.KeyboardKey18.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey18.TabIndex = 24
        '
        'KeyboardKey19
        '
        Me.KeyboardKey19.key = "خ"
        Me.KeyboardKey19.Location = New System.Drawing.Point(335, 37)
        Me.KeyboardKey19.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey19.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey19.Name = "KeyboardKey19"
        Me.KeyboardKey19.secondKey = ""
        Me.KeyboardKey19.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey19.TabIndex = 23
        '
        'KeyboardKey20
        '
        Me.KeyboardKey20.key = "ه"
        Me.KeyboardKey20.Location = New System.Drawing.Point(299, 37)
        Me.KeyboardKey20.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey20.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey20.Name = "KeyboardKey20"
        Me.KeyboardKey20.secondKey = ""
        Me.KeyboardKey20.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey20.TabIndex = 22
        '
        'KeyboardKey21
        '
        Me.KeyboardKey21.key = "ع"
        Me.KeyboardKey21.Location = New System.Drawing.Point(263, 37)
        Me.KeyboardKey21.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey21.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey21.Name = "KeyboardKey21"
        Me.KeyboardKey21.secondKey = ""
        Me.KeyboardKey21.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey21.TabIndex = 21
        '
        'KeyboardKey22
        '
        Me.KeyboardKey22.key = "غ"
        Me.KeyboardKey22.Location = New System.Drawing.Point(227, 37)
        Me.KeyboardKey22.MaximumSize = New System.Drawing.Size(33, 36)
        Me.KeyboardKey22.MinimumSize = New System.Drawing.Size(33, 36)
        Me.KeyboardKey22.Name = "KeyboardKey22"
        Me.KeyboardKey22.secondKey = "إ"
        Me.KeyboardKey22.Size = New System.Drawing.Size(33, 36)
        Me.KeyboardKey22.TabIndex = 20
        '
        'KeyboardKey23
        '
        Me.KeyboardKey23.key = "ف"
        Me.KeyboardKey23.Location = New System.Drawing.Point(191, 37)
        Me.KeyboardKey23.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey23.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey23.Name = "KeyboardKey23"
        Me.KeyboardKey23.secondKey = "لإ"
        Me.KeyboardKey23.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey23.TabIndex = 19
        '
        'KeyboardKey24
        '
        Me.KeyboardKey24.key = "ق"
        Me.KeyboardKey24.Location = New System.Drawing.Point(155, 37)
        Me.KeyboardKey24.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey24.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey24.Name = "KeyboardKey24"
        Me.KeyboardKey24.secondKey = "ٌ"
        Me.KeyboardKey24.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey24.TabIndex = 18
        '
        'KeyboardKey25
        '
        Me.KeyboardKey25.key = "ث"
        Me.KeyboardKey25.Location = New System.Drawing.Point(119, 37)
        Me.KeyboardKey25.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey25.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey25.Name = "KeyboardKey25"
        Me.KeyboardKey25.secondKey = "ُ"
        Me.KeyboardKey25.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey25.TabIndex = 17
        '
        'KeyboardKey26
        '
        Me.KeyboardKey26.key = "ص"
        Me.KeyboardKey26.Location = New System.Drawing.Point(83, 37)
        Me.KeyboardKey26.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey26.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey26.Name = "KeyboardKey26"
        Me.KeyboardKey26.secondKey = "ً"
        Me.KeyboardKey26.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey26.TabIndex = 16
        '
        'KeyboardKey27
        '
        Me.KeyboardKey27.key = "ض"
        Me.KeyboardKey27.Location = New System.Drawing.Point(47, 37)
        Me.KeyboardKey27.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey27.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey27.Name = "KeyboardKey27"
        Me.KeyboardKey27.secondKey = "َ"
        Me.KeyboardKey27.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey27.TabIndex = 15
        '
        'KeyboardKey28
        '
        Me.KeyboardKey28.key = "Tab"
        Me.KeyboardKey28.Location = New System.Drawing.Point(2, 37)
        Me.KeyboardKey28.MaximumSize = New System.Drawing.Size(42, 34)
        Me.KeyboardKey28.MinimumSize = New System.Drawing.Size(42, 34)
        Me.KeyboardKey28.Name = "KeyboardKey28"
        Me.KeyboardKey28.secondKey = ""
        Me.KeyboardKey28.Size = New System.Drawing.Size(42, 34)
        Me.KeyboardKey28.TabIndex = 14
        '
        'KeyboardKey14
        '
        Me.KeyboardKey14.key = "Backspace"
        Me.KeyboardKey14.Location = New System.Drawing.Point(470, 1)
        Me.KeyboardKey14.MaximumSize = New System.Drawing.Size(68, 34)
        Me.KeyboardKey14.MinimumSize = New System.Drawing.Size(68, 34)
        Me.KeyboardKey14.Name = "KeyboardKey14"
        Me.KeyboardKey14.secondKey = ""
        Me.KeyboardKey14.Size = New System.Drawing.Size(68, 34)
        Me.KeyboardKey14.TabIndex = 13
        '
        'KeyboardKey13
        '
        Me.KeyboardKey13.key = "Equal"
        Me.KeyboardKey13.Location = New System.Drawing.Point(435, 1)
        Me.KeyboardKey13.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey13.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey13.Name = "KeyboardKey13"
        Me.KeyboardKey13.secondKey = "+"
        Me.KeyboardKey13.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey13.TabIndex = 12
        '
        'KeyboardKey7
        '
        Me.KeyboardKey7.key = "Minus"
        Me.KeyboardKey7.Location = New System.Drawing.Point(399, 1)
        Me.KeyboardKey7.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey7.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey7.Name = "KeyboardKey7"
        Me.KeyboardKey7.secondKey = "_"
        Me.KeyboardKey7.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey7.TabIndex = 11
        '
        'KeyboardKey8
        '
        Me.KeyboardKey8.key = "0"
        Me.KeyboardKey8.Location = New System.Drawing.Point(363, 1)
        Me.KeyboardKey8.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey8.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey8.Name = "KeyboardKey8"
        Me.KeyboardKey8.secondKey = "("
        Me.KeyboardKey8.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey8.TabIndex = 10
        '
        'KeyboardKey9
        '
        Me.KeyboardKey9.key = "9"
        Me.KeyboardKey9.Location = New System.Drawing.Point(327, 1)
        Me.KeyboardKey9.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey9.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey9.Name = "KeyboardKey9"
        Me.KeyboardKey9.secondKey = ")"
        Me.KeyboardKey9.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey9.TabIndex = 9
        '
        'KeyboardKey10
        '
        Me.KeyboardKey10.key = "8"
        Me.KeyboardKey10.Location = New System.Drawing.Point(291, 1)
        Me.KeyboardKey10.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey10.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey10.Name = "KeyboardKey10"
        Me.KeyboardKey10.secondKey = ""
        Me.KeyboardKey10.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey10.TabIndex = 8
        '
        'KeyboardKey11
        '
        Me.KeyboardKey11.key = "7"
        Me.KeyboardKey11.Location = New System.Drawing.Point(255, 1)
        Me.KeyboardKey11.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey11.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey11.Name = "KeyboardKey11"
        Me.KeyboardKey11.secondKey = "&"
        Me.KeyboardKey11.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey11.TabIndex = 7
        '
        'KeyboardKey12
        '
        Me.KeyboardKey12.key = "6"
        Me.KeyboardKey12.Location = New System.Drawing.Point(219, 1)
        Me.KeyboardKey12.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey12.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey12.Name = "KeyboardKey12"
        Me.KeyboardKey12.secondKey = "^"
        Me.KeyboardKey12.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey12.TabIndex = 6
        '
        'KeyboardKey4
        '
        Me.KeyboardKey4.key = "5"
        Me.KeyboardKey4.Location = New System.Drawing.Point(183, 1)
        Me.KeyboardKey4.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey4.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey4.Name = "KeyboardKey4"
        Me.KeyboardKey4.secondKey = "%"
        Me.KeyboardKey4.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey4.TabIndex = 5
        '
        'KeyboardKey5
        '
        Me.KeyboardKey5.key = "4"
        Me.KeyboardKey5.Location = New System.Drawing.Point(147, 1)
        Me.KeyboardKey5.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey5.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey5.Name = "KeyboardKey5"
        Me.KeyboardKey5.secondKey = "$"
        Me.KeyboardKey5.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey5.TabIndex = 4
        '
        'KeyboardKey6
        '
        Me.KeyboardKey6.key = "3"
        Me.KeyboardKey6.Location = New System.Drawing.Point(111, 1)
        Me.KeyboardKey6.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey6.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey6.Name = "KeyboardKey6"
        Me.KeyboardKey6.secondKey = "#"
        Me.KeyboardKey6.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey6.TabIndex = 3
        '
        'KeyboardKey3
        '
        Me.KeyboardKey3.key = "2"
        Me.KeyboardKey3.Location = New System.Drawing.Point(75, 1)
        Me.KeyboardKey3.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey3.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey3.Name = "KeyboardKey3"
        Me.KeyboardKey3.secondKey = "@"
        Me.KeyboardKey3.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey3.TabIndex = 2
        '
        'KeyboardKey2
        '
        Me.KeyboardKey2.key = "1"
        Me.KeyboardKey2.Location = New System.Drawing.Point(38, 1)
        Me.KeyboardKey2.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey2.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey2.Name = "KeyboardKey2"
        Me.KeyboardKey2.secondKey = "!"
        Me.KeyboardKey2.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey2.TabIndex = 1
        '
        'KeyboardKey1
        '
        Me.KeyboardKey1.key = "ذ"
        Me.KeyboardKey1.Location = New System.Drawing.Point(2, 1)
        Me.KeyboardKey1.MaximumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey1.MinimumSize = New System.Drawing.Size(33, 34)
        Me.KeyboardKey1.Name = "KeyboardKey1"
        Me.KeyboardKey1.secondKey = "ّ"
        Me.KeyboardKey1.Size = New System.Drawing.Size(33, 34)
        Me.KeyboardKey1.TabIndex = 0
        '
        'KeyboardKey34
        '
        Me.KeyboardKey34.key = "ت"
        Me.KeyboardKey34.Location = New System.Drawing.Point(270, 73)
        Me.KeyboardKey34.MaximumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey34.MinimumSize = New System.Drawing.Size(32, 34)
        Me.KeyboardKey34.Name = "KeyboardKey34"
        Me.KeyboardKey34.secondKey = "ـ"
        Me.KeyboardKey34.Size = New System.Drawing.Size(32, 34)
        Me.KeyboardKey34.TabIndex = 57
        '
        'keyboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.KeyboardKey34)
        Me.Controls.Add(Me.KeyboardKey57)
        Me.Controls.Add(Me.KeyboardKey56)
        Me.Controls.Add(Me.KeyboardKey55)
        Me.Controls.Add(Me.KeyboardKey42)
        Me.Controls.Add(Me.KeyboardKey43)
        Me.Controls.Add(Me.KeyboardKey44)
        Me.Controls.Add(Me.KeyboardKey45)
        Me.Controls.Add(Me.KeyboardKey46)
        Me.Controls.Add(Me.KeyboardKey47)
        Me.Controls.Add(Me.KeyboardKey48)
        Me.Controls.Add(Me.KeyboardKey49)
        Me.Controls.Add(Me.KeyboardKey50)
        Me.Controls.Add(Me.KeyboardKey51)
        Me.Controls.Add(Me.KeyboardKey52)
        Me.Controls.Add(Me.KeyboardKey53)
        Me.Controls.Add(Me.KeyboardKey54)
        Me.Controls.Add(Me.KeyboardKey29)
        Me.Controls.Add(Me.KeyboardKey30)
        Me.Controls.Add(Me.KeyboardKey31)
        Me.Controls.Add(Me.KeyboardKey32)
        Me.Controls.Add(Me.KeyboardKey33)
        Me.Controls.Add(Me.KeyboardKey35)
        Me.Controls.Add(Me.KeyboardKey36)
        Me.Controls.Add(Me.KeyboardKey37)
        Me.Controls.Add(Me.KeyboardKey38)
        Me.Controls.Add(Me.KeyboardKey39)
        Me.Controls.Add(Me.KeyboardKey40)
        Me.Controls.Add(Me.KeyboardKey41)
        Me.Controls.Add(Me.KeyboardKey15)
        Me.Controls.Add(Me.KeyboardKey16)
        Me.Controls.Add(Me.KeyboardKey17)
        Me.Controls.Add(Me.KeyboardKey18)
        Me.Controls.Add(Me.KeyboardKey19)
        Me.Controls.Add(Me.KeyboardKey20)
        Me.Controls.Add(Me.KeyboardKey21)
        Me.Controls.Add(Me.KeyboardKey22)
        Me.Controls.Add(Me.KeyboardKey23)
        Me.Controls.Add(Me.KeyboardKey24)
        Me.Controls.Add(Me.KeyboardKey25)
        Me.Controls.Add(Me.KeyboardKey26)
        Me.Controls.Add(Me.KeyboardKey27)
        Me.Controls.Add(Me.KeyboardKey28)
        Me.Controls.Add(Me.KeyboardKey14)
        Me.Controls.Add(Me.KeyboardKey13)
        Me.Controls.Add(Me.KeyboardKey7)
        Me.Controls.Add(Me.KeyboardKey8)
        Me.Controls.Add(Me.KeyboardKey9)
        Me.Controls.Add(Me.KeyboardKey10)
        Me.Controls.Add(Me.KeyboardKey11)
        Me.Controls.Add(Me.KeyboardKey12)
        Me.Controls.Add(Me.KeyboardKey4)
        Me.Controls.Add(Me.KeyboardKey5)
        Me.Controls.Add(Me.KeyboardKey6)
        Me.Controls.Add(Me.KeyboardKey3)
        Me.Controls.Add(Me.KeyboardKey2)
        Me.Controls.Add(Me.KeyboardKey1)
        Me.MaximumSize = New System.Drawing.Size(541, 181)
        Me.MinimumSize = New System.Drawing.Size(541, 181)
        Me.Name = "keyboard"
        Me.Size = New System.Drawing.Size(541, 181)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KeyboardKey1 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey2 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey3 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey4 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey5 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey6 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey7 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey8 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey9 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey10 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey11 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey12 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey13 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey14 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey15 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey16 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey17 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey18 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey19 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey20 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey21 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey22 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey23 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey24 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey25 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey26 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey27 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey28 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey29 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey30 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey31 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey32 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey33 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey35 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey36 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey37 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey38 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey39 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey40 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey41 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey43 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey44 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey45 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey46 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey47 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey48 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey49 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey50 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey51 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey52 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey53 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey54 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey42 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey55 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey56 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey57 As KeyboardKey.KeyboardKey
    Friend WithEvents KeyboardKey34 As KeyboardKey.KeyboardKey

End Class
