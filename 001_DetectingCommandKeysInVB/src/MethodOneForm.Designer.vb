<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodOneForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MethodOneForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.demoPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.demoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(790, 128)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'demoPictureBox
        '
        Me.demoPictureBox.BackColor = System.Drawing.Color.Blue
        Me.demoPictureBox.Location = New System.Drawing.Point(378, 152)
        Me.demoPictureBox.Name = "demoPictureBox"
        Me.demoPictureBox.Size = New System.Drawing.Size(53, 50)
        Me.demoPictureBox.TabIndex = 2
        Me.demoPictureBox.TabStop = False
        '
        'MethodOneForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 261)
        Me.Controls.Add(Me.demoPictureBox)
        Me.Controls.Add(Me.Label1)
        Me.Name = "MethodOneForm"
        Me.Text = "Method one works as long as the form does not contain any control objects that ca" & _
    "n receive input."
        CType(Me.demoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents demoPictureBox As System.Windows.Forms.PictureBox
End Class
