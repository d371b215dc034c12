<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Work_Order_5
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
        Me.lbl_Time = New System.Windows.Forms.Label()
        Me.lb_Blocks = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_gotowork = New System.Windows.Forms.Label()
        Me.WorkOrder_5 = New System.Windows.Forms.PictureBox()
        Me.Block_Brush = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        CType(Me.WorkOrder_5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbl_Time.TabIndex = 114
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
        Me.lb_Blocks.TabIndex = 113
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
        Me.Label3.TabIndex = 112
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
        Me.Label2.TabIndex = 111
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
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "Block"
        '
        'btn_gotowork
        '
        Me.btn_gotowork.AutoSize = True
        Me.btn_gotowork.BackColor = System.Drawing.Color.Yellow
        Me.btn_gotowork.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_gotowork.ForeColor = System.Drawing.Color.Black
        Me.btn_gotowork.Location = New System.Drawing.Point(625, 684)
        Me.btn_gotowork.Name = "btn_gotowork"
        Me.btn_gotowork.Size = New System.Drawing.Size(159, 37)
        Me.btn_gotowork.TabIndex = 116
        Me.btn_gotowork.Text = "Go To Work"
        '
        'WorkOrder_5
        '
        Me.WorkOrder_5.BackgroundImage = My.Resources.Resources.Work_Order_5
        Me.WorkOrder_5.Location = New System.Drawing.Point(12, 12)
        Me.WorkOrder_5.Name = "WorkOrder_5"
        Me.WorkOrder_5.Size = New System.Drawing.Size(783, 720)
        Me.WorkOrder_5.TabIndex = 115
        Me.WorkOrder_5.TabStop = False
        '
        'Block_Brush
        '
        Me.Block_Brush.BackColor = System.Drawing.Color.White
        Me.Block_Brush.BackgroundImage = My.Resources.Resources.Block_Board_31
        Me.Block_Brush.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Block_Brush.Location = New System.Drawing.Point(859, 259)
        Me.Block_Brush.Name = "Block_Brush"
        Me.Block_Brush.Size = New System.Drawing.Size(100, 100)
        Me.Block_Brush.TabIndex = 110
        Me.Block_Brush.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.Backdrop_1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox21.Location = New System.Drawing.Point(801, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(205, 720)
        Me.PictureBox21.TabIndex = 108
        Me.PictureBox21.TabStop = False
        '
        'Work_Order_5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.btn_gotowork)
        Me.Controls.Add(Me.WorkOrder_5)
        Me.Controls.Add(Me.lbl_Time)
        Me.Controls.Add(Me.lb_Blocks)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Block_Brush)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Work_Order_5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.WorkOrder_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block_Brush, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WorkOrder_5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Time As System.Windows.Forms.Label
    Friend WithEvents lb_Blocks As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Block_Brush As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_gotowork As System.Windows.Forms.Label
End Class
