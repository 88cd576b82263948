<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stories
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stories))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Btn_Legend = New System.Windows.Forms.Button()
        Me.Btn_Moral = New System.Windows.Forms.Button()
        Me.Btn_Bible = New System.Windows.Forms.Button()
        Me.Btn_AlefLyla = New System.Windows.Forms.Button()
        Me.Btn_Adventure = New System.Windows.Forms.Button()
        Me.Btn_English = New System.Windows.Forms.Button()
        Me.Btn_Babies = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Btn_Back = New System.Windows.Forms.Button()
        Me.brWeb = New Kids.myWebBrowser()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "wallpaper_open_season_03_1280.jpg")
        Me.ImageList1.Images.SetKeyName(1, "wallpaper_burnout_dominator_01_1280.jpg")
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackgroundImage = My.Resources.Resources.bk
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_Legend)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_Moral)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_Bible)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_AlefLyla)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_Adventure)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_English)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_Babies)
        Me.FlowLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 645)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1024, 123)
        Me.FlowLayoutPanel1.TabIndex = 13
        '
        'Btn_Legend
        '
        Me.Btn_Legend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Legend.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Legend.BackgroundImage = My.Resources.Resources.BTN_Stories_Legend
        Me.Btn_Legend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Legend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Legend.FlatAppearance.BorderSize = 0
        Me.Btn_Legend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_Legend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Legend.Location = New System.Drawing.Point(901, 3)
        Me.Btn_Legend.Name = "Btn_Legend"
        Me.Btn_Legend.Size = New System.Drawing.Size(120, 115)
        Me.Btn_Legend.TabIndex = 5
        Me.Btn_Legend.UseVisualStyleBackColor = False
        '
        'Btn_Moral
        '
        Me.Btn_Moral.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Moral.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Moral.BackgroundImage = My.Resources.Resources.BTN_Stories_Moral
        Me.Btn_Moral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Moral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Moral.FlatAppearance.BorderSize = 0
        Me.Btn_Moral.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_Moral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Moral.Location = New System.Drawing.Point(775, 3)
        Me.Btn_Moral.Name = "Btn_Moral"
        Me.Btn_Moral.Size = New System.Drawing.Size(120, 115)
        Me.Btn_Moral.TabIndex = 15
        Me.Btn_Moral.UseVisualStyleBackColor = False
        '
        'Btn_Bible
        '
        Me.Btn_Bible.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Bible.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Bible.BackgroundImage = My.Resources.Resources.BTN_Stories_Bible
        Me.Btn_Bible.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Bible.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Bible.FlatAppearance.BorderSize = 0
        Me.Btn_Bible.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_Bible.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Bible.Location = New System.Drawing.Point(649, 3)
        Me.Btn_Bible.Name = "Btn_Bible"
        Me.Btn_Bible.Size = New System.Drawing.Size(120, 115)
        Me.Btn_Bible.TabIndex = 16
        Me.Btn_Bible.UseVisualStyleBackColor = False
        '
        'Btn_AlefLyla
        '
        Me.Btn_AlefLyla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AlefLyla.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AlefLyla.BackgroundImage = My.Resources.Resources.BTN_Stories_Alef_Lyla
        Me.Btn_AlefLyla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_AlefLyla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AlefLyla.FlatAppearance.BorderSize = 0
        Me.Btn_AlefLyla.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_AlefLyla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_AlefLyla.Location = New System.Drawing.Point(523, 3)
        Me.Btn_AlefLyla.Name = "Btn_AlefLyla"
        Me.Btn_AlefLyla.Size = New System.Drawing.Size(120, 115)
        Me.Btn_AlefLyla.TabIndex = 17
        Me.Btn_AlefLyla.UseVisualStyleBackColor = False
        '
        'Btn_Adventure
        '
        Me.Btn_Adventure.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Adventure.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Adventure.BackgroundImage = My.Resources.Resources.BTN_Stories_Adventure
        Me.Btn_Adventure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Adventure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Adventure.FlatAppearance.BorderSize = 0
        Me.Btn_Adventure.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_Adventure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Adventure.Location = New System.Drawing.Point(397, 3)
        Me.Btn_Adventure.Name = "Btn_Adventure"
        Me.Btn_Adventure.Size = New System.Drawing.Size(120, 115)
        Me.Btn_Adventure.TabIndex = 18
        Me.Btn_Adventure.UseVisualStyleBackColor = False
        '
        'Btn_English
        '
        Me.Btn_English.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_English.BackColor = System.Drawing.Color.Transparent
        Me.Btn_English.BackgroundImage = My.Resources.Resources.BTN_Stories_English
        Me.Btn_English.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_English.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_English.FlatAppearance.BorderSize = 0
        Me.Btn_English.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_English.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_English.Location = New System.Drawing.Point(271, 3)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(120, 115)
        Me.Btn_English.TabIndex = 19
        Me.Btn_English.UseVisualStyleBackColor = False
        '
        'Btn_Babies
        '
        Me.Btn_Babies.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Babies.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Babies.BackgroundImage = My.Resources.Resources.BTN_Stories_Babies
        Me.Btn_Babies.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Babies.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Babies.FlatAppearance.BorderSize = 0
        Me.Btn_Babies.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_Babies.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Babies.Location = New System.Drawing.Point(145, 3)
        Me.Btn_Babies.Name = "Btn_Babies"
        Me.Btn_Babies.Size = New System.Drawing.Size(120, 115)
        Me.Btn_Babies.TabIndex = 20
        Me.Btn_Babies.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.Btn_Back)
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(18, 3)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(121, 115)
        Me.FlowLayoutPanel2.TabIndex = 13
        '
        'Btn_Back
        '
        Me.Btn_Back.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn_Back.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Back.BackgroundImage = My.Resources.Resources.BTN_Back
        Me.Btn_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back.FlatAppearance.BorderSize = 0
        Me.Btn_Back.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Back.Location = New System.Drawing.Point(3, 3)
        Me.Btn_Back.Name = "Btn_Back"
        Me.Btn_Back.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Btn_Back.Size = New System.Drawing.Size(120, 113)
        Me.Btn_Back.TabIndex = 11
        Me.Btn_Back.UseVisualStyleBackColor = False
        '
        'brWeb
        '
        Me.brWeb.AllowWebBrowserDrop = False
        Me.brWeb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brWeb.IsWebBrowserContextMenuEnabled = False
        Me.brWeb.Location = New System.Drawing.Point(0, 0)
        Me.brWeb.Name = "brWeb"
        Me.brWeb.Size = New System.Drawing.Size(1024, 645)
        Me.brWeb.TabIndex = 15
        '
        'Stories
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.brWeb)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Stories"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Btn_Legend As System.Windows.Forms.Button
    Friend WithEvents Btn_Back As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents brWeb As Kids.myWebBrowser
    Friend WithEvents Btn_Moral As System.Windows.Forms.Button
    Friend WithEvents Btn_Bible As System.Windows.Forms.Button
    Friend WithEvents Btn_AlefLyla As System.Windows.Forms.Button
    Friend WithEvents Btn_Adventure As System.Windows.Forms.Button
    Friend WithEvents Btn_English As System.Windows.Forms.Button
    Friend WithEvents Btn_Babies As System.Windows.Forms.Button
End Class
