<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LearningList = New System.Windows.Forms.CheckedListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StoriesList = New System.Windows.Forms.CheckedListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GamesList = New System.Windows.Forms.CheckedListBox()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TPassWord = New System.Windows.Forms.TextBox()
        Me.LockSys = New System.Windows.Forms.CheckBox()
        Me.ExitCodeW = New System.Windows.Forms.CheckBox()
        Me.Animation = New System.Windows.Forms.CheckBox()
        Me.Voice = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.LearningList)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.StoriesList)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.GamesList)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(367, 182)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "סינון תכנים"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(12, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 14)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "לימודים פעילים :"
        '
        'LearningList
        '
        Me.LearningList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LearningList.CheckOnClick = True
        Me.LearningList.FormattingEnabled = True
        Me.LearningList.Items.AddRange(New Object() {"אלף בית", "חשבון פשוט", "חשבון מורכב", "ABC", "אנגלית", "חיות וצבעים"})
        Me.LearningList.Location = New System.Drawing.Point(11, 35)
        Me.LearningList.Name = "LearningList"
        Me.LearningList.Size = New System.Drawing.Size(99, 139)
        Me.LearningList.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(147, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 14)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "סיפורים פעילים :"
        '
        'StoriesList
        '
        Me.StoriesList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StoriesList.CheckOnClick = True
        Me.StoriesList.FormattingEnabled = True
        Me.StoriesList.Items.AddRange(New Object() {"אגדות", "מוסרי השכל", "תנ""ך", "אלף לילה ולילה", "הרפתקאות", "אנגלית", "טיף וטף"})
        Me.StoriesList.Location = New System.Drawing.Point(126, 35)
        Me.StoriesList.Name = "StoriesList"
        Me.StoriesList.Size = New System.Drawing.Size(118, 139)
        Me.StoriesList.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(262, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "משחקים פעילים :"
        '
        'GamesList
        '
        Me.GamesList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GamesList.CheckOnClick = True
        Me.GamesList.FormattingEnabled = True
        Me.GamesList.Items.AddRange(New Object() {"מירוצים", "הרפתקאות", "פזאלים", "מחשבה", "ספורט", "פעולה", "בנות"})
        Me.GamesList.Location = New System.Drawing.Point(262, 35)
        Me.GamesList.Name = "GamesList"
        Me.GamesList.Size = New System.Drawing.Size(97, 139)
        Me.GamesList.TabIndex = 0
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(320, 208)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(49, 23)
        Me.BtnExit.TabIndex = 9
        Me.BtnExit.Text = "בטל"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(259, 208)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(58, 23)
        Me.BtnSave.TabIndex = 8
        Me.BtnSave.Text = "שמור"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(375, 208)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TPassWord)
        Me.TabPage2.Controls.Add(Me.LockSys)
        Me.TabPage2.Controls.Add(Me.ExitCodeW)
        Me.TabPage2.Controls.Add(Me.Animation)
        Me.TabPage2.Controls.Add(Me.Voice)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(367, 182)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "הגדרות תוכנה"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TPassWord
        '
        Me.TPassWord.Location = New System.Drawing.Point(114, 67)
        Me.TPassWord.Name = "TPassWord"
        Me.TPassWord.Size = New System.Drawing.Size(100, 20)
        Me.TPassWord.TabIndex = 5
        Me.TPassWord.Visible = False
        '
        'LockSys
        '
        Me.LockSys.Location = New System.Drawing.Point(42, 93)
        Me.LockSys.Name = "LockSys"
        Me.LockSys.Size = New System.Drawing.Size(317, 17)
        Me.LockSys.TabIndex = 4
        Me.LockSys.Text = "נעילת כפתורי מערכת (מומלץ לילדים קטנים)"
        Me.LockSys.UseVisualStyleBackColor = True
        '
        'ExitCodeW
        '
        Me.ExitCodeW.Location = New System.Drawing.Point(42, 70)
        Me.ExitCodeW.Name = "ExitCodeW"
        Me.ExitCodeW.Size = New System.Drawing.Size(317, 17)
        Me.ExitCodeW.TabIndex = 3
        Me.ExitCodeW.Text = "קוד יציאה/הגדרות"
        Me.ExitCodeW.UseVisualStyleBackColor = True
        '
        'Animation
        '
        Me.Animation.Location = New System.Drawing.Point(42, 24)
        Me.Animation.Name = "Animation"
        Me.Animation.Size = New System.Drawing.Size(317, 17)
        Me.Animation.TabIndex = 1
        Me.Animation.Text = "מיקי מאוס אנימציה"
        Me.Animation.UseVisualStyleBackColor = True
        '
        'Voice
        '
        Me.Voice.Location = New System.Drawing.Point(42, 47)
        Me.Voice.Name = "Voice"
        Me.Voice.Size = New System.Drawing.Size(317, 17)
        Me.Voice.TabIndex = 0
        Me.Voice.Text = "קול הסבר פעיל"
        Me.Voice.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(367, 182)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "תמיכה"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 234)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Options"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "הגדרות"
        Me.TopMost = True
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LearningList As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StoriesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents LockSys As System.Windows.Forms.CheckBox
    Friend WithEvents ExitCodeW As System.Windows.Forms.CheckBox
    Friend WithEvents Animation As System.Windows.Forms.CheckBox
    Friend WithEvents Voice As System.Windows.Forms.CheckBox
    Public WithEvents GamesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents TPassWord As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
End Class
