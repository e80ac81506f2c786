<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodOneFailsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MethodOneFailsForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.backButton = New System.Windows.Forms.Button()
        Me.nextButton = New System.Windows.Forms.Button()
        Me.demoPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.demoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(795, 112)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'backButton
        '
        Me.backButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backButton.Location = New System.Drawing.Point(15, 199)
        Me.backButton.Name = "backButton"
        Me.backButton.Size = New System.Drawing.Size(279, 41)
        Me.backButton.TabIndex = 3
        Me.backButton.Text = "<-- Back"
        Me.backButton.UseVisualStyleBackColor = True
        '
        'nextButton
        '
        Me.nextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextButton.Location = New System.Drawing.Point(564, 199)
        Me.nextButton.Name = "nextButton"
        Me.nextButton.Size = New System.Drawing.Size(279, 41)
        Me.nextButton.TabIndex = 4
        Me.nextButton.Text = "Next -->"
        Me.nextButton.UseVisualStyleBackColor = True
        '
        'demoPictureBox
        '
        Me.demoPictureBox.BackColor = System.Drawing.Color.Blue
        Me.demoPictureBox.Location = New System.Drawing.Point(409, 99)
        Me.demoPictureBox.Name = "demoPictureBox"
        Me.demoPictureBox.Size = New System.Drawing.Size(53, 50)
        Me.demoPictureBox.TabIndex = 5
        Me.demoPictureBox.TabStop = False
        '
        'MethodOneFailsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(855, 261)
        Me.Controls.Add(Me.demoPictureBox)
        Me.Controls.Add(Me.nextButton)
        Me.Controls.Add(Me.backButton)
        Me.Controls.Add(Me.Label1)
        Me.Name = "MethodOneFailsForm"
        Me.Text = "Method one fails when the form contains any control objects that can receive in" & _
    "put. "
        CType(Me.demoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents backButton As System.Windows.Forms.Button
    Friend WithEvents nextButton As System.Windows.Forms.Button
    Friend WithEvents demoPictureBox As System.Windows.Forms.PictureBox
End Class
