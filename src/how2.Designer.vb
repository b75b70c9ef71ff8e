<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class how2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblHow = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblHow
        '
        Me.lblHow.Location = New System.Drawing.Point(12, 9)
        Me.lblHow.Name = "lblHow"
        Me.lblHow.Size = New System.Drawing.Size(242, 96)
        Me.lblHow.TabIndex = 0
        Me.lblHow.Text = "Type a number into each box. +, -, * and / work on both boxes; x², √x, ⌈x⌉ and ⌊x⌋ on the first box alone. π 1 and π 2 put pi into box 1 or box 2. The result shows in the bottom box, and both boxes are emptied after every sum. Letters or empty boxes give an error box."
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(12, 108)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "&Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'how2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(266, 133)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblHow)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "how2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblHow As Label
    Friend WithEvents btnBack As Button
End Class
