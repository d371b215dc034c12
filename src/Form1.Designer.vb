<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btn_Work_Site = New System.Windows.Forms.Label
        Me.btn_Sandbox = New System.Windows.Forms.Label
        Me.btn_Credits = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Banner
        Me.PictureBox1.Location = New System.Drawing.Point(141, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(736, 81)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btn_Work_Site
        '
        Me.btn_Work_Site.AutoSize = True
        Me.btn_Work_Site.BackColor = System.Drawing.Color.Yellow
        Me.btn_Work_Site.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Work_Site.ForeColor = System.Drawing.Color.Black
        Me.btn_Work_Site.Location = New System.Drawing.Point(445, 250)
        Me.btn_Work_Site.Name = "btn_Work_Site"
        Me.btn_Work_Site.Size = New System.Drawing.Size(128, 37)
        Me.btn_Work_Site.TabIndex = 1
        Me.btn_Work_Site.Text = "Work Site"
        '
        'btn_Sandbox
        '
        Me.btn_Sandbox.AutoSize = True
        Me.btn_Sandbox.BackColor = System.Drawing.Color.Yellow
        Me.btn_Sandbox.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sandbox.ForeColor = System.Drawing.Color.Black
        Me.btn_Sandbox.Location = New System.Drawing.Point(448, 350)
        Me.btn_Sandbox.Name = "btn_Sandbox"
        Me.btn_Sandbox.Size = New System.Drawing.Size(123, 37)
        Me.btn_Sandbox.TabIndex = 2
        Me.btn_Sandbox.Text = "Sandbox"
        '
        'btn_Credits
        '
        Me.btn_Credits.AutoSize = True
        Me.btn_Credits.BackColor = System.Drawing.Color.Yellow
        Me.btn_Credits.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Credits.ForeColor = System.Drawing.Color.Black
        Me.btn_Credits.Location = New System.Drawing.Point(456, 450)
        Me.btn_Credits.Name = "btn_Credits"
        Me.btn_Credits.Size = New System.Drawing.Size(107, 37)
        Me.btn_Credits.TabIndex = 3
        Me.btn_Credits.Text = "Credits"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.btn_Credits)
        Me.Controls.Add(Me.btn_Sandbox)
        Me.Controls.Add(Me.btn_Work_Site)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Work_Site As System.Windows.Forms.Label
    Friend WithEvents btn_Sandbox As System.Windows.Forms.Label
    Friend WithEvents btn_Credits As System.Windows.Forms.Label
End Class
