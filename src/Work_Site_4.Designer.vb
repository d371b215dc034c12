<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Work_Site_4
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents lbl_Time As System.Windows.Forms.Label
	Friend WithEvents lb_Blocks As System.Windows.Forms.ListBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Block_Brush As System.Windows.Forms.PictureBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_8 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_9 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_10 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_13 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_14 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_15 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_11 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Mixer As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Grey_12 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Backhoe As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Purple_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Purple_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Purple_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Purple_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Purple_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Tractor As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_12 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_11 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_10 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_9 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_8 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Green_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Yellow_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Yellow_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Yellow_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Yellow_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Yellow_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Yellow_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pb_Yellow_4 As System.Windows.Forms.PictureBox
	Friend WithEvents CorrectTimer As System.Windows.Forms.Timer
	Friend WithEvents WorkTimer As System.Windows.Forms.Timer
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents btn_Main_Menu As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.lbl_Time = New System.Windows.Forms.Label()
		Me.lb_Blocks = New System.Windows.Forms.ListBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.CorrectTimer = New System.Windows.Forms.Timer(Me.components)
		Me.WorkTimer = New System.Windows.Forms.Timer(Me.components)
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.pb_Yellow_4 = New System.Windows.Forms.PictureBox()
		Me.pb_Yellow_3 = New System.Windows.Forms.PictureBox()
		Me.pb_Yellow_2 = New System.Windows.Forms.PictureBox()
		Me.pb_Yellow_1 = New System.Windows.Forms.PictureBox()
		Me.pb_Yellow_7 = New System.Windows.Forms.PictureBox()
		Me.pb_Yellow_6 = New System.Windows.Forms.PictureBox()
		Me.pb_Yellow_5 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_7 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_8 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_9 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_10 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_11 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_12 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_6 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_2 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_1 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_5 = New System.Windows.Forms.PictureBox()
		Me.pb_Green_4 = New System.Windows.Forms.PictureBox()
		Me.pb_Tractor = New System.Windows.Forms.PictureBox()
		Me.pb_Purple_2 = New System.Windows.Forms.PictureBox()
		Me.pb_Purple_1 = New System.Windows.Forms.PictureBox()
		Me.pb_Purple_3 = New System.Windows.Forms.PictureBox()
		Me.pb_Purple_4 = New System.Windows.Forms.PictureBox()
		Me.pb_Purple_5 = New System.Windows.Forms.PictureBox()
		Me.pb_Backhoe = New System.Windows.Forms.PictureBox()
		Me.pb_Green_3 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_12 = New System.Windows.Forms.PictureBox()
		Me.pb_Mixer = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_11 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_15 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_14 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_13 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_10 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_9 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_8 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_1 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_4 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_5 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_6 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_7 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_3 = New System.Windows.Forms.PictureBox()
		Me.pb_Grey_2 = New System.Windows.Forms.PictureBox()
		Me.Block_Brush = New System.Windows.Forms.PictureBox()
		Me.PictureBox21 = New System.Windows.Forms.PictureBox()
		Me.btn_Main_Menu = New System.Windows.Forms.Label()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Yellow_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Yellow_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Yellow_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Yellow_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Yellow_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Yellow_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Yellow_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Tractor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Purple_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Purple_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Purple_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Purple_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Purple_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Backhoe, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Green_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Mixer, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_Grey_2, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.lbl_Time.TabIndex = 75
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
		Me.lb_Blocks.TabIndex = 74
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
		Me.Label3.TabIndex = 73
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
		Me.Label2.TabIndex = 72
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
		Me.Label1.TabIndex = 70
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
		Me.PictureBox1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Banner
		Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(736, 81)
		Me.PictureBox1.TabIndex = 121
		Me.PictureBox1.TabStop = False
		'
		'pb_Yellow_4
		'
		Me.pb_Yellow_4.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
		Me.pb_Yellow_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Yellow_4.Location = New System.Drawing.Point(118, 526)
		Me.pb_Yellow_4.Name = "pb_Yellow_4"
		Me.pb_Yellow_4.Size = New System.Drawing.Size(100, 100)
		Me.pb_Yellow_4.TabIndex = 120
		Me.pb_Yellow_4.TabStop = False
		'
		'pb_Yellow_3
		'
		Me.pb_Yellow_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
		Me.pb_Yellow_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Yellow_3.Location = New System.Drawing.Point(224, 526)
		Me.pb_Yellow_3.Name = "pb_Yellow_3"
		Me.pb_Yellow_3.Size = New System.Drawing.Size(100, 100)
		Me.pb_Yellow_3.TabIndex = 119
		Me.pb_Yellow_3.TabStop = False
		'
		'pb_Yellow_2
		'
		Me.pb_Yellow_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
		Me.pb_Yellow_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Yellow_2.Location = New System.Drawing.Point(330, 526)
		Me.pb_Yellow_2.Name = "pb_Yellow_2"
		Me.pb_Yellow_2.Size = New System.Drawing.Size(100, 100)
		Me.pb_Yellow_2.TabIndex = 118
		Me.pb_Yellow_2.TabStop = False
		'
		'pb_Yellow_1
		'
		Me.pb_Yellow_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
		Me.pb_Yellow_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Yellow_1.Location = New System.Drawing.Point(436, 526)
		Me.pb_Yellow_1.Name = "pb_Yellow_1"
		Me.pb_Yellow_1.Size = New System.Drawing.Size(100, 100)
		Me.pb_Yellow_1.TabIndex = 117
		Me.pb_Yellow_1.TabStop = False
		'
		'pb_Yellow_7
		'
		Me.pb_Yellow_7.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
		Me.pb_Yellow_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Yellow_7.Location = New System.Drawing.Point(118, 314)
		Me.pb_Yellow_7.Name = "pb_Yellow_7"
		Me.pb_Yellow_7.Size = New System.Drawing.Size(100, 100)
		Me.pb_Yellow_7.TabIndex = 116
		Me.pb_Yellow_7.TabStop = False
		'
		'pb_Yellow_6
		'
		Me.pb_Yellow_6.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
		Me.pb_Yellow_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Yellow_6.Location = New System.Drawing.Point(224, 314)
		Me.pb_Yellow_6.Name = "pb_Yellow_6"
		Me.pb_Yellow_6.Size = New System.Drawing.Size(100, 100)
		Me.pb_Yellow_6.TabIndex = 115
		Me.pb_Yellow_6.TabStop = False
		'
		'pb_Yellow_5
		'
		Me.pb_Yellow_5.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Yellow
		Me.pb_Yellow_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Yellow_5.Location = New System.Drawing.Point(330, 314)
		Me.pb_Yellow_5.Name = "pb_Yellow_5"
		Me.pb_Yellow_5.Size = New System.Drawing.Size(100, 100)
		Me.pb_Yellow_5.TabIndex = 114
		Me.pb_Yellow_5.TabStop = False
		'
		'pb_Green_7
		'
		Me.pb_Green_7.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_7.Location = New System.Drawing.Point(648, 208)
		Me.pb_Green_7.Name = "pb_Green_7"
		Me.pb_Green_7.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_7.TabIndex = 113
		Me.pb_Green_7.TabStop = False
		'
		'pb_Green_8
		'
		Me.pb_Green_8.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_8.Location = New System.Drawing.Point(542, 208)
		Me.pb_Green_8.Name = "pb_Green_8"
		Me.pb_Green_8.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_8.TabIndex = 112
		Me.pb_Green_8.TabStop = False
		'
		'pb_Green_9
		'
		Me.pb_Green_9.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_9.Location = New System.Drawing.Point(436, 208)
		Me.pb_Green_9.Name = "pb_Green_9"
		Me.pb_Green_9.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_9.TabIndex = 111
		Me.pb_Green_9.TabStop = False
		'
		'pb_Green_10
		'
		Me.pb_Green_10.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_10.Location = New System.Drawing.Point(648, 102)
		Me.pb_Green_10.Name = "pb_Green_10"
		Me.pb_Green_10.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_10.TabIndex = 110
		Me.pb_Green_10.TabStop = False
		'
		'pb_Green_11
		'
		Me.pb_Green_11.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_11.Location = New System.Drawing.Point(542, 102)
		Me.pb_Green_11.Name = "pb_Green_11"
		Me.pb_Green_11.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_11.TabIndex = 109
		Me.pb_Green_11.TabStop = False
		'
		'pb_Green_12
		'
		Me.pb_Green_12.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_12.Location = New System.Drawing.Point(436, 102)
		Me.pb_Green_12.Name = "pb_Green_12"
		Me.pb_Green_12.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_12.TabIndex = 108
		Me.pb_Green_12.TabStop = False
		'
		'pb_Green_6
		'
		Me.pb_Green_6.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_6.Location = New System.Drawing.Point(436, 314)
		Me.pb_Green_6.Name = "pb_Green_6"
		Me.pb_Green_6.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_6.TabIndex = 107
		Me.pb_Green_6.TabStop = False
		'
		'pb_Green_2
		'
		Me.pb_Green_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_2.Location = New System.Drawing.Point(542, 526)
		Me.pb_Green_2.Name = "pb_Green_2"
		Me.pb_Green_2.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_2.TabIndex = 106
		Me.pb_Green_2.TabStop = False
		'
		'pb_Green_1
		'
		Me.pb_Green_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_1.Location = New System.Drawing.Point(648, 526)
		Me.pb_Green_1.Name = "pb_Green_1"
		Me.pb_Green_1.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_1.TabIndex = 105
		Me.pb_Green_1.TabStop = False
		'
		'pb_Green_5
		'
		Me.pb_Green_5.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_5.Location = New System.Drawing.Point(542, 314)
		Me.pb_Green_5.Name = "pb_Green_5"
		Me.pb_Green_5.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_5.TabIndex = 104
		Me.pb_Green_5.TabStop = False
		'
		'pb_Green_4
		'
		Me.pb_Green_4.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_4.Location = New System.Drawing.Point(648, 314)
		Me.pb_Green_4.Name = "pb_Green_4"
		Me.pb_Green_4.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_4.TabIndex = 103
		Me.pb_Green_4.TabStop = False
		'
		'pb_Tractor
		'
		Me.pb_Tractor.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Tractor_Block
		Me.pb_Tractor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Tractor.Location = New System.Drawing.Point(118, 208)
		Me.pb_Tractor.Name = "pb_Tractor"
		Me.pb_Tractor.Size = New System.Drawing.Size(100, 100)
		Me.pb_Tractor.TabIndex = 102
		Me.pb_Tractor.TabStop = False
		'
		'pb_Purple_2
		'
		Me.pb_Purple_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
		Me.pb_Purple_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Purple_2.Location = New System.Drawing.Point(224, 208)
		Me.pb_Purple_2.Name = "pb_Purple_2"
		Me.pb_Purple_2.Size = New System.Drawing.Size(100, 100)
		Me.pb_Purple_2.TabIndex = 101
		Me.pb_Purple_2.TabStop = False
		'
		'pb_Purple_1
		'
		Me.pb_Purple_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
		Me.pb_Purple_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Purple_1.Location = New System.Drawing.Point(330, 208)
		Me.pb_Purple_1.Name = "pb_Purple_1"
		Me.pb_Purple_1.Size = New System.Drawing.Size(100, 100)
		Me.pb_Purple_1.TabIndex = 100
		Me.pb_Purple_1.TabStop = False
		'
		'pb_Purple_3
		'
		Me.pb_Purple_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
		Me.pb_Purple_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Purple_3.Location = New System.Drawing.Point(330, 102)
		Me.pb_Purple_3.Name = "pb_Purple_3"
		Me.pb_Purple_3.Size = New System.Drawing.Size(100, 100)
		Me.pb_Purple_3.TabIndex = 99
		Me.pb_Purple_3.TabStop = False
		'
		'pb_Purple_4
		'
		Me.pb_Purple_4.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
		Me.pb_Purple_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Purple_4.Location = New System.Drawing.Point(224, 102)
		Me.pb_Purple_4.Name = "pb_Purple_4"
		Me.pb_Purple_4.Size = New System.Drawing.Size(100, 100)
		Me.pb_Purple_4.TabIndex = 98
		Me.pb_Purple_4.TabStop = False
		'
		'pb_Purple_5
		'
		Me.pb_Purple_5.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Purple
		Me.pb_Purple_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Purple_5.Location = New System.Drawing.Point(118, 102)
		Me.pb_Purple_5.Name = "pb_Purple_5"
		Me.pb_Purple_5.Size = New System.Drawing.Size(100, 100)
		Me.pb_Purple_5.TabIndex = 97
		Me.pb_Purple_5.TabStop = False
		'
		'pb_Backhoe
		'
		Me.pb_Backhoe.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Backhoe_Block
		Me.pb_Backhoe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Backhoe.Location = New System.Drawing.Point(648, 420)
		Me.pb_Backhoe.Name = "pb_Backhoe"
		Me.pb_Backhoe.Size = New System.Drawing.Size(100, 100)
		Me.pb_Backhoe.TabIndex = 96
		Me.pb_Backhoe.TabStop = False
		'
		'pb_Green_3
		'
		Me.pb_Green_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Green
		Me.pb_Green_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Green_3.Location = New System.Drawing.Point(542, 420)
		Me.pb_Green_3.Name = "pb_Green_3"
		Me.pb_Green_3.Size = New System.Drawing.Size(100, 100)
		Me.pb_Green_3.TabIndex = 95
		Me.pb_Green_3.TabStop = False
		'
		'pb_Grey_12
		'
		Me.pb_Grey_12.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_12.Location = New System.Drawing.Point(436, 420)
		Me.pb_Grey_12.Name = "pb_Grey_12"
		Me.pb_Grey_12.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_12.TabIndex = 94
		Me.pb_Grey_12.TabStop = False
		'
		'pb_Mixer
		'
		Me.pb_Mixer.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Mixer_Truck_Block
		Me.pb_Mixer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Mixer.Location = New System.Drawing.Point(330, 420)
		Me.pb_Mixer.Name = "pb_Mixer"
		Me.pb_Mixer.Size = New System.Drawing.Size(100, 100)
		Me.pb_Mixer.TabIndex = 93
		Me.pb_Mixer.TabStop = False
		'
		'pb_Grey_11
		'
		Me.pb_Grey_11.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_11.Location = New System.Drawing.Point(224, 420)
		Me.pb_Grey_11.Name = "pb_Grey_11"
		Me.pb_Grey_11.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_11.TabIndex = 92
		Me.pb_Grey_11.TabStop = False
		'
		'pb_Grey_15
		'
		Me.pb_Grey_15.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_15.Location = New System.Drawing.Point(12, 102)
		Me.pb_Grey_15.Name = "pb_Grey_15"
		Me.pb_Grey_15.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_15.TabIndex = 91
		Me.pb_Grey_15.TabStop = False
		'
		'pb_Grey_14
		'
		Me.pb_Grey_14.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_14.Location = New System.Drawing.Point(12, 208)
		Me.pb_Grey_14.Name = "pb_Grey_14"
		Me.pb_Grey_14.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_14.TabIndex = 90
		Me.pb_Grey_14.TabStop = False
		'
		'pb_Grey_13
		'
		Me.pb_Grey_13.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_13.Location = New System.Drawing.Point(12, 314)
		Me.pb_Grey_13.Name = "pb_Grey_13"
		Me.pb_Grey_13.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_13.TabIndex = 89
		Me.pb_Grey_13.TabStop = False
		'
		'pb_Grey_10
		'
		Me.pb_Grey_10.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_10.Location = New System.Drawing.Point(118, 420)
		Me.pb_Grey_10.Name = "pb_Grey_10"
		Me.pb_Grey_10.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_10.TabIndex = 88
		Me.pb_Grey_10.TabStop = False
		'
		'pb_Grey_9
		'
		Me.pb_Grey_9.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_9.Location = New System.Drawing.Point(12, 420)
		Me.pb_Grey_9.Name = "pb_Grey_9"
		Me.pb_Grey_9.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_9.TabIndex = 87
		Me.pb_Grey_9.TabStop = False
		'
		'pb_Grey_8
		'
		Me.pb_Grey_8.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_8.Location = New System.Drawing.Point(12, 526)
		Me.pb_Grey_8.Name = "pb_Grey_8"
		Me.pb_Grey_8.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_8.TabIndex = 86
		Me.pb_Grey_8.TabStop = False
		'
		'pb_Grey_1
		'
		Me.pb_Grey_1.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_1.Location = New System.Drawing.Point(648, 632)
		Me.pb_Grey_1.Name = "pb_Grey_1"
		Me.pb_Grey_1.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_1.TabIndex = 85
		Me.pb_Grey_1.TabStop = False
		'
		'pb_Grey_4
		'
		Me.pb_Grey_4.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_4.Location = New System.Drawing.Point(330, 632)
		Me.pb_Grey_4.Name = "pb_Grey_4"
		Me.pb_Grey_4.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_4.TabIndex = 84
		Me.pb_Grey_4.TabStop = False
		'
		'pb_Grey_5
		'
		Me.pb_Grey_5.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_5.Location = New System.Drawing.Point(224, 632)
		Me.pb_Grey_5.Name = "pb_Grey_5"
		Me.pb_Grey_5.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_5.TabIndex = 83
		Me.pb_Grey_5.TabStop = False
		'
		'pb_Grey_6
		'
		Me.pb_Grey_6.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_6.Location = New System.Drawing.Point(118, 632)
		Me.pb_Grey_6.Name = "pb_Grey_6"
		Me.pb_Grey_6.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_6.TabIndex = 82
		Me.pb_Grey_6.TabStop = False
		'
		'pb_Grey_7
		'
		Me.pb_Grey_7.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_7.Location = New System.Drawing.Point(12, 632)
		Me.pb_Grey_7.Name = "pb_Grey_7"
		Me.pb_Grey_7.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_7.TabIndex = 81
		Me.pb_Grey_7.TabStop = False
		'
		'pb_Grey_3
		'
		Me.pb_Grey_3.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_3.Location = New System.Drawing.Point(436, 632)
		Me.pb_Grey_3.Name = "pb_Grey_3"
		Me.pb_Grey_3.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_3.TabIndex = 80
		Me.pb_Grey_3.TabStop = False
		'
		'pb_Grey_2
		'
		Me.pb_Grey_2.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Grey
		Me.pb_Grey_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.pb_Grey_2.Location = New System.Drawing.Point(542, 632)
		Me.pb_Grey_2.Name = "pb_Grey_2"
		Me.pb_Grey_2.Size = New System.Drawing.Size(100, 100)
		Me.pb_Grey_2.TabIndex = 79
		Me.pb_Grey_2.TabStop = False
		'
		'Block_Brush
		'
		Me.Block_Brush.BackColor = System.Drawing.Color.White
		Me.Block_Brush.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Block_Board_31
		Me.Block_Brush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.Block_Brush.Location = New System.Drawing.Point(859, 259)
		Me.Block_Brush.Name = "Block_Brush"
		Me.Block_Brush.Size = New System.Drawing.Size(100, 100)
		Me.Block_Brush.TabIndex = 71
		Me.Block_Brush.TabStop = False
		'
		'PictureBox21
		'
		Me.PictureBox21.BackgroundImage = Global.Block_Builder.My.Resources.Resources.Backdrop_1
		Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.PictureBox21.Location = New System.Drawing.Point(801, 12)
		Me.PictureBox21.Name = "PictureBox21"
		Me.PictureBox21.Size = New System.Drawing.Size(205, 720)
		Me.PictureBox21.TabIndex = 69
		Me.PictureBox21.TabStop = False
		'
		'btn_Main_Menu
		'
		Me.btn_Main_Menu.AutoSize = True
		Me.btn_Main_Menu.BackColor = System.Drawing.Color.Yellow
		Me.btn_Main_Menu.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_Main_Menu.ForeColor = System.Drawing.Color.Black
		Me.btn_Main_Menu.Location = New System.Drawing.Point(828, 102)
		Me.btn_Main_Menu.Name = "btn_Main_Menu"
		Me.btn_Main_Menu.Size = New System.Drawing.Size(149, 37)
		Me.btn_Main_Menu.TabIndex = 122
		Me.btn_Main_Menu.Text = "Main Menu"
		'
		'Work_Site_4
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(1018, 744)
		Me.Controls.Add(Me.btn_Main_Menu)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.pb_Yellow_4)
		Me.Controls.Add(Me.pb_Yellow_3)
		Me.Controls.Add(Me.pb_Yellow_2)
		Me.Controls.Add(Me.pb_Yellow_1)
		Me.Controls.Add(Me.pb_Yellow_7)
		Me.Controls.Add(Me.pb_Yellow_6)
		Me.Controls.Add(Me.pb_Yellow_5)
		Me.Controls.Add(Me.pb_Green_7)
		Me.Controls.Add(Me.pb_Green_8)
		Me.Controls.Add(Me.pb_Green_9)
		Me.Controls.Add(Me.pb_Green_10)
		Me.Controls.Add(Me.pb_Green_11)
		Me.Controls.Add(Me.pb_Green_12)
		Me.Controls.Add(Me.pb_Green_6)
		Me.Controls.Add(Me.pb_Green_2)
		Me.Controls.Add(Me.pb_Green_1)
		Me.Controls.Add(Me.pb_Green_5)
		Me.Controls.Add(Me.pb_Green_4)
		Me.Controls.Add(Me.pb_Tractor)
		Me.Controls.Add(Me.pb_Purple_2)
		Me.Controls.Add(Me.pb_Purple_1)
		Me.Controls.Add(Me.pb_Purple_3)
		Me.Controls.Add(Me.pb_Purple_4)
		Me.Controls.Add(Me.pb_Purple_5)
		Me.Controls.Add(Me.pb_Backhoe)
		Me.Controls.Add(Me.pb_Green_3)
		Me.Controls.Add(Me.pb_Grey_12)
		Me.Controls.Add(Me.pb_Mixer)
		Me.Controls.Add(Me.pb_Grey_11)
		Me.Controls.Add(Me.pb_Grey_15)
		Me.Controls.Add(Me.pb_Grey_14)
		Me.Controls.Add(Me.pb_Grey_13)
		Me.Controls.Add(Me.pb_Grey_10)
		Me.Controls.Add(Me.pb_Grey_9)
		Me.Controls.Add(Me.pb_Grey_8)
		Me.Controls.Add(Me.pb_Grey_1)
		Me.Controls.Add(Me.pb_Grey_4)
		Me.Controls.Add(Me.pb_Grey_5)
		Me.Controls.Add(Me.pb_Grey_6)
		Me.Controls.Add(Me.pb_Grey_7)
		Me.Controls.Add(Me.pb_Grey_3)
		Me.Controls.Add(Me.pb_Grey_2)
		Me.Controls.Add(Me.lbl_Time)
		Me.Controls.Add(Me.lb_Blocks)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Block_Brush)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.PictureBox21)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "Work_Site_4"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Work_Site_4"
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Yellow_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Yellow_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Yellow_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Yellow_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Yellow_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Yellow_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Yellow_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Tractor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Purple_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Purple_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Purple_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Purple_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Purple_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Backhoe, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Green_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Mixer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_Grey_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
