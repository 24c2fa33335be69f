Imports System.Reflection
Imports Xunit

' The parts are WinForms controls that share one display: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes every message box that opens while it lives, keeping each box's text. A message box
''' waits for OK, so a test whose code shows one would hang without it.
''' </summary>
Public Class MessageBoxCloser
    Implements IDisposable

    Public ReadOnly texts As New List(Of String)
    Private WithEvents timer As New Windows.Forms.Timer With {.Interval = 100}

    Public Sub New()
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                texts.Add(CStr(text.GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' Mono cannot take Arabic from X, so characters reach a control as key messages posted in
''' process, and its own handlers run as they do for a user.
''' </summary>
Public Module Typist
    Private ReadOnly msgType As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Msg")
    Private ReadOnly post As MethodInfo = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(IntPtr), msgType, GetType(IntPtr), GetType(IntPtr)}, Nothing)

    Public Sub send(ByVal target As Control, ByVal msg As Integer, ByVal wParam As Integer)
        post.Invoke(Nothing, New Object() {target.Handle, [Enum].ToObject(msgType, msg), New IntPtr(wParam), IntPtr.Zero})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Each character is a press (WM_CHAR) then a release (WM_KEYUP).
    ''' </summary>
    Public Sub typeText(ByVal target As Control, ByVal text As String)
        For Each c As Char In text
            send(target, &H102, AscW(c))
            send(target, &H101, 0)
        Next
    End Sub

    ''' <summary>
    ''' Shows the control in a window, laid out in the font that the parts were designed for.
    ''' </summary>
    Public Function showInWindow(ByVal control As Control) As Form
        Dim window As New Form With {.Font = New Font("Liberation Sans", 8.25!), .ClientSize = New Size(900, 450)}
        window.Controls.Add(control)
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    Public Function writeFile(ByVal text As String) As String
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, text)
        Return file
    End Function

    Public Function colourAt(ByVal picture As Image, ByVal x As Integer, ByVal y As Integer) As Integer
        Return CType(picture, Bitmap).GetPixel(x, y).ToArgb()
    End Function
End Module
