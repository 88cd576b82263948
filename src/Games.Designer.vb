<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Games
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Games))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.BTN_Cars = New System.Windows.Forms.Button()
        Me.BTN_Adventure = New System.Windows.Forms.Button()
        Me.BTN_Puzzle = New System.Windows.Forms.Button()
        Me.BTN_Thinks = New System.Windows.Forms.Button()
        Me.BTN_Sports = New System.Windows.Forms.Button()
        Me.BTN_Actions = New System.Windows.Forms.Button()
        Me.BTN_Girls = New System.Windows.Forms.Button()
        Me.BTN_Back = New System.Windows.Forms.Button()
        Me.brWeb = New myWebBrowser()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackgroundImage = Global.Kids.My.Resources.Resources.bk
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Cars)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Adventure)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Puzzle)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Thinks)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Sports)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Actions)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Girls)
        Me.FlowLayoutPanel1.Controls.Add(Me.BTN_Back)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 645)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1024, 123)
        Me.FlowLayoutPanel1.TabIndex = 13
        '
        'BTN_Cars
        '
        Me.BTN_Cars.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Cars.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Cars.BackgroundImage = CType(resources.GetObject("BTN_Cars.BackgroundImage"), System.Drawing.Image)
        Me.BTN_Cars.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Cars.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Cars.FlatAppearance.BorderSize = 0
        Me.BTN_Cars.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Cars.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Cars.Location = New System.Drawing.Point(901, 3)
        Me.BTN_Cars.Name = "BTN_Cars"
        Me.BTN_Cars.Size = New System.Drawing.Size(120, 115)
        Me.BTN_Cars.TabIndex = 5
        Me.BTN_Cars.UseVisualStyleBackColor = False
        '
        'BTN_Adventure
        '
        Me.BTN_Adventure.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Adventure.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Adventure.BackgroundImage = Global.Kids.My.Resources.Resources.BTN_Games_adventure
        Me.BTN_Adventure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Adventure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Adventure.FlatAppearance.BorderSize = 0
        Me.BTN_Adventure.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Adventure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Adventure.Location = New System.Drawing.Point(775, 3)
        Me.BTN_Adventure.Name = "BTN_Adventure"
        Me.BTN_Adventure.Size = New System.Drawing.Size(120, 115)
        Me.BTN_Adventure.TabIndex = 14
        Me.BTN_Adventure.UseVisualStyleBackColor = False
        '
        'BTN_Puzzle
        '
        Me.BTN_Puzzle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Puzzle.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Puzzle.BackgroundImage = CType(resources.GetObject("BTN_Puzzle.BackgroundImage"), System.Drawing.Image)
        Me.BTN_Puzzle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Puzzle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Puzzle.FlatAppearance.BorderSize = 0
        Me.BTN_Puzzle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Puzzle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Puzzle.Location = New System.Drawing.Point(649, 3)
        Me.BTN_Puzzle.Name = "BTN_Puzzle"
        Me.BTN_Puzzle.Size = New System.Drawing.Size(120, 115)
        Me.BTN_Puzzle.TabIndex = 12
        Me.BTN_Puzzle.UseVisualStyleBackColor = False
        '
        'BTN_Thinks
        '
        Me.BTN_Thinks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Thinks.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Thinks.BackgroundImage = CType(resources.GetObject("BTN_Thinks.BackgroundImage"), System.Drawing.Image)
        Me.BTN_Thinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Thinks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Thinks.FlatAppearance.BorderSize = 0
        Me.BTN_Thinks.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Thinks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Thinks.Location = New System.Drawing.Point(523, 3)
        Me.BTN_Thinks.Name = "BTN_Thinks"
        Me.BTN_Thinks.Size = New System.Drawing.Size(120, 115)
        Me.BTN_Thinks.TabIndex = 7
        Me.BTN_Thinks.UseVisualStyleBackColor = False
        '
        'BTN_Sports
        '
        Me.BTN_Sports.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Sports.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Sports.BackgroundImage = Global.Kids.My.Resources.Resources.BTN_Games_Sport
        Me.BTN_Sports.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Sports.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Sports.FlatAppearance.BorderSize = 0
        Me.BTN_Sports.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Sports.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Sports.Location = New System.Drawing.Point(397, 3)
        Me.BTN_Sports.Name = "BTN_Sports"
        Me.BTN_Sports.Size = New System.Drawing.Size(120, 115)
        Me.BTN_Sports.TabIndex = 8
        Me.BTN_Sports.UseVisualStyleBackColor = False
        '
        'BTN_Actions
        '
        Me.BTN_Actions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Actions.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Actions.BackgroundImage = Global.Kids.My.Resources.Resources.BTN_Games_Action
        Me.BTN_Actions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Actions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Actions.FlatAppearance.BorderSize = 0
        Me.BTN_Actions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Actions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Actions.Location = New System.Drawing.Point(271, 3)
        Me.BTN_Actions.Name = "BTN_Actions"
        Me.BTN_Actions.Size = New System.Drawing.Size(120, 115)
        Me.BTN_Actions.TabIndex = 9
        Me.BTN_Actions.UseVisualStyleBackColor = False
        '
        'BTN_Girls
        '
        Me.BTN_Girls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Girls.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Girls.BackgroundImage = Global.Kids.My.Resources.Resources.BTN_Games_Gilrs
        Me.BTN_Girls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Girls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Girls.FlatAppearance.BorderSize = 0
        Me.BTN_Girls.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Girls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Girls.Location = New System.Drawing.Point(145, 3)
        Me.BTN_Girls.Name = "BTN_Girls"
        Me.BTN_Girls.Size = New System.Drawing.Size(120, 115)
        Me.BTN_Girls.TabIndex = 10
        Me.BTN_Girls.UseVisualStyleBackColor = False
        '
        'BTN_Back
        '
        Me.BTN_Back.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BTN_Back.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Back.BackgroundImage = Global.Kids.My.Resources.Resources.BTN_Back
        Me.BTN_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Back.FlatAppearance.BorderSize = 0
        Me.BTN_Back.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BTN_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Back.Location = New System.Drawing.Point(19, 4)
        Me.BTN_Back.Name = "BTN_Back"
        Me.BTN_Back.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_Back.Size = New System.Drawing.Size(120, 113)
        Me.BTN_Back.TabIndex = 15
        Me.BTN_Back.UseVisualStyleBackColor = False
        '
        'brWeb
        '
        Me.brWeb.AccessibleRole = System.Windows.Forms.AccessibleRole.Animation
        Me.brWeb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.brWeb.IsWebBrowserContextMenuEnabled = False
        Me.brWeb.Location = New System.Drawing.Point(0, 0)
        Me.brWeb.Name = "brWeb"
        Me.brWeb.Size = New System.Drawing.Size(1024, 643)
        Me.brWeb.TabIndex = 14
        '
        'Games
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.brWeb)
        Me.Name = "Games"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BTN_Cars As System.Windows.Forms.Button
    Friend WithEvents BTN_Thinks As System.Windows.Forms.Button
    Friend WithEvents BTN_Sports As System.Windows.Forms.Button
    Friend WithEvents BTN_Actions As System.Windows.Forms.Button
    Friend WithEvents BTN_Girls As System.Windows.Forms.Button
    Friend WithEvents BTN_Puzzle As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents brWeb As myWebBrowser
    Friend WithEvents BTN_Adventure As System.Windows.Forms.Button
    Friend WithEvents BTN_Back As System.Windows.Forms.Button

End Class
