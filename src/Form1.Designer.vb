<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtVal1 = New System.Windows.Forms.TextBox()
        Me.txtVal2 = New System.Windows.Forms.TextBox()
        Me.btnPlus = New System.Windows.Forms.Button()
        Me.btnMinus = New System.Windows.Forms.Button()
        Me.btnTimes = New System.Windows.Forms.Button()
        Me.btnDivision = New System.Windows.Forms.Button()
        Me.btnSqr = New System.Windows.Forms.Button()
        Me.btnSqrt = New System.Windows.Forms.Button()
        Me.btnCeil = New System.Windows.Forms.Button()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.btnFloor = New System.Windows.Forms.Button()
        Me.btnPi2 = New System.Windows.Forms.Button()
        Me.btnPi1 = New System.Windows.Forms.Button()
        Me.btnInfo = New System.Windows.Forms.Button()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtVal1
        '
        Me.txtVal1.Location = New System.Drawing.Point(12, 9)
        Me.txtVal1.Name = "txtVal1"
        Me.txtVal1.Size = New System.Drawing.Size(105, 20)
        Me.txtVal1.TabIndex = 0
        '
        'txtVal2
        '
        Me.txtVal2.Location = New System.Drawing.Point(123, 9)
        Me.txtVal2.Name = "txtVal2"
        Me.txtVal2.Size = New System.Drawing.Size(105, 20)
        Me.txtVal2.TabIndex = 1
        '
        'btnPlus
        '
        Me.btnPlus.Location = New System.Drawing.Point(234, 31)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(20, 45)
        Me.btnPlus.TabIndex = 2
        Me.btnPlus.Text = "+"
        Me.btnPlus.UseVisualStyleBackColor = True
        '
        'btnMinus
        '
        Me.btnMinus.Location = New System.Drawing.Point(234, 9)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(20, 20)
        Me.btnMinus.TabIndex = 3
        Me.btnMinus.Text = "-"
        Me.btnMinus.UseVisualStyleBackColor = True
        '
        'btnTimes
        '
        Me.btnTimes.Location = New System.Drawing.Point(208, 31)
        Me.btnTimes.Name = "btnTimes"
        Me.btnTimes.Size = New System.Drawing.Size(20, 20)
        Me.btnTimes.TabIndex = 4
        Me.btnTimes.Text = "*"
        Me.btnTimes.UseVisualStyleBackColor = True
        '
        'btnDivision
        '
        Me.btnDivision.Location = New System.Drawing.Point(172, 56)
        Me.btnDivision.Name = "btnDivision"
        Me.btnDivision.Size = New System.Drawing.Size(56, 20)
        Me.btnDivision.TabIndex = 5
        Me.btnDivision.Text = "/"
        Me.btnDivision.UseVisualStyleBackColor = True
        '
        'btnSqr
        '
        Me.btnSqr.Location = New System.Drawing.Point(172, 31)
        Me.btnSqr.Name = "btnSqr"
        Me.btnSqr.Size = New System.Drawing.Size(30, 20)
        Me.btnSqr.TabIndex = 6
        Me.btnSqr.Text = "x²"
        Me.btnSqr.UseVisualStyleBackColor = True
        '
        'btnSqrt
        '
        Me.btnSqrt.Location = New System.Drawing.Point(139, 31)
        Me.btnSqrt.Name = "btnSqrt"
        Me.btnSqrt.Size = New System.Drawing.Size(27, 45)
        Me.btnSqrt.TabIndex = 7
        Me.btnSqrt.Text = "√x"
        Me.btnSqrt.UseVisualStyleBackColor = True
        '
        'btnCeil
        '
        Me.btnCeil.Location = New System.Drawing.Point(100, 31)
        Me.btnCeil.Name = "btnCeil"
        Me.btnCeil.Size = New System.Drawing.Size(33, 45)
        Me.btnCeil.TabIndex = 8
        Me.btnCeil.Text = "⌈x⌉"
        Me.btnCeil.UseVisualStyleBackColor = True
        '
        'txtResult
        '
        Me.txtResult.Location = New System.Drawing.Point(12, 82)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(242, 20)
        Me.txtResult.TabIndex = 10
        '
        'btnFloor
        '
        Me.btnFloor.Location = New System.Drawing.Point(61, 31)
        Me.btnFloor.Name = "btnFloor"
        Me.btnFloor.Size = New System.Drawing.Size(33, 45)
        Me.btnFloor.TabIndex = 11
        Me.btnFloor.Text = "⌊x⌋"
        Me.btnFloor.UseVisualStyleBackColor = True
        '
        'btnPi2
        '
        Me.btnPi2.Location = New System.Drawing.Point(12, 56)
        Me.btnPi2.Name = "btnPi2"
        Me.btnPi2.Size = New System.Drawing.Size(43, 20)
        Me.btnPi2.TabIndex = 12
        Me.btnPi2.Text = "π 2"
        Me.btnPi2.UseVisualStyleBackColor = True
        '
        'btnPi1
        '
        Me.btnPi1.Location = New System.Drawing.Point(12, 31)
        Me.btnPi1.Name = "btnPi1"
        Me.btnPi1.Size = New System.Drawing.Size(43, 20)
        Me.btnPi1.TabIndex = 13
        Me.btnPi1.Text = "π 1"
        Me.btnPi1.UseVisualStyleBackColor = True
        '
        'btnInfo
        '
        Me.btnInfo.Location = New System.Drawing.Point(12, 108)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(75, 23)
        Me.btnInfo.TabIndex = 14
        Me.btnInfo.Text = "&Info"
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.ForeColor = System.Drawing.Color.Red
        Me.lblCopyright.Location = New System.Drawing.Point(136, 113)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(126, 13)
        Me.lblCopyright.TabIndex = 15
        Me.lblCopyright.Text = "Jordan Blake, 2020 ©"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(266, 133)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.btnPi1)
        Me.Controls.Add(Me.btnPi2)
        Me.Controls.Add(Me.btnFloor)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.btnCeil)
        Me.Controls.Add(Me.btnSqrt)
        Me.Controls.Add(Me.btnSqr)
        Me.Controls.Add(Me.btnDivision)
        Me.Controls.Add(Me.btnTimes)
        Me.Controls.Add(Me.btnMinus)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.txtVal2)
        Me.Controls.Add(Me.txtVal1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtVal1 As TextBox
    Friend WithEvents txtVal2 As TextBox
    Friend WithEvents btnPlus As Button
    Friend WithEvents btnMinus As Button
    Friend WithEvents btnTimes As Button
    Friend WithEvents btnDivision As Button
    Friend WithEvents btnSqr As Button
    Friend WithEvents btnSqrt As Button
    Friend WithEvents btnCeil As Button
    Friend WithEvents txtResult As TextBox
    Friend WithEvents btnFloor As Button
    Friend WithEvents btnPi2 As Button
    Friend WithEvents btnPi1 As Button
    Friend WithEvents btnInfo As Button
    Friend WithEvents lblCopyright As Label
End Class
