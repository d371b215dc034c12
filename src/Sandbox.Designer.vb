<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sandbox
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
        Me.Block_42 = New System.Windows.Forms.PictureBox()
        Me.Block_41 = New System.Windows.Forms.PictureBox()
        Me.Block_40 = New System.Windows.Forms.PictureBox()
        Me.Block_39 = New System.Windows.Forms.PictureBox()
        Me.Block_38 = New System.Windows.Forms.PictureBox()
        Me.Block_37 = New System.Windows.Forms.PictureBox()
        Me.Block_36 = New System.Windows.Forms.PictureBox()
        Me.Block_35 = New System.Windows.Forms.PictureBox()
        Me.Block_34 = New System.Windows.Forms.PictureBox()
        Me.Block_33 = New System.Windows.Forms.PictureBox()
        Me.Block_32 = New System.Windows.Forms.PictureBox()
        Me.Block_31 = New System.Windows.Forms.PictureBox()
        Me.Block_30 = New System.Windows.Forms.PictureBox()
        Me.Block_29 = New System.Windows.Forms.PictureBox()
        Me.Block_28 = New System.Windows.Forms.PictureBox()
        Me.Block_27 = New System.Windows.Forms.PictureBox()
        Me.Block_26 = New System.Windows.Forms.PictureBox()
        Me.Block_25 = New System.Windows.Forms.PictureBox()
        Me.Block_24 = New System.Windows.Forms.PictureBox()
        Me.Block_23 = New System.Windows.Forms.PictureBox()
        Me.Block_22 = New System.Windows.Forms.PictureBox()
        Me.Block_21 = New System.Windows.Forms.PictureBox()
        Me.Block_20 = New System.Windows.Forms.PictureBox()
        Me.Block_19 = New System.Windows.Forms.PictureBox()
        Me.Block_18 = New System.Windows.Forms.PictureBox()
        Me.Block_17 = New System.Windows.Forms.PictureBox()
        Me.Block_16 = New System.Windows.Forms.PictureBox()
        Me.Block_15 = New System.Windows.Forms.PictureBox()
        Me.Block_14 = New System.Windows.Forms.PictureBox()
        Me.Block_13 = New System.Windows.Forms.PictureBox()
        Me.Block_12 = New System.Windows.Forms.PictureBox()
        Me.Block_11 = New System.Windows.Forms.PictureBox()
        Me.Block_10 = New System.Windows.Forms.PictureBox()
        Me.Block_9 = New System.Windows.Forms.PictureBox()
        Me.Block_8 = New System.Windows.Forms.PictureBox()
        Me.Block_7 = New System.Windows.Forms.PictureBox()
        Me.Block_6 = New System.Windows.Forms.PictureBox()
        Me.Block_5 = New System.Windows.Forms.PictureBox()
        Me.Block_4 = New System.Windows.Forms.PictureBox()
        Me.Block_3 = New System.Windows.Forms.PictureBox()
        Me.Block_2 = New System.Windows.Forms.PictureBox()
        Me.Block_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lb_Blocks = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Block_Brush = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.btn_Main_Menu = New System.Windows.Forms.Label()
        CType(Me.Block_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Block_42
        '
        Me.Block_42.BackColor = System.Drawing.Color.Yellow
        Me.Block_42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_42.Location = New System.Drawing.Point(649, 586)
        Me.Block_42.Name = "Block_42"
        Me.Block_42.Size = New System.Drawing.Size(100, 100)
        Me.Block_42.TabIndex = 43
        Me.Block_42.TabStop = False
        '
        'Block_41
        '
        Me.Block_41.BackColor = System.Drawing.Color.Yellow
        Me.Block_41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_41.Location = New System.Drawing.Point(550, 586)
        Me.Block_41.Name = "Block_41"
        Me.Block_41.Size = New System.Drawing.Size(100, 100)
        Me.Block_41.TabIndex = 42
        Me.Block_41.TabStop = False
        '
        'Block_40
        '
        Me.Block_40.BackColor = System.Drawing.Color.Yellow
        Me.Block_40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_40.Location = New System.Drawing.Point(451, 586)
        Me.Block_40.Name = "Block_40"
        Me.Block_40.Size = New System.Drawing.Size(100, 100)
        Me.Block_40.TabIndex = 41
        Me.Block_40.TabStop = False
        '
        'Block_39
        '
        Me.Block_39.BackColor = System.Drawing.Color.Yellow
        Me.Block_39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_39.Location = New System.Drawing.Point(351, 586)
        Me.Block_39.Name = "Block_39"
        Me.Block_39.Size = New System.Drawing.Size(100, 100)
        Me.Block_39.TabIndex = 40
        Me.Block_39.TabStop = False
        '
        'Block_38
        '
        Me.Block_38.BackColor = System.Drawing.Color.Yellow
        Me.Block_38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_38.Location = New System.Drawing.Point(251, 586)
        Me.Block_38.Name = "Block_38"
        Me.Block_38.Size = New System.Drawing.Size(100, 100)
        Me.Block_38.TabIndex = 39
        Me.Block_38.TabStop = False
        '
        'Block_37
        '
        Me.Block_37.BackColor = System.Drawing.Color.Yellow
        Me.Block_37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_37.Location = New System.Drawing.Point(151, 586)
        Me.Block_37.Name = "Block_37"
        Me.Block_37.Size = New System.Drawing.Size(100, 100)
        Me.Block_37.TabIndex = 38
        Me.Block_37.TabStop = False
        '
        'Block_36
        '
        Me.Block_36.BackColor = System.Drawing.Color.Yellow
        Me.Block_36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_36.Location = New System.Drawing.Point(51, 586)
        Me.Block_36.Name = "Block_36"
        Me.Block_36.Size = New System.Drawing.Size(100, 100)
        Me.Block_36.TabIndex = 37
        Me.Block_36.TabStop = False
        '
        'Block_35
        '
        Me.Block_35.BackColor = System.Drawing.Color.Yellow
        Me.Block_35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_35.Location = New System.Drawing.Point(649, 486)
        Me.Block_35.Name = "Block_35"
        Me.Block_35.Size = New System.Drawing.Size(100, 100)
        Me.Block_35.TabIndex = 36
        Me.Block_35.TabStop = False
        '
        'Block_34
        '
        Me.Block_34.BackColor = System.Drawing.Color.Yellow
        Me.Block_34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_34.Location = New System.Drawing.Point(550, 486)
        Me.Block_34.Name = "Block_34"
        Me.Block_34.Size = New System.Drawing.Size(100, 100)
        Me.Block_34.TabIndex = 35
        Me.Block_34.TabStop = False
        '
        'Block_33
        '
        Me.Block_33.BackColor = System.Drawing.Color.Yellow
        Me.Block_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_33.Location = New System.Drawing.Point(451, 486)
        Me.Block_33.Name = "Block_33"
        Me.Block_33.Size = New System.Drawing.Size(100, 100)
        Me.Block_33.TabIndex = 34
        Me.Block_33.TabStop = False
        '
        'Block_32
        '
        Me.Block_32.BackColor = System.Drawing.Color.Yellow
        Me.Block_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_32.Location = New System.Drawing.Point(351, 486)
        Me.Block_32.Name = "Block_32"
        Me.Block_32.Size = New System.Drawing.Size(100, 100)
        Me.Block_32.TabIndex = 33
        Me.Block_32.TabStop = False
        '
        'Block_31
        '
        Me.Block_31.BackColor = System.Drawing.Color.Yellow
        Me.Block_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_31.Location = New System.Drawing.Point(251, 486)
        Me.Block_31.Name = "Block_31"
        Me.Block_31.Size = New System.Drawing.Size(100, 100)
        Me.Block_31.TabIndex = 32
        Me.Block_31.TabStop = False
        '
        'Block_30
        '
        Me.Block_30.BackColor = System.Drawing.Color.Yellow
        Me.Block_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_30.Location = New System.Drawing.Point(151, 486)
        Me.Block_30.Name = "Block_30"
        Me.Block_30.Size = New System.Drawing.Size(100, 100)
        Me.Block_30.TabIndex = 31
        Me.Block_30.TabStop = False
        '
        'Block_29
        '
        Me.Block_29.BackColor = System.Drawing.Color.Yellow
        Me.Block_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_29.Location = New System.Drawing.Point(51, 486)
        Me.Block_29.Name = "Block_29"
        Me.Block_29.Size = New System.Drawing.Size(100, 100)
        Me.Block_29.TabIndex = 30
        Me.Block_29.TabStop = False
        '
        'Block_28
        '
        Me.Block_28.BackColor = System.Drawing.Color.Yellow
        Me.Block_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_28.Location = New System.Drawing.Point(649, 386)
        Me.Block_28.Name = "Block_28"
        Me.Block_28.Size = New System.Drawing.Size(100, 100)
        Me.Block_28.TabIndex = 29
        Me.Block_28.TabStop = False
        '
        'Block_27
        '
        Me.Block_27.BackColor = System.Drawing.Color.Yellow
        Me.Block_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_27.Location = New System.Drawing.Point(550, 386)
        Me.Block_27.Name = "Block_27"
        Me.Block_27.Size = New System.Drawing.Size(100, 100)
        Me.Block_27.TabIndex = 28
        Me.Block_27.TabStop = False
        '
        'Block_26
        '
        Me.Block_26.BackColor = System.Drawing.Color.Yellow
        Me.Block_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_26.Location = New System.Drawing.Point(451, 386)
        Me.Block_26.Name = "Block_26"
        Me.Block_26.Size = New System.Drawing.Size(100, 100)
        Me.Block_26.TabIndex = 27
        Me.Block_26.TabStop = False
        '
        'Block_25
        '
        Me.Block_25.BackColor = System.Drawing.Color.Yellow
        Me.Block_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_25.Location = New System.Drawing.Point(351, 386)
        Me.Block_25.Name = "Block_25"
        Me.Block_25.Size = New System.Drawing.Size(100, 100)
        Me.Block_25.TabIndex = 26
        Me.Block_25.TabStop = False
        '
        'Block_24
        '
        Me.Block_24.BackColor = System.Drawing.Color.Yellow
        Me.Block_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_24.Location = New System.Drawing.Point(251, 386)
        Me.Block_24.Name = "Block_24"
        Me.Block_24.Size = New System.Drawing.Size(100, 100)
        Me.Block_24.TabIndex = 25
        Me.Block_24.TabStop = False
        '
        'Block_23
        '
        Me.Block_23.BackColor = System.Drawing.Color.Yellow
        Me.Block_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_23.Location = New System.Drawing.Point(151, 386)
        Me.Block_23.Name = "Block_23"
        Me.Block_23.Size = New System.Drawing.Size(100, 100)
        Me.Block_23.TabIndex = 24
        Me.Block_23.TabStop = False
        '
        'Block_22
        '
        Me.Block_22.BackColor = System.Drawing.Color.Yellow
        Me.Block_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_22.Location = New System.Drawing.Point(51, 386)
        Me.Block_22.Name = "Block_22"
        Me.Block_22.Size = New System.Drawing.Size(100, 100)
        Me.Block_22.TabIndex = 23
        Me.Block_22.TabStop = False
        '
        'Block_21
        '
        Me.Block_21.BackColor = System.Drawing.Color.Yellow
        Me.Block_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_21.Location = New System.Drawing.Point(649, 286)
        Me.Block_21.Name = "Block_21"
        Me.Block_21.Size = New System.Drawing.Size(100, 100)
        Me.Block_21.TabIndex = 22
        Me.Block_21.TabStop = False
        '
        'Block_20
        '
        Me.Block_20.BackColor = System.Drawing.Color.Yellow
        Me.Block_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_20.Location = New System.Drawing.Point(550, 286)
        Me.Block_20.Name = "Block_20"
        Me.Block_20.Size = New System.Drawing.Size(100, 100)
        Me.Block_20.TabIndex = 21
        Me.Block_20.TabStop = False
        '
        'Block_19
        '
        Me.Block_19.BackColor = System.Drawing.Color.Yellow
        Me.Block_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_19.Location = New System.Drawing.Point(451, 286)
        Me.Block_19.Name = "Block_19"
        Me.Block_19.Size = New System.Drawing.Size(100, 100)
        Me.Block_19.TabIndex = 20
        Me.Block_19.TabStop = False
        '
        'Block_18
        '
        Me.Block_18.BackColor = System.Drawing.Color.Yellow
        Me.Block_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_18.Location = New System.Drawing.Point(351, 286)
        Me.Block_18.Name = "Block_18"
        Me.Block_18.Size = New System.Drawing.Size(100, 100)
        Me.Block_18.TabIndex = 19
        Me.Block_18.TabStop = False
        '
        'Block_17
        '
        Me.Block_17.BackColor = System.Drawing.Color.Yellow
        Me.Block_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_17.Location = New System.Drawing.Point(251, 286)
        Me.Block_17.Name = "Block_17"
        Me.Block_17.Size = New System.Drawing.Size(100, 100)
        Me.Block_17.TabIndex = 18
        Me.Block_17.TabStop = False
        '
        'Block_16
        '
        Me.Block_16.BackColor = System.Drawing.Color.Yellow
        Me.Block_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_16.Location = New System.Drawing.Point(151, 286)
        Me.Block_16.Name = "Block_16"
        Me.Block_16.Size = New System.Drawing.Size(100, 100)
        Me.Block_16.TabIndex = 17
        Me.Block_16.TabStop = False
        '
        'Block_15
        '
        Me.Block_15.BackColor = System.Drawing.Color.Yellow
        Me.Block_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_15.Location = New System.Drawing.Point(51, 286)
        Me.Block_15.Name = "Block_15"
        Me.Block_15.Size = New System.Drawing.Size(100, 100)
        Me.Block_15.TabIndex = 16
        Me.Block_15.TabStop = False
        '
        'Block_14
        '
        Me.Block_14.BackColor = System.Drawing.Color.Yellow
        Me.Block_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_14.Location = New System.Drawing.Point(649, 186)
        Me.Block_14.Name = "Block_14"
        Me.Block_14.Size = New System.Drawing.Size(100, 100)
        Me.Block_14.TabIndex = 15
        Me.Block_14.TabStop = False
        '
        'Block_13
        '
        Me.Block_13.BackColor = System.Drawing.Color.Yellow
        Me.Block_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_13.Location = New System.Drawing.Point(550, 186)
        Me.Block_13.Name = "Block_13"
        Me.Block_13.Size = New System.Drawing.Size(100, 100)
        Me.Block_13.TabIndex = 14
        Me.Block_13.TabStop = False
        '
        'Block_12
        '
        Me.Block_12.BackColor = System.Drawing.Color.Yellow
        Me.Block_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_12.Location = New System.Drawing.Point(451, 186)
        Me.Block_12.Name = "Block_12"
        Me.Block_12.Size = New System.Drawing.Size(100, 100)
        Me.Block_12.TabIndex = 13
        Me.Block_12.TabStop = False
        '
        'Block_11
        '
        Me.Block_11.BackColor = System.Drawing.Color.Yellow
        Me.Block_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_11.Location = New System.Drawing.Point(351, 186)
        Me.Block_11.Name = "Block_11"
        Me.Block_11.Size = New System.Drawing.Size(100, 100)
        Me.Block_11.TabIndex = 12
        Me.Block_11.TabStop = False
        '
        'Block_10
        '
        Me.Block_10.BackColor = System.Drawing.Color.Yellow
        Me.Block_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_10.Location = New System.Drawing.Point(251, 186)
        Me.Block_10.Name = "Block_10"
        Me.Block_10.Size = New System.Drawing.Size(100, 100)
        Me.Block_10.TabIndex = 11
        Me.Block_10.TabStop = False
        '
        'Block_9
        '
        Me.Block_9.BackColor = System.Drawing.Color.Yellow
        Me.Block_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_9.Location = New System.Drawing.Point(151, 186)
        Me.Block_9.Name = "Block_9"
        Me.Block_9.Size = New System.Drawing.Size(100, 100)
        Me.Block_9.TabIndex = 10
        Me.Block_9.TabStop = False
        '
        'Block_8
        '
        Me.Block_8.BackColor = System.Drawing.Color.Yellow
        Me.Block_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_8.Location = New System.Drawing.Point(51, 186)
        Me.Block_8.Name = "Block_8"
        Me.Block_8.Size = New System.Drawing.Size(100, 100)
        Me.Block_8.TabIndex = 9
        Me.Block_8.TabStop = False
        '
        'Block_7
        '
        Me.Block_7.BackColor = System.Drawing.Color.Yellow
        Me.Block_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_7.Location = New System.Drawing.Point(649, 86)
        Me.Block_7.Name = "Block_7"
        Me.Block_7.Size = New System.Drawing.Size(100, 100)
        Me.Block_7.TabIndex = 8
        Me.Block_7.TabStop = False
        '
        'Block_6
        '
        Me.Block_6.BackColor = System.Drawing.Color.Yellow
        Me.Block_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_6.Location = New System.Drawing.Point(550, 86)
        Me.Block_6.Name = "Block_6"
        Me.Block_6.Size = New System.Drawing.Size(100, 100)
        Me.Block_6.TabIndex = 7
        Me.Block_6.TabStop = False
        '
        'Block_5
        '
        Me.Block_5.BackColor = System.Drawing.Color.Yellow
        Me.Block_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_5.Location = New System.Drawing.Point(451, 86)
        Me.Block_5.Name = "Block_5"
        Me.Block_5.Size = New System.Drawing.Size(100, 100)
        Me.Block_5.TabIndex = 6
        Me.Block_5.TabStop = False
        '
        'Block_4
        '
        Me.Block_4.BackColor = System.Drawing.Color.Yellow
        Me.Block_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_4.Location = New System.Drawing.Point(351, 86)
        Me.Block_4.Name = "Block_4"
        Me.Block_4.Size = New System.Drawing.Size(100, 100)
        Me.Block_4.TabIndex = 5
        Me.Block_4.TabStop = False
        '
        'Block_3
        '
        Me.Block_3.BackColor = System.Drawing.Color.Yellow
        Me.Block_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_3.Location = New System.Drawing.Point(251, 86)
        Me.Block_3.Name = "Block_3"
        Me.Block_3.Size = New System.Drawing.Size(100, 100)
        Me.Block_3.TabIndex = 4
        Me.Block_3.TabStop = False
        '
        'Block_2
        '
        Me.Block_2.BackColor = System.Drawing.Color.Yellow
        Me.Block_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_2.Location = New System.Drawing.Point(151, 86)
        Me.Block_2.Name = "Block_2"
        Me.Block_2.Size = New System.Drawing.Size(100, 100)
        Me.Block_2.TabIndex = 3
        Me.Block_2.TabStop = False
        '
        'Block_1
        '
        Me.Block_1.BackColor = System.Drawing.Color.Yellow
        Me.Block_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Block_1.Location = New System.Drawing.Point(51, 86)
        Me.Block_1.Name = "Block_1"
        Me.Block_1.Size = New System.Drawing.Size(100, 100)
        Me.Block_1.TabIndex = 2
        Me.Block_1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Sandbox
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(773, 706)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'lb_Blocks
        '
        Me.lb_Blocks.BackColor = System.Drawing.Color.Yellow
        Me.lb_Blocks.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Blocks.FormattingEnabled = True
        Me.lb_Blocks.ItemHeight = 36
        Me.lb_Blocks.Items.AddRange(New Object() {"Items", "Red", "Green", "Grey", "Yellow", "Blue", "Purple", "Backhoe", "Crane", "Dump Truck", "Forklift", "Mixer", "Tractor"})
        Me.lb_Blocks.Location = New System.Drawing.Point(822, 385)
        Me.lb_Blocks.Name = "lb_Blocks"
        Me.lb_Blocks.Size = New System.Drawing.Size(171, 40)
        Me.lb_Blocks.TabIndex = 87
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
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Save"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(852, 600)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 37)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Sandbox"
        '
        'Block_Brush
        '
        Me.Block_Brush.BackColor = System.Drawing.Color.White
        Me.Block_Brush.BackgroundImage = My.Resources.Block_Board_31
        Me.Block_Brush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Block_Brush.Location = New System.Drawing.Point(859, 259)
        Me.Block_Brush.Name = "Block_Brush"
        Me.Block_Brush.Size = New System.Drawing.Size(100, 100)
        Me.Block_Brush.TabIndex = 84
        Me.Block_Brush.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(865, 205)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 37)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Items"
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Backdrop_1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox21.Location = New System.Drawing.Point(801, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(205, 720)
        Me.PictureBox21.TabIndex = 82
        Me.PictureBox21.TabStop = False
        '
        'btn_Main_Menu
        '
        Me.btn_Main_Menu.AutoSize = True
        Me.btn_Main_Menu.BackColor = System.Drawing.Color.Yellow
        Me.btn_Main_Menu.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Main_Menu.ForeColor = System.Drawing.Color.Black
        Me.btn_Main_Menu.Location = New System.Drawing.Point(826, 86)
        Me.btn_Main_Menu.Name = "btn_Main_Menu"
        Me.btn_Main_Menu.Size = New System.Drawing.Size(149, 37)
        Me.btn_Main_Menu.TabIndex = 88
        Me.btn_Main_Menu.Text = "Main Menu"
        '
        'Sandbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.btn_Main_Menu)
        Me.Controls.Add(Me.lb_Blocks)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Block_Brush)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Block_42)
        Me.Controls.Add(Me.Block_41)
        Me.Controls.Add(Me.Block_40)
        Me.Controls.Add(Me.Block_39)
        Me.Controls.Add(Me.Block_38)
        Me.Controls.Add(Me.Block_37)
        Me.Controls.Add(Me.Block_36)
        Me.Controls.Add(Me.Block_35)
        Me.Controls.Add(Me.Block_34)
        Me.Controls.Add(Me.Block_33)
        Me.Controls.Add(Me.Block_32)
        Me.Controls.Add(Me.Block_31)
        Me.Controls.Add(Me.Block_30)
        Me.Controls.Add(Me.Block_29)
        Me.Controls.Add(Me.Block_28)
        Me.Controls.Add(Me.Block_27)
        Me.Controls.Add(Me.Block_26)
        Me.Controls.Add(Me.Block_25)
        Me.Controls.Add(Me.Block_24)
        Me.Controls.Add(Me.Block_23)
        Me.Controls.Add(Me.Block_22)
        Me.Controls.Add(Me.Block_21)
        Me.Controls.Add(Me.Block_20)
        Me.Controls.Add(Me.Block_19)
        Me.Controls.Add(Me.Block_18)
        Me.Controls.Add(Me.Block_17)
        Me.Controls.Add(Me.Block_16)
        Me.Controls.Add(Me.Block_15)
        Me.Controls.Add(Me.Block_14)
        Me.Controls.Add(Me.Block_13)
        Me.Controls.Add(Me.Block_12)
        Me.Controls.Add(Me.Block_11)
        Me.Controls.Add(Me.Block_10)
        Me.Controls.Add(Me.Block_9)
        Me.Controls.Add(Me.Block_8)
        Me.Controls.Add(Me.Block_7)
        Me.Controls.Add(Me.Block_6)
        Me.Controls.Add(Me.Block_5)
        Me.Controls.Add(Me.Block_4)
        Me.Controls.Add(Me.Block_3)
        Me.Controls.Add(Me.Block_2)
        Me.Controls.Add(Me.Block_1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Sandbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Block_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_5 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_14 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_13 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_12 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_10 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_9 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_8 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_21 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_20 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_17 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_16 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_15 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_28 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_27 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_26 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_25 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_24 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_23 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_35 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_34 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_32 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_31 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_29 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_42 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_41 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_40 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_39 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_38 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_37 As System.Windows.Forms.PictureBox
    Friend WithEvents Block_36 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_Blocks As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Block_Brush As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Main_Menu As System.Windows.Forms.Label
End Class
