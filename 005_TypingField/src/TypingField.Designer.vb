<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TypingField
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.screen = New System.Windows.Forms.RichTextBox
        Me.input = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'screen
        '
        Me.screen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.screen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.screen.Location = New System.Drawing.Point(5, 4)
        Me.screen.Name = "screen"
        Me.screen.ReadOnly = True
        Me.screen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.screen.Size = New System.Drawing.Size(617, 110)
        Me.screen.TabIndex = 1
        Me.screen.Text = ""
        '
        'input
        '
        Me.input.AutoWordSelection = True
        Me.input.BackColor = System.Drawing.Color.White
        Me.input.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input.Location = New System.Drawing.Point(5, 113)
        Me.input.Name = "input"
        Me.input.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.input.Size = New System.Drawing.Size(617, 110)
        Me.input.TabIndex = 0
        Me.input.Text = ""
        '
        'TypingField
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.input)
        Me.Controls.Add(Me.screen)
        Me.MinimumSize = New System.Drawing.Size(625, 226)
        Me.Name = "TypingField"
        Me.Size = New System.Drawing.Size(625, 226)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents screen As System.Windows.Forms.RichTextBox
    Friend WithEvents input As System.Windows.Forms.RichTextBox

End Class
