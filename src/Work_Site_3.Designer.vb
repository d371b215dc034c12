<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Work_Site_3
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
        Me.lb_Blocks = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Time = New System.Windows.Forms.Label()
        Me.CorrectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.WorkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Blue_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_7 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_8 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_9 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_10 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_11 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_6 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_12 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_16 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_15 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_14 = New System.Windows.Forms.PictureBox()
        Me.pb_Green_13 = New System.Windows.Forms.PictureBox()
        Me.pb_Red_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Red_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Yellow_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Yellow_1 = New System.Windows.Forms.PictureBox()
        Me.pb_Yellow_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Yellow_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Backhoe = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_13 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_12 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_11 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_10 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_9 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_8 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_7 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_6 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_5 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_4 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_3 = New System.Windows.Forms.PictureBox()
        Me.pb_Dumptruck = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_2 = New System.Windows.Forms.PictureBox()
        Me.pb_Grey_1 = New System.Windows.Forms.PictureBox()
        Me.Block_Brush = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.btn_Main_Menu = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Blue_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Green_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Red_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Yellow_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Backhoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Dumptruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Grey_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.lb_Blocks.TabIndex = 67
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
        Me.Label3.TabIndex = 66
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
        Me.Label2.TabIndex = 65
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
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "Block"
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
        Me.lbl_Time.TabIndex = 68
        Me.lbl_Time.Text = "00:00"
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
        Me.PictureBox1.Location = New System.Drawing.Point(59, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(736, 81)
        Me.PictureBox1.TabIndex = 120
        Me.PictureBox1.TabStop = False
        '
        'pb_Blue_5
        '
        Me.pb_Blue_5.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_5.Location = New System.Drawing.Point(59, 99)
        Me.pb_Blue_5.Name = "pb_Blue_5"
        Me.pb_Blue_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_5.TabIndex = 119
        Me.pb_Blue_5.TabStop = False
        '
        'pb_Blue_4
        '
        Me.pb_Blue_4.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_4.Location = New System.Drawing.Point(165, 99)
        Me.pb_Blue_4.Name = "pb_Blue_4"
        Me.pb_Blue_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_4.TabIndex = 118
        Me.pb_Blue_4.TabStop = False
        '
        'pb_Blue_3
        '
        Me.pb_Blue_3.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_3.Location = New System.Drawing.Point(271, 102)
        Me.pb_Blue_3.Name = "pb_Blue_3"
        Me.pb_Blue_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_3.TabIndex = 117
        Me.pb_Blue_3.TabStop = False
        '
        'pb_Blue_2
        '
        Me.pb_Blue_2.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_2.Location = New System.Drawing.Point(377, 102)
        Me.pb_Blue_2.Name = "pb_Blue_2"
        Me.pb_Blue_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_2.TabIndex = 116
        Me.pb_Blue_2.TabStop = False
        '
        'pb_Blue_1
        '
        Me.pb_Blue_1.BackgroundImage = My.Resources.Resources.Block_Blue
        Me.pb_Blue_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Blue_1.Location = New System.Drawing.Point(483, 102)
        Me.pb_Blue_1.Name = "pb_Blue_1"
        Me.pb_Blue_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Blue_1.TabIndex = 115
        Me.pb_Blue_1.TabStop = False
        '
        'pb_Green_1
        '
        Me.pb_Green_1.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_1.Location = New System.Drawing.Point(695, 526)
        Me.pb_Green_1.Name = "pb_Green_1"
        Me.pb_Green_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_1.TabIndex = 114
        Me.pb_Green_1.TabStop = False
        '
        'pb_Green_2
        '
        Me.pb_Green_2.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_2.Location = New System.Drawing.Point(589, 526)
        Me.pb_Green_2.Name = "pb_Green_2"
        Me.pb_Green_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_2.TabIndex = 113
        Me.pb_Green_2.TabStop = False
        '
        'pb_Green_3
        '
        Me.pb_Green_3.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_3.Location = New System.Drawing.Point(483, 526)
        Me.pb_Green_3.Name = "pb_Green_3"
        Me.pb_Green_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_3.TabIndex = 112
        Me.pb_Green_3.TabStop = False
        '
        'pb_Green_7
        '
        Me.pb_Green_7.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_7.Location = New System.Drawing.Point(695, 420)
        Me.pb_Green_7.Name = "pb_Green_7"
        Me.pb_Green_7.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_7.TabIndex = 111
        Me.pb_Green_7.TabStop = False
        '
        'pb_Green_8
        '
        Me.pb_Green_8.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_8.Location = New System.Drawing.Point(589, 420)
        Me.pb_Green_8.Name = "pb_Green_8"
        Me.pb_Green_8.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_8.TabIndex = 110
        Me.pb_Green_8.TabStop = False
        '
        'pb_Green_9
        '
        Me.pb_Green_9.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_9.Location = New System.Drawing.Point(483, 420)
        Me.pb_Green_9.Name = "pb_Green_9"
        Me.pb_Green_9.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_9.TabIndex = 109
        Me.pb_Green_9.TabStop = False
        '
        'pb_Green_4
        '
        Me.pb_Green_4.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_4.Location = New System.Drawing.Point(377, 526)
        Me.pb_Green_4.Name = "pb_Green_4"
        Me.pb_Green_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_4.TabIndex = 108
        Me.pb_Green_4.TabStop = False
        '
        'pb_Green_10
        '
        Me.pb_Green_10.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_10.Location = New System.Drawing.Point(377, 420)
        Me.pb_Green_10.Name = "pb_Green_10"
        Me.pb_Green_10.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_10.TabIndex = 107
        Me.pb_Green_10.TabStop = False
        '
        'pb_Green_5
        '
        Me.pb_Green_5.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_5.Location = New System.Drawing.Point(271, 526)
        Me.pb_Green_5.Name = "pb_Green_5"
        Me.pb_Green_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_5.TabIndex = 106
        Me.pb_Green_5.TabStop = False
        '
        'pb_Green_11
        '
        Me.pb_Green_11.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_11.Location = New System.Drawing.Point(271, 420)
        Me.pb_Green_11.Name = "pb_Green_11"
        Me.pb_Green_11.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_11.TabIndex = 105
        Me.pb_Green_11.TabStop = False
        '
        'pb_Green_6
        '
        Me.pb_Green_6.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_6.Location = New System.Drawing.Point(165, 526)
        Me.pb_Green_6.Name = "pb_Green_6"
        Me.pb_Green_6.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_6.TabIndex = 104
        Me.pb_Green_6.TabStop = False
        '
        'pb_Green_12
        '
        Me.pb_Green_12.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_12.Location = New System.Drawing.Point(165, 420)
        Me.pb_Green_12.Name = "pb_Green_12"
        Me.pb_Green_12.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_12.TabIndex = 103
        Me.pb_Green_12.TabStop = False
        '
        'pb_Green_16
        '
        Me.pb_Green_16.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_16.Location = New System.Drawing.Point(165, 314)
        Me.pb_Green_16.Name = "pb_Green_16"
        Me.pb_Green_16.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_16.TabIndex = 102
        Me.pb_Green_16.TabStop = False
        '
        'pb_Green_15
        '
        Me.pb_Green_15.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_15.Location = New System.Drawing.Point(271, 314)
        Me.pb_Green_15.Name = "pb_Green_15"
        Me.pb_Green_15.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_15.TabIndex = 101
        Me.pb_Green_15.TabStop = False
        '
        'pb_Green_14
        '
        Me.pb_Green_14.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_14.Location = New System.Drawing.Point(377, 314)
        Me.pb_Green_14.Name = "pb_Green_14"
        Me.pb_Green_14.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_14.TabIndex = 100
        Me.pb_Green_14.TabStop = False
        '
        'pb_Green_13
        '
        Me.pb_Green_13.BackgroundImage = My.Resources.Resources.Block_Green
        Me.pb_Green_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Green_13.Location = New System.Drawing.Point(483, 314)
        Me.pb_Green_13.Name = "pb_Green_13"
        Me.pb_Green_13.Size = New System.Drawing.Size(100, 100)
        Me.pb_Green_13.TabIndex = 99
        Me.pb_Green_13.TabStop = False
        '
        'pb_Red_2
        '
        Me.pb_Red_2.BackgroundImage = My.Resources.Resources.Block_Red
        Me.pb_Red_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Red_2.Location = New System.Drawing.Point(589, 99)
        Me.pb_Red_2.Name = "pb_Red_2"
        Me.pb_Red_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_2.TabIndex = 98
        Me.pb_Red_2.TabStop = False
        '
        'pb_Red_1
        '
        Me.pb_Red_1.BackgroundImage = My.Resources.Resources.Block_Red
        Me.pb_Red_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Red_1.Location = New System.Drawing.Point(589, 314)
        Me.pb_Red_1.Name = "pb_Red_1"
        Me.pb_Red_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Red_1.TabIndex = 97
        Me.pb_Red_1.TabStop = False
        '
        'pb_Yellow_4
        '
        Me.pb_Yellow_4.BackgroundImage = My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Yellow_4.Location = New System.Drawing.Point(695, 99)
        Me.pb_Yellow_4.Name = "pb_Yellow_4"
        Me.pb_Yellow_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_4.TabIndex = 96
        Me.pb_Yellow_4.TabStop = False
        '
        'pb_Yellow_1
        '
        Me.pb_Yellow_1.BackgroundImage = My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Yellow_1.Location = New System.Drawing.Point(695, 311)
        Me.pb_Yellow_1.Name = "pb_Yellow_1"
        Me.pb_Yellow_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_1.TabIndex = 95
        Me.pb_Yellow_1.TabStop = False
        '
        'pb_Yellow_2
        '
        Me.pb_Yellow_2.BackgroundImage = My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Yellow_2.Location = New System.Drawing.Point(695, 205)
        Me.pb_Yellow_2.Name = "pb_Yellow_2"
        Me.pb_Yellow_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_2.TabIndex = 94
        Me.pb_Yellow_2.TabStop = False
        '
        'pb_Yellow_3
        '
        Me.pb_Yellow_3.BackgroundImage = My.Resources.Resources.Block_Yellow
        Me.pb_Yellow_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Yellow_3.Location = New System.Drawing.Point(483, 208)
        Me.pb_Yellow_3.Name = "pb_Yellow_3"
        Me.pb_Yellow_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Yellow_3.TabIndex = 93
        Me.pb_Yellow_3.TabStop = False
        '
        'pb_Backhoe
        '
        Me.pb_Backhoe.BackgroundImage = My.Resources.Resources.Backhoe_Block
        Me.pb_Backhoe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Backhoe.Location = New System.Drawing.Point(589, 208)
        Me.pb_Backhoe.Name = "pb_Backhoe"
        Me.pb_Backhoe.Size = New System.Drawing.Size(100, 100)
        Me.pb_Backhoe.TabIndex = 92
        Me.pb_Backhoe.TabStop = False
        '
        'pb_Grey_13
        '
        Me.pb_Grey_13.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_13.Location = New System.Drawing.Point(377, 208)
        Me.pb_Grey_13.Name = "pb_Grey_13"
        Me.pb_Grey_13.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_13.TabIndex = 91
        Me.pb_Grey_13.TabStop = False
        '
        'pb_Grey_12
        '
        Me.pb_Grey_12.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_12.Location = New System.Drawing.Point(271, 208)
        Me.pb_Grey_12.Name = "pb_Grey_12"
        Me.pb_Grey_12.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_12.TabIndex = 90
        Me.pb_Grey_12.TabStop = False
        '
        'pb_Grey_11
        '
        Me.pb_Grey_11.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_11.Location = New System.Drawing.Point(165, 205)
        Me.pb_Grey_11.Name = "pb_Grey_11"
        Me.pb_Grey_11.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_11.TabIndex = 89
        Me.pb_Grey_11.TabStop = False
        '
        'pb_Grey_10
        '
        Me.pb_Grey_10.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_10.Location = New System.Drawing.Point(59, 208)
        Me.pb_Grey_10.Name = "pb_Grey_10"
        Me.pb_Grey_10.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_10.TabIndex = 88
        Me.pb_Grey_10.TabStop = False
        '
        'pb_Grey_9
        '
        Me.pb_Grey_9.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_9.Location = New System.Drawing.Point(59, 314)
        Me.pb_Grey_9.Name = "pb_Grey_9"
        Me.pb_Grey_9.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_9.TabIndex = 87
        Me.pb_Grey_9.TabStop = False
        '
        'pb_Grey_8
        '
        Me.pb_Grey_8.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_8.Location = New System.Drawing.Point(59, 420)
        Me.pb_Grey_8.Name = "pb_Grey_8"
        Me.pb_Grey_8.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_8.TabIndex = 86
        Me.pb_Grey_8.TabStop = False
        '
        'pb_Grey_7
        '
        Me.pb_Grey_7.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_7.Location = New System.Drawing.Point(59, 526)
        Me.pb_Grey_7.Name = "pb_Grey_7"
        Me.pb_Grey_7.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_7.TabIndex = 85
        Me.pb_Grey_7.TabStop = False
        '
        'pb_Grey_6
        '
        Me.pb_Grey_6.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_6.Location = New System.Drawing.Point(59, 632)
        Me.pb_Grey_6.Name = "pb_Grey_6"
        Me.pb_Grey_6.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_6.TabIndex = 84
        Me.pb_Grey_6.TabStop = False
        '
        'pb_Grey_5
        '
        Me.pb_Grey_5.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_5.Location = New System.Drawing.Point(165, 632)
        Me.pb_Grey_5.Name = "pb_Grey_5"
        Me.pb_Grey_5.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_5.TabIndex = 83
        Me.pb_Grey_5.TabStop = False
        '
        'pb_Grey_4
        '
        Me.pb_Grey_4.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_4.Location = New System.Drawing.Point(271, 632)
        Me.pb_Grey_4.Name = "pb_Grey_4"
        Me.pb_Grey_4.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_4.TabIndex = 82
        Me.pb_Grey_4.TabStop = False
        '
        'pb_Grey_3
        '
        Me.pb_Grey_3.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_3.Location = New System.Drawing.Point(377, 632)
        Me.pb_Grey_3.Name = "pb_Grey_3"
        Me.pb_Grey_3.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_3.TabIndex = 81
        Me.pb_Grey_3.TabStop = False
        '
        'pb_Dumptruck
        '
        Me.pb_Dumptruck.BackgroundImage = My.Resources.Resources.Dump_Truck_Block
        Me.pb_Dumptruck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Dumptruck.Location = New System.Drawing.Point(483, 632)
        Me.pb_Dumptruck.Name = "pb_Dumptruck"
        Me.pb_Dumptruck.Size = New System.Drawing.Size(100, 100)
        Me.pb_Dumptruck.TabIndex = 80
        Me.pb_Dumptruck.TabStop = False
        '
        'pb_Grey_2
        '
        Me.pb_Grey_2.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_2.Location = New System.Drawing.Point(589, 632)
        Me.pb_Grey_2.Name = "pb_Grey_2"
        Me.pb_Grey_2.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_2.TabIndex = 79
        Me.pb_Grey_2.TabStop = False
        '
        'pb_Grey_1
        '
        Me.pb_Grey_1.BackgroundImage = My.Resources.Resources.Block_Grey
        Me.pb_Grey_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_Grey_1.Location = New System.Drawing.Point(695, 632)
        Me.pb_Grey_1.Name = "pb_Grey_1"
        Me.pb_Grey_1.Size = New System.Drawing.Size(100, 100)
        Me.pb_Grey_1.TabIndex = 78
        Me.pb_Grey_1.TabStop = False
        '
        'Block_Brush
        '
        Me.Block_Brush.BackColor = System.Drawing.Color.White
        Me.Block_Brush.BackgroundImage = My.Resources.Resources.Block_Board_31
        Me.Block_Brush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Block_Brush.Location = New System.Drawing.Point(859, 259)
        Me.Block_Brush.Name = "Block_Brush"
        Me.Block_Brush.Size = New System.Drawing.Size(100, 100)
        Me.Block_Brush.TabIndex = 64
        Me.Block_Brush.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.Backdrop_1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox21.Location = New System.Drawing.Point(801, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(205, 720)
        Me.PictureBox21.TabIndex = 62
        Me.PictureBox21.TabStop = False
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.AutoSize = True
        Me.btn_Main_Menu.BackColor = System.Drawing.Color.Yellow
        Me.btn_Main_Menu.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Main_Menu.ForeColor = System.Drawing.Color.Black
        Me.btn_Main_Menu.Location = New System.Drawing.Point(830, 102)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(149, 37)
        Me.btn_Main_Menu.TabIndex = 121
        Me.btn_Main_Menu.Text = "Main Menu"
        '
        'Work_Site_3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pb_Blue_5)
        Me.Controls.Add(Me.pb_Blue_4)
        Me.Controls.Add(Me.pb_Blue_3)
        Me.Controls.Add(Me.pb_Blue_2)
        Me.Controls.Add(Me.pb_Blue_1)
        Me.Controls.Add(Me.pb_Green_1)
        Me.Controls.Add(Me.pb_Green_2)
        Me.Controls.Add(Me.pb_Green_3)
        Me.Controls.Add(Me.pb_Green_7)
        Me.Controls.Add(Me.pb_Green_8)
        Me.Controls.Add(Me.pb_Green_9)
        Me.Controls.Add(Me.pb_Green_4)
        Me.Controls.Add(Me.pb_Green_10)
        Me.Controls.Add(Me.pb_Green_5)
        Me.Controls.Add(Me.pb_Green_11)
        Me.Controls.Add(Me.pb_Green_6)
        Me.Controls.Add(Me.pb_Green_12)
        Me.Controls.Add(Me.pb_Green_16)
        Me.Controls.Add(Me.pb_Green_15)
        Me.Controls.Add(Me.pb_Green_14)
        Me.Controls.Add(Me.pb_Green_13)
        Me.Controls.Add(Me.pb_Red_2)
        Me.Controls.Add(Me.pb_Red_1)
        Me.Controls.Add(Me.pb_Yellow_4)
        Me.Controls.Add(Me.pb_Yellow_1)
        Me.Controls.Add(Me.pb_Yellow_2)
        Me.Controls.Add(Me.pb_Yellow_3)
        Me.Controls.Add(Me.pb_Backhoe)
        Me.Controls.Add(Me.pb_Grey_13)
        Me.Controls.Add(Me.pb_Grey_12)
        Me.Controls.Add(Me.pb_Grey_11)
        Me.Controls.Add(Me.pb_Grey_10)
        Me.Controls.Add(Me.pb_Grey_9)
        Me.Controls.Add(Me.pb_Grey_8)
        Me.Controls.Add(Me.pb_Grey_7)
        Me.Controls.Add(Me.pb_Grey_6)
        Me.Controls.Add(Me.pb_Grey_5)
        Me.Controls.Add(Me.pb_Grey_4)
        Me.Controls.Add(Me.pb_Grey_3)
        Me.Controls.Add(Me.pb_Dumptruck)
        Me.Controls.Add(Me.pb_Grey_2)
        Me.Controls.Add(Me.pb_Grey_1)
        Me.Controls.Add(Me.lbl_Time)
        Me.Controls.Add(Me.lb_Blocks)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Block_Brush)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Work_Site_3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Blue_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Green_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Red_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Yellow_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Backhoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Dumptruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Grey_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lb_Blocks As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Block_Brush As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Time As System.Windows.Forms.Label
    Friend WithEvents pb_Grey_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Dumptruck As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Grey_13 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Backhoe As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Yellow_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Red_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_13 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_14 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_15 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_16 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Green_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Blue_5 As System.Windows.Forms.PictureBox
    Friend WithEvents CorrectTimer As System.Windows.Forms.Timer
    Friend WithEvents WorkTimer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.Label
End Class
