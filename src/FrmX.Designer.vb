<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmX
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmX))
        Me.picX = New System.Windows.Forms.PictureBox()
        Me.picX1 = New System.Windows.Forms.PictureBox()
        Me.picX2 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picX2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picX
        '
        Me.picX.Image = CType(resources.GetObject("picX.Image"), System.Drawing.Image)
        Me.picX.Location = New System.Drawing.Point(12, 12)
        Me.picX.Name = "picX"
        Me.picX.Size = New System.Drawing.Size(100, 79)
        Me.picX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picX.TabIndex = 42
        Me.picX.TabStop = False
        Me.picX.Visible = False
        '
        'picX1
        '
        Me.picX1.Image = CType(resources.GetObject("picX1.Image"), System.Drawing.Image)
        Me.picX1.Location = New System.Drawing.Point(118, 12)
        Me.picX1.Name = "picX1"
        Me.picX1.Size = New System.Drawing.Size(100, 79)
        Me.picX1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picX1.TabIndex = 43
        Me.picX1.TabStop = False
        Me.picX1.Visible = False
        '
        'picX2
        '
        Me.picX2.Image = CType(resources.GetObject("picX2.Image"), System.Drawing.Image)
        Me.picX2.Location = New System.Drawing.Point(224, 12)
        Me.picX2.Name = "picX2"
        Me.picX2.Size = New System.Drawing.Size(100, 79)
        Me.picX2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picX2.TabIndex = 44
        Me.picX2.TabStop = False
        Me.picX2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1750
        '
        'FrmX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 103)
        Me.Controls.Add(Me.picX2)
        Me.Controls.Add(Me.picX1)
        Me.Controls.Add(Me.picX)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmX"
        Me.Text = "Wrong"
        CType(Me.picX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picX2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picX As System.Windows.Forms.PictureBox
    Friend WithEvents picX1 As System.Windows.Forms.PictureBox
    Friend WithEvents picX2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
