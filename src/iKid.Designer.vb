<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class iKid
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.PicAnimation = New System.Windows.Forms.PictureBox()
        Me.BtnGames = New System.Windows.Forms.Button()
        Me.BtnStories = New System.Windows.Forms.Button()
        Me.BtnLearning = New System.Windows.Forms.Button()
        Me.BtnOptions = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PanelMenu.SuspendLayout()
        CType(Me.PicAnimation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelMenu
        '
        Me.PanelMenu.BackgroundImage = Global.Kids.My.Resources.Resources.bk
        Me.PanelMenu.Controls.Add(Me.PicAnimation)
        Me.PanelMenu.Controls.Add(Me.BtnGames)
        Me.PanelMenu.Controls.Add(Me.BtnStories)
        Me.PanelMenu.Controls.Add(Me.BtnLearning)
        Me.PanelMenu.Controls.Add(Me.BtnOptions)
        Me.PanelMenu.Controls.Add(Me.BtnExit)
        Me.PanelMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMenu.Location = New System.Drawing.Point(0, 0)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(1024, 768)
        Me.PanelMenu.TabIndex = 0
        '
        'PicAnimation
        '
        Me.PicAnimation.Image = Global.Kids.My.Resources.Resources.Animation
        Me.PicAnimation.Location = New System.Drawing.Point(312, 60)
        Me.PicAnimation.Name = "PicAnimation"
        Me.PicAnimation.Size = New System.Drawing.Size(400, 300)
        Me.PicAnimation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAnimation.TabIndex = 5
        Me.PicAnimation.TabStop = False
        '
        'BtnGames
        '
        Me.BtnGames.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnGames.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.BtnGames.Location = New System.Drawing.Point(72, 440)
        Me.BtnGames.Name = "BtnGames"
        Me.BtnGames.Size = New System.Drawing.Size(160, 80)
        Me.BtnGames.TabIndex = 0
        Me.BtnGames.Text = "משחקים"
        Me.BtnGames.UseVisualStyleBackColor = True
        '
        'BtnStories
        '
        Me.BtnStories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnStories.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.BtnStories.Location = New System.Drawing.Point(252, 440)
        Me.BtnStories.Name = "BtnStories"
        Me.BtnStories.Size = New System.Drawing.Size(160, 80)
        Me.BtnStories.TabIndex = 1
        Me.BtnStories.Text = "סיפורים"
        Me.BtnStories.UseVisualStyleBackColor = True
        '
        'BtnLearning
        '
        Me.BtnLearning.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnLearning.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.BtnLearning.Location = New System.Drawing.Point(432, 440)
        Me.BtnLearning.Name = "BtnLearning"
        Me.BtnLearning.Size = New System.Drawing.Size(160, 80)
        Me.BtnLearning.TabIndex = 2
        Me.BtnLearning.Text = "לימודים"
        Me.BtnLearning.UseVisualStyleBackColor = True
        '
        'BtnOptions
        '
        Me.BtnOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.BtnOptions.Location = New System.Drawing.Point(612, 440)
        Me.BtnOptions.Name = "BtnOptions"
        Me.BtnOptions.Size = New System.Drawing.Size(160, 80)
        Me.BtnOptions.TabIndex = 3
        Me.BtnOptions.Text = "הגדרות"
        Me.BtnOptions.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(792, 440)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(160, 80)
        Me.BtnExit.TabIndex = 4
        Me.BtnExit.Text = "יציאה"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'iKid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PanelMenu)
        Me.Name = "iKid"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kids"
        Me.PanelMenu.ResumeLayout(False)
        CType(Me.PicAnimation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelMenu As System.Windows.Forms.Panel
    Friend WithEvents PicAnimation As System.Windows.Forms.PictureBox
    Friend WithEvents BtnGames As System.Windows.Forms.Button
    Friend WithEvents BtnStories As System.Windows.Forms.Button
    Friend WithEvents BtnLearning As System.Windows.Forms.Button
    Friend WithEvents BtnOptions As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
End Class
