<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Work_Site_5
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
        Me.components = New System.ComponentModel.Container()
        Me.lbl_Time = New System.Windows.Forms.Label()
        Me.lb_Blocks = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CorrectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.WorkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_7 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_6 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_9 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_8 = New System.Windows.Forms.PictureBox()
        Me.pb_Purple_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Purple_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Purple_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Forklift = New System.Windows.Forms.PictureBox()
        Me.pb_Red_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Red_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Red_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Red_4 = New System.Windows.Forms.PictureBox()
        Me.pb_crane = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_9 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_8 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_7 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_6 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_3 = New System.Windows.Forms.PictureBox()
        Me.pb_dumptruck = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_6 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_7 = New System.Windows.Forms.PictureBox()
        Me.Block_Brush = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.btn_Main_Menu = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Purple_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Purple_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Purple_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Forklift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_crane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_dumptruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Time
        '
        Me.lbl_Time.AutoSize = True
        Me.lbl_Time.BackColor = System.Drawing.Color.Yellow
        Me.lbl_Time.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Time.ForeColor = System.Drawing.Color.Black
        Me.lbl_Time.Location = New System.Drawing.Point(866, 649)
        Me.lbl_Time.Name = "lbl_Time"
        Me.lbl_Time.Size = New System.Drawing.Size(84, 37)
        Me.lbl_Time.TabIndex = 82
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
        Me.lb_Blocks.TabIndex = 81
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
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Save"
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
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Time:"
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
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Block"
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
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Banner
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(736, 81)
        Me.PictureBox1.TabIndex = 121
        Me.PictureBox1.TabStop = False
        '
        'pb_Blue_7
        '
        Me.pb_Blue_7.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_7.Location = New System.Drawing.Point(12, 205)
        Me.pb_Blue_7.Name = "pb_Blue_7"
        Me.pb_Blue_7.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_7.TabIndex = 120
        Me.pb_Blue_7.TabStop = False
        '
        'pb_Blue_6
        '
        Me.pb_Blue_6.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_6.Location = New System.Drawing.Point(118, 205)
        Me.pb_Blue_6.Name = "pb_Blue_6"
        Me.pb_Blue_6.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_6.TabIndex = 119
        Me.pb_Blue_6.TabStop = False
        '
        'pb_Blue_5
        '
        Me.pb_Blue_5.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_5.Location = New System.Drawing.Point(224, 205)
        Me.pb_Blue_5.Name = "pb_Blue_5"
        Me.pb_Blue_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_5.TabIndex = 118
        Me.pb_Blue_5.TabStop = False
        '
        'pb_Blue_4
        '
        Me.pb_Blue_4.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_4.Location = New System.Drawing.Point(330, 205)
        Me.pb_Blue_4.Name = "pb_Blue_4"
        Me.pb_Blue_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_4.TabIndex = 117
        Me.pb_Blue_4.TabStop = False
        '
        'pb_Blue_3
        '
        Me.pb_Blue_3.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_3.Location = New System.Drawing.Point(436, 205)
        Me.pb_Blue_3.Name = "pb_Blue_3"
        Me.pb_Blue_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_3.TabIndex = 116
        Me.pb_Blue_3.TabStop = False
        '
        'pb_Blue_2
        '
        Me.pb_Blue_2.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_2.Location = New System.Drawing.Point(542, 205)
        Me.pb_Blue_2.Name = "pb_Blue_2"
        Me.pb_Blue_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_2.TabIndex = 115
        Me.pb_Blue_2.TabStop = False
        '
        'pb_Blue_1
        '
        Me.pb_Blue_1.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_1.Location = New System.Drawing.Point(648, 205)
        Me.pb_Blue_1.Name = "pb_Blue_1"
        Me.pb_Blue_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_1.TabIndex = 114
        Me.pb_Blue_1.TabStop = False
        '
        'pb_Green_9
        '
        Me.pb_Green_9.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_9.Location = New System.Drawing.Point(12, 314)
        Me.pb_Green_9.Name = "pb_Green_9"
        Me.pb_Green_9.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_9.TabIndex = 113
        Me.pb_Green_9.TabStop = False
        '
        'pb_Green_8
        '
        Me.pb_Green_8.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_8.Location = New System.Drawing.Point(12, 420)
        Me.pb_Green_8.Name = "pb_Green_8"
        Me.pb_Green_8.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_8.TabIndex = 112
        Me.pb_Green_8.TabStop = False
        '
        'pb_Purple_1
        '
        Me.pb_Purple_1.BackgroundImage = My.Resources.Resources.Block_Purple
        Me.pb_Purple_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Purple_1.Location = New System.Drawing.Point(648, 420)
        Me.pb_Purple_1.Name = "pb_Purple_1"
        Me.pb_Purple_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Purple_1.TabIndex = 111
        Me.pb_Purple_1.TabStop = False
        '
        'pb_Purple_3
        '
        Me.pb_Purple_3.BackgroundImage = My.Resources.Resources.Block_Purple
        Me.pb_Purple_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Purple_3.Location = New System.Drawing.Point(648, 314)
        Me.pb_Purple_3.Name = "pb_Purple_3"
        Me.pb_Purple_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Purple_3.TabIndex = 110
        Me.pb_Purple_3.TabStop = False
        '
        'pb_Purple_2
        '
        Me.pb_Purple_2.BackgroundImage = My.Resources.Resources.Block_Purple
        Me.pb_Purple_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Purple_2.Location = New System.Drawing.Point(542, 420)
        Me.pb_Purple_2.Name = "pb_Purple_2"
        Me.pb_Purple_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Purple_2.TabIndex = 109
        Me.pb_Purple_2.TabStop = False
        '
        'pb_Forklift
        '
        Me.pb_Forklift.BackgroundImage = My.Resources.Resources.Forklift_Block
        Me.pb_Forklift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Forklift.Location = New System.Drawing.Point(542, 314)
        Me.pb_Forklift.Name = "pb_Forklift"
        Me.pb_Forklift.Size = New System.Drawing.Size(100, 100)
        Me.pb_Forklift.TabIndex = 108
        Me.pb_Forklift.TabStop = False
        '
        'pb_Red_3
        '
        Me.pb_Red_3.BackgroundImage = My.Resources.Resources.Block_Red
        Me.pb_Red_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Red_3.Location = New System.Drawing.Point(224, 420)
        Me.pb_Red_3.Name = "pb_Red_3"
        Me.pb_Red_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_3.TabIndex = 107
        Me.pb_Red_3.TabStop = False
        '
        'pb_Red_2
        '
        Me.pb_Red_2.BackgroundImage = My.Resources.Resources.Block_Red
        Me.pb_Red_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Red_2.Location = New System.Drawing.Point(330, 420)
        Me.pb_Red_2.Name = "pb_Red_2"
        Me.pb_Red_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_2.TabIndex = 106
        Me.pb_Red_2.TabStop = False
        '
        'pb_Red_1
        '
        Me.pb_Red_1.BackgroundImage = My.Resources.Resources.Block_Red
        Me.pb_Red_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Red_1.Location = New System.Drawing.Point(436, 420)
        Me.pb_Red_1.Name = "pb_Red_1"
        Me.pb_Red_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_1.TabIndex = 105
        Me.pb_Red_1.TabStop = False
        '
        'pb_Red_4
        '
        Me.pb_Red_4.BackgroundImage = My.Resources.Resources.Block_Red
        Me.pb_Red_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Red_4.Location = New System.Drawing.Point(436, 314)
        Me.pb_Red_4.Name = "pb_Red_4"
        Me.pb_Red_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_4.TabIndex = 104
        Me.pb_Red_4.TabStop = False
        '
        'pb_crane
        '
        Me.pb_crane.BackgroundImage = My.Resources.Resources.Crane_Block
        Me.pb_crane.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_crane.Location = New System.Drawing.Point(330, 314)
        Me.pb_crane.Name = "pb_crane"
        Me.pb_crane.Size = New System.Drawing.Size(100, 100)
        Me.pb_crane.TabIndex = 103
        Me.pb_crane.TabStop = False
        '
        'pb_Grey_9
        '
        Me.pb_Grey_9.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_9.Location = New System.Drawing.Point(224, 314)
        Me.pb_Grey_9.Name = "pb_Grey_9"
        Me.pb_Grey_9.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_9.TabIndex = 102
        Me.pb_Grey_9.TabStop = False
        '
        'pb_Grey_8
        '
        Me.pb_Grey_8.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_8.Location = New System.Drawing.Point(118, 314)
        Me.pb_Grey_8.Name = "pb_Grey_8"
        Me.pb_Grey_8.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_8.TabIndex = 101
        Me.pb_Grey_8.TabStop = False
        '
        'pb_Grey_7
        '
        Me.pb_Grey_7.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_7.Location = New System.Drawing.Point(118, 420)
        Me.pb_Grey_7.Name = "pb_Grey_7"
        Me.pb_Grey_7.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_7.TabIndex = 100
        Me.pb_Grey_7.TabStop = False
        '
        'pb_Grey_6
        '
        Me.pb_Grey_6.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_6.Location = New System.Drawing.Point(12, 526)
        Me.pb_Grey_6.Name = "pb_Grey_6"
        Me.pb_Grey_6.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_6.TabIndex = 99
        Me.pb_Grey_6.TabStop = False
        '
        'pb_Grey_5
        '
        Me.pb_Grey_5.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_5.Location = New System.Drawing.Point(118, 526)
        Me.pb_Grey_5.Name = "pb_Grey_5"
        Me.pb_Grey_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_5.TabIndex = 98
        Me.pb_Grey_5.TabStop = False
        '
        'pb_Grey_4
        '
        Me.pb_Grey_4.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_4.Location = New System.Drawing.Point(224, 526)
        Me.pb_Grey_4.Name = "pb_Grey_4"
        Me.pb_Grey_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_4.TabIndex = 97
        Me.pb_Grey_4.TabStop = False
        '
        'pb_Grey_3
        '
        Me.pb_Grey_3.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_3.Location = New System.Drawing.Point(330, 526)
        Me.pb_Grey_3.Name = "pb_Grey_3"
        Me.pb_Grey_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_3.TabIndex = 96
        Me.pb_Grey_3.TabStop = False
        '
        'pb_dumptruck
        '
        Me.pb_dumptruck.BackgroundImage = My.Resources.Resources.Dump_Truck_Block
        Me.pb_dumptruck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_dumptruck.Location = New System.Drawing.Point(436, 526)
        Me.pb_dumptruck.Name = "pb_dumptruck"
        Me.pb_dumptruck.Size = New System.Drawing.Size(100, 100)
        Me.pb_dumptruck.TabIndex = 95
        Me.pb_dumptruck.TabStop = False
        '
        'pb_Grey_2
        '
        Me.pb_Grey_2.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_2.Location = New System.Drawing.Point(542, 526)
        Me.pb_Grey_2.Name = "pb_Grey_2"
        Me.pb_Grey_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_2.TabIndex = 94
        Me.pb_Grey_2.TabStop = False
        '
        'pb_Grey_1
        '
        Me.pb_Grey_1.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_1.Location = New System.Drawing.Point(648, 526)
        Me.pb_Grey_1.Name = "pb_Grey_1"
        Me.pb_Grey_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_1.TabIndex = 93
        Me.pb_Grey_1.TabStop = False
        '
        'pb_Green_1
        '
        Me.pb_Green_1.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_1.Location = New System.Drawing.Point(648, 632)
        Me.pb_Green_1.Name = "pb_Green_1"
        Me.pb_Green_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_1.TabIndex = 92
        Me.pb_Green_1.TabStop = False
        '
        'pb_Green_2
        '
        Me.pb_Green_2.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_2.Location = New System.Drawing.Point(542, 632)
        Me.pb_Green_2.Name = "pb_Green_2"
        Me.pb_Green_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_2.TabIndex = 91
        Me.pb_Green_2.TabStop = False
        '
        'pb_Green_3
        '
        Me.pb_Green_3.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_3.Location = New System.Drawing.Point(436, 632)
        Me.pb_Green_3.Name = "pb_Green_3"
        Me.pb_Green_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_3.TabIndex = 90
        Me.pb_Green_3.TabStop = False
        '
        'pb_Green_4
        '
        Me.pb_Green_4.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_4.Location = New System.Drawing.Point(330, 632)
        Me.pb_Green_4.Name = "pb_Green_4"
        Me.pb_Green_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_4.TabIndex = 89
        Me.pb_Green_4.TabStop = False
        '
        'pb_Green_5
        '
        Me.pb_Green_5.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_5.Location = New System.Drawing.Point(224, 632)
        Me.pb_Green_5.Name = "pb_Green_5"
        Me.pb_Green_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_5.TabIndex = 88
        Me.pb_Green_5.TabStop = False
        '
        'pb_Green_6
        '
        Me.pb_Green_6.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_6.Location = New System.Drawing.Point(118, 632)
        Me.pb_Green_6.Name = "pb_Green_6"
        Me.pb_Green_6.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_6.TabIndex = 87
        Me.pb_Green_6.TabStop = False
        '
        'pb_Green_7
        '
        Me.pb_Green_7.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_7.Location = New System.Drawing.Point(12, 632)
        Me.pb_Green_7.Name = "pb_Green_7"
        Me.pb_Green_7.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_7.TabIndex = 86
        Me.pb_Green_7.TabStop = False
        '
        'Block_Brush
        '
        Me.Block_Brush.BackColor = System.Drawing.Color.White
        Me.Block_Brush.BackgroundImage = My.Resources.Resources.Block_Board_31
        Me.Block_Brush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Block_Brush.Location = New System.Drawing.Point(859, 259)
        Me.Block_Brush.Name = "Block_Brush"
        Me.Block_Brush.Size = New System.Drawing.Size(100, 100)
        Me.Block_Brush.TabIndex = 78
        Me.Block_Brush.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.Backdrop_1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox21.Location = New System.Drawing.Point(801, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(205, 720)
        Me.PictureBox21.TabIndex = 76
        Me.PictureBox21.TabStop = False
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.AutoSize = True
        Me.btn_Main_Menu.BackColor = System.Drawing.Color.Yellow
        Me.btn_Main_Menu.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Main_Menu.ForeColor = System.Drawing.Color.Black
        Me.btn_Main_Menu.Location = New System.Drawing.Point(832, 98)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(149, 37)
        Me.btn_Main_Menu.TabIndex = 122
        Me.btn_Main_Menu.Text = "Main Menu"
        '
        'Work_Site_5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pb_Blue_7)
        Me.Controls.Add(Me.pb_Blue_6)
        Me.Controls.Add(Me.pb_Blue_5)
        Me.Controls.Add(Me.pb_Blue_4)
        Me.Controls.Add(Me.pb_Blue_3)
        Me.Controls.Add(Me.pb_Blue_2)
        Me.Controls.Add(Me.pb_Blue_1)
        Me.Controls.Add(Me.pb_Green_9)
        Me.Controls.Add(Me.pb_Green_8)
        Me.Controls.Add(Me.pb_Purple_1)
        Me.Controls.Add(Me.pb_Purple_3)
        Me.Controls.Add(Me.pb_Purple_2)
        Me.Controls.Add(Me.pb_Forklift)
        Me.Controls.Add(Me.pb_Red_3)
        Me.Controls.Add(Me.pb_Red_2)
        Me.Controls.Add(Me.pb_Red_1)
        Me.Controls.Add(Me.pb_Red_4)
        Me.Controls.Add(Me.pb_crane)
        Me.Controls.Add(Me.pb_Grey_9)
        Me.Controls.Add(Me.pb_Grey_8)
        Me.Controls.Add(Me.pb_Grey_7)
        Me.Controls.Add(Me.pb_Grey_6)
        Me.Controls.Add(Me.pb_Grey_5)
        Me.Controls.Add(Me.pb_Grey_4)
        Me.Controls.Add(Me.pb_Grey_3)
        Me.Controls.Add(Me.pb_dumptruck)
        Me.Controls.Add(Me.pb_Grey_2)
        Me.Controls.Add(Me.pb_Grey_1)
        Me.Controls.Add(Me.pb_Green_1)
        Me.Controls.Add(Me.pb_Green_2)
        Me.Controls.Add(Me.pb_Green_3)
        Me.Controls.Add(Me.pb_Green_4)
        Me.Controls.Add(Me.pb_Green_5)
        Me.Controls.Add(Me.pb_Green_6)
        Me.Controls.Add(Me.pb_Green_7)
        Me.Controls.Add(Me.lbl_Time)
        Me.Controls.Add(Me.lb_Blocks)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Block_Brush)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Work_Site_5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Work_Site_5"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Purple_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Purple_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Purple_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Forklift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_crane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_dumptruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Time As System.Windows.Forms.Label
    Friend WithEvents lb_Blocks As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Block_Brush As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_dumptruck As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_crane As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Forklift As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Purple_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Purple_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Purple_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_7 As System.Windows.Forms.PictureBox
    Friend WithEvents CorrectTimer As System.Windows.Forms.Timer
    Friend WithEvents WorkTimer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.Label
End Class
