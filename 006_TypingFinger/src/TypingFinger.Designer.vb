<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TypingFinger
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TypingFinger))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.image = New System.Windows.Forms.PictureBox
        CType(Me.image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "RightBaby.png")
        Me.ImageList.Images.SetKeyName(1, "RightHand.png")
        Me.ImageList.Images.SetKeyName(2, "RightIndex.png")
        Me.ImageList.Images.SetKeyName(3, "RightMiddle.png")
        Me.ImageList.Images.SetKeyName(4, "RightRing.png")
        Me.ImageList.Images.SetKeyName(5, "RightThumb.png")
        Me.ImageList.Images.SetKeyName(6, "blank.png")
        '
        'image
        '
        Me.image.Location = New System.Drawing.Point(1, 1)
        Me.image.MaximumSize = New System.Drawing.Size(160, 158)
        Me.image.MinimumSize = New System.Drawing.Size(160, 158)
        Me.image.Name = "image"
        Me.image.Size = New System.Drawing.Size(160, 158)
        Me.image.TabIndex = 0
        Me.image.TabStop = False
        '
        'TypingFinger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.image)
        Me.MaximumSize = New System.Drawing.Size(160, 158)
        Me.MinimumSize = New System.Drawing.Size(160, 158)
        Me.Name = "TypingFinger"
        Me.Size = New System.Drawing.Size(160, 158)
        CType(Me.image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents image As System.Windows.Forms.PictureBox

End Class
