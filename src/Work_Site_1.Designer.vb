<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Work_Site_1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_Time = New System.Windows.Forms.Label
        Me.lb_Blocks = New System.Windows.Forms.ListBox
        Me.CorrectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.WorkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Block_Brush = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.pb_Yellow_1 = New System.Windows.Forms.PictureBox
        Me.pb_Yellow_2 = New System.Windows.Forms.PictureBox
        Me.pb_Yellow_3 = New System.Windows.Forms.PictureBox
        Me.pb_Yellow_4 = New System.Windows.Forms.PictureBox
        Me.pb_Yellow_5 = New System.Windows.Forms.PictureBox
        Me.pb_Yellow_6 = New System.Windows.Forms.PictureBox
        Me.pb_Forklift = New System.Windows.Forms.PictureBox
        Me.pb_Red_1 = New System.Windows.Forms.PictureBox
        Me.pb_Red_2 = New System.Windows.Forms.PictureBox
        Me.pb_Red_3 = New System.Windows.Forms.PictureBox
        Me.pb_Red_4 = New System.Windows.Forms.PictureBox
        Me.pb_Purple_1 = New System.Windows.Forms.PictureBox
        Me.pb_Purple_2 = New System.Windows.Forms.PictureBox
        Me.pb_Purple_3 = New System.Windows.Forms.PictureBox
        Me.pb_Blue_1 = New System.Windows.Forms.PictureBox
        Me.pb_Blue_2 = New System.Windows.Forms.PictureBox
        Me.pb_Green_1 = New System.Windows.Forms.PictureBox
        Me.pb_Blue_3 = New System.Windows.Forms.PictureBox
        Me.pb_Purple_4 = New System.Windows.Forms.PictureBox
        Me.pb_Red_5 = New System.Windows.Forms.PictureBox
        Me.btn_Main_Menu = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Forklift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Purple_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Purple_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Purple_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Purple_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(865, 205)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 37)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Block"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(865, 600)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 37)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Time:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(866, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 37)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Save"
        '
        'lbl_Time
        '
        Me.lbl_Time.AutoSize = True
        Me.lbl_Time.BackColor = System.Drawing.Color.Yellow
        Me.lbl_Time.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Time.ForeColor = System.Drawing.Color.Black
        Me.lbl_Time.Location = New System.Drawing.Point(866, 646)
        Me.lbl_Time.Name = "lbl_Time"
        Me.lbl_Time.Size = New System.Drawing.Size(84, 37)
        Me.lbl_Time.TabIndex = 54
        Me.lbl_Time.Text = "00:00"
        '
        'lb_Blocks
        '
        Me.lb_Blocks.BackColor = System.Drawing.Color.Yellow
        Me.lb_Blocks.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Blocks.FormattingEnabled = True
        Me.lb_Blocks.ItemHeight = 36
        Me.lb_Blocks.Items.AddRange(New Object() {"Blocks", "Red", "Green", "Grey", "Yellow", "Blue", "Purple"})
        Me.lb_Blocks.Location = New System.Drawing.Point(822, 385)
        Me.lb_Blocks.Name = "lb_Blocks"
        Me.lb_Blocks.Size = New System.Drawing.Size(171, 40)
        Me.lb_Blocks.TabIndex = 55
        '
        'CorrectTimer
        '
        Me.CorrectTimer.Interval = 1
        '
        'WorkTimer
        '
        Me.WorkTimer.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Banner
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(751, 81)
        Me.PictureBox1.TabIndex = 121
        Me.PictureBox1.TabStop = False
        '
        'Block_Brush
        '
        Me.Block_Brush.BackColor = System.Drawing.Color.White
        Me.Block_Brush.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Board_31
        Me.Block_Brush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Block_Brush.Location = New System.Drawing.Point(859, 259)
        Me.Block_Brush.Name = "Block_Brush"
        Me.Block_Brush.Size = New System.Drawing.Size(100, 100)
        Me.Block_Brush.TabIndex = 49
        Me.Block_Brush.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Backdrop_1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox21.Location = New System.Drawing.Point(801, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(205, 720)
        Me.PictureBox21.TabIndex = 21
        Me.PictureBox21.TabStop = False
        '
        'pb_Yellow_1
        '
        Me.pb_Yellow_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_1.Location = New System.Drawing.Point(663, 102)
        Me.pb_Yellow_1.Name = "pb_Yellow_1"
        Me.pb_Yellow_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_1.TabIndex = 20
        Me.pb_Yellow_1.TabStop = False
        '
        'pb_Yellow_2
        '
        Me.pb_Yellow_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_2.Location = New System.Drawing.Point(663, 208)
        Me.pb_Yellow_2.Name = "pb_Yellow_2"
        Me.pb_Yellow_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_2.TabIndex = 19
        Me.pb_Yellow_2.TabStop = False
        '
        'pb_Yellow_3
        '
        Me.pb_Yellow_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_3.Location = New System.Drawing.Point(663, 314)
        Me.pb_Yellow_3.Name = "pb_Yellow_3"
        Me.pb_Yellow_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_3.TabIndex = 18
        Me.pb_Yellow_3.TabStop = False
        '
        'pb_Yellow_4
        '
        Me.pb_Yellow_4.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_4.Location = New System.Drawing.Point(663, 420)
        Me.pb_Yellow_4.Name = "pb_Yellow_4"
        Me.pb_Yellow_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_4.TabIndex = 17
        Me.pb_Yellow_4.TabStop = False
        '
        'pb_Yellow_5
        '
        Me.pb_Yellow_5.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_5.Location = New System.Drawing.Point(663, 526)
        Me.pb_Yellow_5.Name = "pb_Yellow_5"
        Me.pb_Yellow_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_5.TabIndex = 16
        Me.pb_Yellow_5.TabStop = False
        '
        'pb_Yellow_6
        '
        Me.pb_Yellow_6.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_6.Location = New System.Drawing.Point(663, 632)
        Me.pb_Yellow_6.Name = "pb_Yellow_6"
        Me.pb_Yellow_6.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_6.TabIndex = 15
        Me.pb_Yellow_6.TabStop = False
        '
        'pb_Forklift
        '
        Me.pb_Forklift.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Forklift_Block
        Me.pb_Forklift.Location = New System.Drawing.Point(470, 632)
        Me.pb_Forklift.Name = "pb_Forklift"
        Me.pb_Forklift.Size = New System.Drawing.Size(100, 100)
        Me.pb_Forklift.TabIndex = 14
        Me.pb_Forklift.TabStop = False
        '
        'pb_Red_1
        '
        Me.pb_Red_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Red
        Me.pb_Red_1.Location = New System.Drawing.Point(12, 208)
        Me.pb_Red_1.Name = "pb_Red_1"
        Me.pb_Red_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_1.TabIndex = 13
        Me.pb_Red_1.TabStop = False
        '
        'pb_Red_2
        '
        Me.pb_Red_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Red
        Me.pb_Red_2.Location = New System.Drawing.Point(12, 314)
        Me.pb_Red_2.Name = "pb_Red_2"
        Me.pb_Red_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_2.TabIndex = 12
        Me.pb_Red_2.TabStop = False
        '
        'pb_Red_3
        '
        Me.pb_Red_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Red
        Me.pb_Red_3.Location = New System.Drawing.Point(12, 420)
        Me.pb_Red_3.Name = "pb_Red_3"
        Me.pb_Red_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_3.TabIndex = 11
        Me.pb_Red_3.TabStop = False
        '
        'pb_Red_4
        '
        Me.pb_Red_4.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Red
        Me.pb_Red_4.Location = New System.Drawing.Point(12, 526)
        Me.pb_Red_4.Name = "pb_Red_4"
        Me.pb_Red_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_4.TabIndex = 10
        Me.pb_Red_4.TabStop = False
        '
        'pb_Purple_1
        '
        Me.pb_Purple_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
        Me.pb_Purple_1.Location = New System.Drawing.Point(118, 314)
        Me.pb_Purple_1.Name = "pb_Purple_1"
        Me.pb_Purple_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Purple_1.TabIndex = 9
        Me.pb_Purple_1.TabStop = False
        '
        'pb_Purple_2
        '
        Me.pb_Purple_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
        Me.pb_Purple_2.Location = New System.Drawing.Point(118, 420)
        Me.pb_Purple_2.Name = "pb_Purple_2"
        Me.pb_Purple_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Purple_2.TabIndex = 8
        Me.pb_Purple_2.TabStop = False
        '
        'pb_Purple_3
        '
        Me.pb_Purple_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
        Me.pb_Purple_3.Location = New System.Drawing.Point(118, 526)
        Me.pb_Purple_3.Name = "pb_Purple_3"
        Me.pb_Purple_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Purple_3.TabIndex = 7
        Me.pb_Purple_3.TabStop = False
        '
        'pb_Blue_1
        '
        Me.pb_Blue_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Blue
        Me.pb_Blue_1.Location = New System.Drawing.Point(224, 420)
        Me.pb_Blue_1.Name = "pb_Blue_1"
        Me.pb_Blue_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_1.TabIndex = 6
        Me.pb_Blue_1.TabStop = False
        '
        'pb_Blue_2
        '
        Me.pb_Blue_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Blue
        Me.pb_Blue_2.Location = New System.Drawing.Point(224, 526)
        Me.pb_Blue_2.Name = "pb_Blue_2"
        Me.pb_Blue_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_2.TabIndex = 5
        Me.pb_Blue_2.TabStop = False
        '
        'pb_Green_1
        '
        Me.pb_Green_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
        Me.pb_Green_1.Location = New System.Drawing.Point(330, 632)
        Me.pb_Green_1.Name = "pb_Green_1"
        Me.pb_Green_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_1.TabIndex = 4
        Me.pb_Green_1.TabStop = False
        '
        'pb_Blue_3
        '
        Me.pb_Blue_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Blue
        Me.pb_Blue_3.Location = New System.Drawing.Point(224, 632)
        Me.pb_Blue_3.Name = "pb_Blue_3"
        Me.pb_Blue_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_3.TabIndex = 3
        Me.pb_Blue_3.TabStop = False
        '
        'pb_Purple_4
        '
        Me.pb_Purple_4.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
        Me.pb_Purple_4.Location = New System.Drawing.Point(118, 632)
        Me.pb_Purple_4.Name = "pb_Purple_4"
        Me.pb_Purple_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Purple_4.TabIndex = 2
        Me.pb_Purple_4.TabStop = False
        '
        'pb_Red_5
        '
        Me.pb_Red_5.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Red
        Me.pb_Red_5.Location = New System.Drawing.Point(12, 632)
        Me.pb_Red_5.Name = "pb_Red_5"
        Me.pb_Red_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_5.TabIndex = 1
        Me.pb_Red_5.TabStop = False
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.AutoSize = True
        Me.btn_Main_Menu.BackColor = System.Drawing.Color.Yellow
        Me.btn_Main_Menu.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Main_Menu.ForeColor = System.Drawing.Color.Black
        Me.btn_Main_Menu.Location = New System.Drawing.Point(827, 89)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(149, 37)
        Me.btn_Main_Menu.TabIndex = 122
        Me.btn_Main_Menu.Text = "Main Menu"
        '
        'Work_Site_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lb_Blocks)
        Me.Controls.Add(Me.lbl_Time)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Block_Brush)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.pb_Yellow_1)
        Me.Controls.Add(Me.pb_Yellow_2)
        Me.Controls.Add(Me.pb_Yellow_3)
        Me.Controls.Add(Me.pb_Yellow_4)
        Me.Controls.Add(Me.pb_Yellow_5)
        Me.Controls.Add(Me.pb_Yellow_6)
        Me.Controls.Add(Me.pb_Forklift)
        Me.Controls.Add(Me.pb_Red_1)
        Me.Controls.Add(Me.pb_Red_2)
        Me.Controls.Add(Me.pb_Red_3)
        Me.Controls.Add(Me.pb_Red_4)
        Me.Controls.Add(Me.pb_Purple_1)
        Me.Controls.Add(Me.pb_Purple_2)
        Me.Controls.Add(Me.pb_Purple_3)
        Me.Controls.Add(Me.pb_Blue_1)
        Me.Controls.Add(Me.pb_Blue_2)
        Me.Controls.Add(Me.pb_Green_1)
        Me.Controls.Add(Me.pb_Blue_3)
        Me.Controls.Add(Me.pb_Purple_4)
        Me.Controls.Add(Me.pb_Red_5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Work_Site_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Work Site 1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Forklift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Purple_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Purple_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Purple_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Purple_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_Red_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Purple_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Purple_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Purple_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Purple_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Forklift As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_Brush As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Time As System.Windows.Forms.Label
    Friend WithEvents lb_Blocks As System.Windows.Forms.ListBox
    Friend WithEvents CorrectTimer As System.Windows.Forms.Timer
    Friend WithEvents WorkTimer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.Label
End Class
