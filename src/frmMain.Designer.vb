<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("好友", System.Windows.Forms.HorizontalAlignment.Left)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripComboBoxWait = New System.Windows.Forms.ToolStripComboBox()
        Me.使用必读ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.加入QQ群ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TextBoxMessage = New System.Windows.Forms.TextBox()
        Me.chkRand = New System.Windows.Forms.CheckBox()
        Me.chkDate = New System.Windows.Forms.CheckBox()
        Me.chkTime = New System.Windows.Forms.CheckBox()
        Me.chkName = New System.Windows.Forms.CheckBox()
        Me.ButtonFriends = New System.Windows.Forms.Button()
        Me.ButtonSend = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBoxWait, Me.使用必读ToolStripMenuItem, Me.关于ToolStripMenuItem, Me.加入QQ群ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(602, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripComboBoxWait
        '
        Me.ToolStripComboBoxWait.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBoxWait.Items.AddRange(New Object() {"1秒", "3秒", "5秒", "10秒"})
        Me.ToolStripComboBoxWait.Name = "ToolStripComboBoxWait"
        Me.ToolStripComboBoxWait.Size = New System.Drawing.Size(80, 24)
        Me.ToolStripComboBoxWait.ToolTipText = "获取好友时，重新载入网页后等待的秒数"
        '
        '使用必读ToolStripMenuItem
        '
        Me.使用必读ToolStripMenuItem.Name = "使用必读ToolStripMenuItem"
        Me.使用必读ToolStripMenuItem.Size = New System.Drawing.Size(81, 24)
        Me.使用必读ToolStripMenuItem.Text = "使用必读"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(51, 24)
        Me.关于ToolStripMenuItem.Text = "关于"
        '
        '加入QQ群ToolStripMenuItem
        '
        Me.加入QQ群ToolStripMenuItem.Name = "加入QQ群ToolStripMenuItem"
        Me.加入QQ群ToolStripMenuItem.Size = New System.Drawing.Size(83, 24)
        Me.加入QQ群ToolStripMenuItem.Text = "加入QQ群"
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Location = New System.Drawing.Point(12, 36)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(0, 15)
        Me.LabelName.TabIndex = 1
        '
        'ListView1
        '
        Me.ListView1.CheckBoxes = True
        ListViewGroup1.Header = "好友"
        ListViewGroup1.Name = "ListViewGroupFriend"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1})
        Me.ListView1.Location = New System.Drawing.Point(12, 60)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(260, 380)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.SmallIcon
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'TextBoxMessage
        '
        Me.TextBoxMessage.Location = New System.Drawing.Point(284, 60)
        Me.TextBoxMessage.Multiline = True
        Me.TextBoxMessage.Name = "TextBoxMessage"
        Me.TextBoxMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMessage.Size = New System.Drawing.Size(306, 260)
        Me.TextBoxMessage.TabIndex = 3
        '
        'chkRand
        '
        Me.chkRand.AutoSize = True
        Me.chkRand.Location = New System.Drawing.Point(284, 330)
        Me.chkRand.Name = "chkRand"
        Me.chkRand.Size = New System.Drawing.Size(141, 19)
        Me.chkRand.TabIndex = 4
        Me.chkRand.Text = "随机内容 #RAND#"
        Me.chkRand.UseVisualStyleBackColor = True
        '
        'chkDate
        '
        Me.chkDate.AutoSize = True
        Me.chkDate.Location = New System.Drawing.Point(440, 330)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.Size = New System.Drawing.Size(101, 19)
        Me.chkDate.TabIndex = 5
        Me.chkDate.Text = "日期 #RQ#"
        Me.chkDate.UseVisualStyleBackColor = True
        '
        'chkTime
        '
        Me.chkTime.AutoSize = True
        Me.chkTime.Location = New System.Drawing.Point(284, 360)
        Me.chkTime.Name = "chkTime"
        Me.chkTime.Size = New System.Drawing.Size(101, 19)
        Me.chkTime.TabIndex = 6
        Me.chkTime.Text = "时间 #SJ#"
        Me.chkTime.UseVisualStyleBackColor = True
        '
        'chkName
        '
        Me.chkName.AutoSize = True
        Me.chkName.Location = New System.Drawing.Point(440, 360)
        Me.chkName.Name = "chkName"
        Me.chkName.Size = New System.Drawing.Size(117, 19)
        Me.chkName.TabIndex = 7
        Me.chkName.Text = "名称 #NAME#"
        Me.chkName.UseVisualStyleBackColor = True
        '
        'ButtonFriends
        '
        Me.ButtonFriends.Location = New System.Drawing.Point(284, 405)
        Me.ButtonFriends.Name = "ButtonFriends"
        Me.ButtonFriends.Size = New System.Drawing.Size(140, 35)
        Me.ButtonFriends.TabIndex = 8
        Me.ButtonFriends.Text = "获取好友"
        Me.ButtonFriends.UseVisualStyleBackColor = True
        '
        'ButtonSend
        '
        Me.ButtonSend.Location = New System.Drawing.Point(450, 405)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(140, 35)
        Me.ButtonSend.TabIndex = 9
        Me.ButtonSend.Text = "发送"
        Me.ButtonSend.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 453)
        Me.Controls.Add(Me.ButtonSend)
        Me.Controls.Add(Me.ButtonFriends)
        Me.Controls.Add(Me.chkName)
        Me.Controls.Add(Me.chkTime)
        Me.Controls.Add(Me.chkDate)
        Me.Controls.Add(Me.chkRand)
        Me.Controls.Add(Me.TextBoxMessage)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.LabelName)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "邦宁微信助手"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripComboBoxWait As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents 使用必读ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 加入QQ群ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TextBoxMessage As System.Windows.Forms.TextBox
    Friend WithEvents chkRand As System.Windows.Forms.CheckBox
    Friend WithEvents chkDate As System.Windows.Forms.CheckBox
    Friend WithEvents chkTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkName As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonFriends As System.Windows.Forms.Button
    Friend WithEvents ButtonSend As System.Windows.Forms.Button
End Class
