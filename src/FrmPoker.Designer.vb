<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPoker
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
        Me.picCard1 = New System.Windows.Forms.PictureBox
        Me.picCard2 = New System.Windows.Forms.PictureBox
        Me.picCard3 = New System.Windows.Forms.PictureBox
        Me.picCard4 = New System.Windows.Forms.PictureBox
        Me.picCard5 = New System.Windows.Forms.PictureBox
        Me.btnDeal = New System.Windows.Forms.Button
        CType(Me.picCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCard4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCard5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picCard1
        '
        Me.picCard1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCard1.Location = New System.Drawing.Point(25, 27)
        Me.picCard1.Margin = New System.Windows.Forms.Padding(4)
        Me.picCard1.Name = "picCard1"
        Me.picCard1.Size = New System.Drawing.Size(139, 156)
        Me.picCard1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCard1.TabIndex = 0
        Me.picCard1.TabStop = False
        '
        'picCard2
        '
        Me.picCard2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCard2.Location = New System.Drawing.Point(185, 27)
        Me.picCard2.Margin = New System.Windows.Forms.Padding(4)
        Me.picCard2.Name = "picCard2"
        Me.picCard2.Size = New System.Drawing.Size(139, 156)
        Me.picCard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCard2.TabIndex = 1
        Me.picCard2.TabStop = False
        '
        'picCard3
        '
        Me.picCard3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCard3.Location = New System.Drawing.Point(345, 27)
        Me.picCard3.Margin = New System.Windows.Forms.Padding(4)
        Me.picCard3.Name = "picCard3"
        Me.picCard3.Size = New System.Drawing.Size(139, 156)
        Me.picCard3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCard3.TabIndex = 2
        Me.picCard3.TabStop = False
        '
        'picCard4
        '
        Me.picCard4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCard4.Location = New System.Drawing.Point(505, 25)
        Me.picCard4.Margin = New System.Windows.Forms.Padding(4)
        Me.picCard4.Name = "picCard4"
        Me.picCard4.Size = New System.Drawing.Size(139, 159)
        Me.picCard4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCard4.TabIndex = 3
        Me.picCard4.TabStop = False
        '
        'picCard5
        '
        Me.picCard5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCard5.Location = New System.Drawing.Point(665, 25)
        Me.picCard5.Margin = New System.Windows.Forms.Padding(4)
        Me.picCard5.Name = "picCard5"
        Me.picCard5.Size = New System.Drawing.Size(139, 159)
        Me.picCard5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCard5.TabIndex = 4
        Me.picCard5.TabStop = False
        '
        'btnDeal
        '
        Me.btnDeal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeal.ForeColor = System.Drawing.Color.White
        Me.btnDeal.Location = New System.Drawing.Point(345, 242)
        Me.btnDeal.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDeal.Name = "btnDeal"
        Me.btnDeal.Size = New System.Drawing.Size(140, 34)
        Me.btnDeal.TabIndex = 5
        Me.btnDeal.Text = "Deal"
        '
        'FrmPoker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.ForestGreen
        Me.ClientSize = New System.Drawing.Size(837, 336)
        Me.Controls.Add(Me.btnDeal)
        Me.Controls.Add(Me.picCard5)
        Me.Controls.Add(Me.picCard4)
        Me.Controls.Add(Me.picCard3)
        Me.Controls.Add(Me.picCard2)
        Me.Controls.Add(Me.picCard1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmPoker"
        Me.Text = "Poker"
        CType(Me.picCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCard4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCard5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picCard1 As System.Windows.Forms.PictureBox
    Friend WithEvents picCard2 As System.Windows.Forms.PictureBox
    Friend WithEvents picCard3 As System.Windows.Forms.PictureBox
    Friend WithEvents picCard4 As System.Windows.Forms.PictureBox
    Friend WithEvents picCard5 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDeal As System.Windows.Forms.Button

End Class
