<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game_Completed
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
        Me.btn_Credits = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btn_Credits
        '
        Me.btn_Credits.AutoSize = True
        Me.btn_Credits.BackColor = System.Drawing.Color.Yellow
        Me.btn_Credits.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Credits.ForeColor = System.Drawing.Color.Black
        Me.btn_Credits.Location = New System.Drawing.Point(261, 150)
        Me.btn_Credits.Name = "btn_Credits"
        Me.btn_Credits.Size = New System.Drawing.Size(107, 37)
        Me.btn_Credits.TabIndex = 0
        Me.btn_Credits.Text = "Credits"
        '
        'Game_Completed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Game_Completed
        Me.ClientSize = New System.Drawing.Size(629, 204)
        Me.Controls.Add(Me.btn_Credits)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Game_Completed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Credits As System.Windows.Forms.Label
End Class
