<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Learning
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
    'Do not use the code editor to modify it.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Learning))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Btn_AlefBet = New System.Windows.Forms.Button
        Me.Btn_CalcSimple = New System.Windows.Forms.Button
        Me.Btn_Calc = New System.Windows.Forms.Button
        Me.Btn_ABC = New System.Windows.Forms.Button
        Me.Btn_English = New System.Windows.Forms.Button
        Me.Btn_AnimalColor = New System.Windows.Forms.Button
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.Btn_Back = New System.Windows.Forms.Button
        Me.brWeb = New Kids.myWebBrowser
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
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_AlefBet)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_CalcSimple)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_Calc)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_ABC)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_English)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_AnimalColor)
        Me.FlowLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 645)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1024, 123)
        Me.FlowLayoutPanel1.TabIndex = 13
        '
        'Btn_AlefBet
        '
        Me.Btn_AlefBet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AlefBet.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AlefBet.BackgroundImage = My.Resources.Resources.BTN_Learning_AlefBet
        Me.Btn_AlefBet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_AlefBet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AlefBet.FlatAppearance.BorderSize = 0
        Me.Btn_AlefBet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_AlefBet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_AlefBet.Location = New System.Drawing.Point(901, 3)
        Me.Btn_AlefBet.Name = "Btn_AlefBet"
        Me.Btn_AlefBet.Size = New System.Drawing.Size(120, 115)
        Me.Btn_AlefBet.TabIndex = 5
        Me.Btn_AlefBet.UseVisualStyleBackColor = False
        '
        'Btn_CalcSimple
        '
        Me.Btn_CalcSimple.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_CalcSimple.BackColor = System.Drawing.Color.Transparent
        Me.Btn_CalcSimple.BackgroundImage = My.Resources.Resources.BTN_Learning_Calc1
        Me.Btn_CalcSimple.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_CalcSimple.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_CalcSimple.FlatAppearance.BorderSize = 0
        Me.Btn_CalcSimple.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_CalcSimple.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_CalcSimple.Location = New System.Drawing.Point(775, 3)
        Me.Btn_CalcSimple.Name = "Btn_CalcSimple"
        Me.Btn_CalcSimple.Size = New System.Drawing.Size(120, 115)
        Me.Btn_CalcSimple.TabIndex = 17
        Me.Btn_CalcSimple.UseVisualStyleBackColor = False
        '
        'Btn_Calc
        '
        Me.Btn_Calc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Calc.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Calc.BackgroundImage = My.Resources.Resources.BTN_Learning_CalcAdv1
        Me.Btn_Calc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Calc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Calc.FlatAppearance.BorderSize = 0
        Me.Btn_Calc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_Calc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Calc.Location = New System.Drawing.Point(649, 3)
        Me.Btn_Calc.Name = "Btn_Calc"
        Me.Btn_Calc.Size = New System.Drawing.Size(120, 115)
        Me.Btn_Calc.TabIndex = 16
        Me.Btn_Calc.UseVisualStyleBackColor = False
        '
        'Btn_ABC
        '
        Me.Btn_ABC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_ABC.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ABC.BackgroundImage = My.Resources.Resources.BTN_Learning_ABC
        Me.Btn_ABC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_ABC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ABC.FlatAppearance.BorderSize = 0
        Me.Btn_ABC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_ABC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_ABC.Location = New System.Drawing.Point(523, 3)
        Me.Btn_ABC.Name = "Btn_ABC"
        Me.Btn_ABC.Size = New System.Drawing.Size(120, 115)
        Me.Btn_ABC.TabIndex = 15
        Me.Btn_ABC.UseVisualStyleBackColor = False
        '
        'Btn_English
        '
        Me.Btn_English.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_English.BackColor = System.Drawing.Color.Transparent
        Me.Btn_English.BackgroundImage = My.Resources.Resources.BTN_Learning_English
        Me.Btn_English.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_English.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_English.FlatAppearance.BorderSize = 0
        Me.Btn_English.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_English.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_English.Location = New System.Drawing.Point(397, 3)
        Me.Btn_English.Name = "Btn_English"
        Me.Btn_English.Size = New System.Drawing.Size(120, 115)
        Me.Btn_English.TabIndex = 16
        Me.Btn_English.UseVisualStyleBackColor = False
        '
        'Btn_AnimalColor
        '
        Me.Btn_AnimalColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AnimalColor.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AnimalColor.BackgroundImage = My.Resources.Resources.BTN_Learning_AnimalColor
        Me.Btn_AnimalColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_AnimalColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AnimalColor.FlatAppearance.BorderSize = 0
        Me.Btn_AnimalColor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Btn_AnimalColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_AnimalColor.Location = New System.Drawing.Point(271, 3)
        Me.Btn_AnimalColor.Name = "Btn_AnimalColor"
        Me.Btn_AnimalColor.Size = New System.Drawing.Size(120, 115)
        Me.Btn_AnimalColor.TabIndex = 18
        Me.Btn_AnimalColor.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.Btn_Back)
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(262, 115)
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
        Me.brWeb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brWeb.IsWebBrowserContextMenuEnabled = False
        Me.brWeb.Location = New System.Drawing.Point(0, 0)
        Me.brWeb.Name = "brWeb"
        Me.brWeb.Size = New System.Drawing.Size(1024, 645)
        Me.brWeb.TabIndex = 15
        '
        'Learning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.brWeb)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Learning"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Btn_AlefBet As System.Windows.Forms.Button
    Friend WithEvents Btn_Back As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents brWeb As Kids.myWebBrowser
    Friend WithEvents Btn_ABC As System.Windows.Forms.Button
    Friend WithEvents Btn_Calc As System.Windows.Forms.Button
    Friend WithEvents Btn_CalcSimple As System.Windows.Forms.Button
    Friend WithEvents Btn_English As System.Windows.Forms.Button
    Friend WithEvents Btn_AnimalColor As System.Windows.Forms.Button

End Class
