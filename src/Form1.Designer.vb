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
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnSubtract = New System.Windows.Forms.Button()
        Me.btnMultiply = New System.Windows.Forms.Button()
        Me.btnDivide = New System.Windows.Forms.Button()
        Me.btnAbsolute = New System.Windows.Forms.Button()
        Me.btnCOS = New System.Windows.Forms.Button()
        Me.btnSIN = New System.Windows.Forms.Button()
        Me.btnTAN = New System.Windows.Forms.Button()
        Me.btnInput0 = New System.Windows.Forms.Button()
        Me.btnPosNeg = New System.Windows.Forms.Button()
        Me.btnDecimal = New System.Windows.Forms.Button()
        Me.btnEqual = New System.Windows.Forms.Button()
        Me.btnInput1 = New System.Windows.Forms.Button()
        Me.btnInput2 = New System.Windows.Forms.Button()
        Me.btnInput3 = New System.Windows.Forms.Button()
        Me.btnInput4 = New System.Windows.Forms.Button()
        Me.btnInput5 = New System.Windows.Forms.Button()
        Me.btnInput6 = New System.Windows.Forms.Button()
        Me.btnSquare = New System.Windows.Forms.Button()
        Me.btnInput7 = New System.Windows.Forms.Button()
        Me.btnInput8 = New System.Windows.Forms.Button()
        Me.btnInput9 = New System.Windows.Forms.Button()
        Me.btnSQRT = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtDisplay = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.AllowDrop = True
        Me.btnExit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Location = New System.Drawing.Point(12, 80)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(61, 41)
        Me.btnExit.TabIndex = 56
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.Blue
        Me.btnAdd.Location = New System.Drawing.Point(322, 293)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(61, 46)
        Me.btnAdd.TabIndex = 55
        Me.btnAdd.Text = "+"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSubtract
        '
        Me.btnSubtract.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubtract.ForeColor = System.Drawing.Color.Blue
        Me.btnSubtract.Location = New System.Drawing.Point(322, 241)
        Me.btnSubtract.Name = "btnSubtract"
        Me.btnSubtract.Size = New System.Drawing.Size(61, 46)
        Me.btnSubtract.TabIndex = 54
        Me.btnSubtract.Text = "-"
        Me.btnSubtract.UseVisualStyleBackColor = True
        '
        'btnMultiply
        '
        Me.btnMultiply.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMultiply.ForeColor = System.Drawing.Color.Blue
        Me.btnMultiply.Location = New System.Drawing.Point(322, 188)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.Size = New System.Drawing.Size(61, 46)
        Me.btnMultiply.TabIndex = 53
        Me.btnMultiply.Text = "*"
        Me.btnMultiply.UseVisualStyleBackColor = True
        '
        'btnDivide
        '
        Me.btnDivide.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDivide.ForeColor = System.Drawing.Color.Blue
        Me.btnDivide.Location = New System.Drawing.Point(322, 137)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(61, 46)
        Me.btnDivide.TabIndex = 52
        Me.btnDivide.Text = "/"
        Me.btnDivide.UseVisualStyleBackColor = True
        '
        'btnAbsolute
        '
        Me.btnAbsolute.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbsolute.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAbsolute.Location = New System.Drawing.Point(12, 293)
        Me.btnAbsolute.Name = "btnAbsolute"
        Me.btnAbsolute.Size = New System.Drawing.Size(61, 46)
        Me.btnAbsolute.TabIndex = 51
        Me.btnAbsolute.Text = "Abs"
        Me.btnAbsolute.UseVisualStyleBackColor = True
        '
        'btnCOS
        '
        Me.btnCOS.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCOS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCOS.Location = New System.Drawing.Point(12, 241)
        Me.btnCOS.Name = "btnCOS"
        Me.btnCOS.Size = New System.Drawing.Size(61, 46)
        Me.btnCOS.TabIndex = 50
        Me.btnCOS.Text = "COS"
        Me.btnCOS.UseVisualStyleBackColor = True
        '
        'btnSIN
        '
        Me.btnSIN.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSIN.Location = New System.Drawing.Point(12, 189)
        Me.btnSIN.Name = "btnSIN"
        Me.btnSIN.Size = New System.Drawing.Size(61, 46)
        Me.btnSIN.TabIndex = 49
        Me.btnSIN.Text = "Sin"
        Me.btnSIN.UseVisualStyleBackColor = True
        '
        'btnTAN
        '
        Me.btnTAN.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTAN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTAN.Location = New System.Drawing.Point(12, 137)
        Me.btnTAN.Name = "btnTAN"
        Me.btnTAN.Size = New System.Drawing.Size(61, 46)
        Me.btnTAN.TabIndex = 48
        Me.btnTAN.Text = "Tan"
        Me.btnTAN.UseVisualStyleBackColor = True
        '
        'btnInput0
        '
        Me.btnInput0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput0.Location = New System.Drawing.Point(88, 293)
        Me.btnInput0.Name = "btnInput0"
        Me.btnInput0.Size = New System.Drawing.Size(61, 46)
        Me.btnInput0.TabIndex = 47
        Me.btnInput0.Text = "0"
        Me.btnInput0.UseVisualStyleBackColor = True
        '
        'btnPosNeg
        '
        Me.btnPosNeg.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPosNeg.Location = New System.Drawing.Point(164, 293)
        Me.btnPosNeg.Name = "btnPosNeg"
        Me.btnPosNeg.Size = New System.Drawing.Size(61, 46)
        Me.btnPosNeg.TabIndex = 46
        Me.btnPosNeg.Text = "+ -"
        Me.btnPosNeg.UseVisualStyleBackColor = True
        '
        'btnDecimal
        '
        Me.btnDecimal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimal.Location = New System.Drawing.Point(243, 293)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(61, 46)
        Me.btnDecimal.TabIndex = 45
        Me.btnDecimal.Text = "."
        Me.btnDecimal.UseVisualStyleBackColor = True
        '
        'btnEqual
        '
        Me.btnEqual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEqual.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEqual.ForeColor = System.Drawing.Color.Blue
        Me.btnEqual.Location = New System.Drawing.Point(400, 241)
        Me.btnEqual.Name = "btnEqual"
        Me.btnEqual.Size = New System.Drawing.Size(61, 98)
        Me.btnEqual.TabIndex = 44
        Me.btnEqual.Text = "="
        Me.btnEqual.UseVisualStyleBackColor = True
        '
        'btnInput1
        '
        Me.btnInput1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput1.Location = New System.Drawing.Point(88, 241)
        Me.btnInput1.Name = "btnInput1"
        Me.btnInput1.Size = New System.Drawing.Size(61, 46)
        Me.btnInput1.TabIndex = 43
        Me.btnInput1.Text = "1"
        Me.btnInput1.UseVisualStyleBackColor = True
        '
        'btnInput2
        '
        Me.btnInput2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput2.Location = New System.Drawing.Point(164, 241)
        Me.btnInput2.Name = "btnInput2"
        Me.btnInput2.Size = New System.Drawing.Size(61, 46)
        Me.btnInput2.TabIndex = 42
        Me.btnInput2.Text = "2"
        Me.btnInput2.UseVisualStyleBackColor = True
        '
        'btnInput3
        '
        Me.btnInput3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput3.Location = New System.Drawing.Point(243, 241)
        Me.btnInput3.Name = "btnInput3"
        Me.btnInput3.Size = New System.Drawing.Size(61, 46)
        Me.btnInput3.TabIndex = 41
        Me.btnInput3.Text = "3"
        Me.btnInput3.UseVisualStyleBackColor = True
        '
        'btnInput4
        '
        Me.btnInput4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput4.Location = New System.Drawing.Point(88, 189)
        Me.btnInput4.Name = "btnInput4"
        Me.btnInput4.Size = New System.Drawing.Size(61, 46)
        Me.btnInput4.TabIndex = 40
        Me.btnInput4.Text = "4"
        Me.btnInput4.UseVisualStyleBackColor = True
        '
        'btnInput5
        '
        Me.btnInput5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput5.Location = New System.Drawing.Point(164, 188)
        Me.btnInput5.Name = "btnInput5"
        Me.btnInput5.Size = New System.Drawing.Size(61, 46)
        Me.btnInput5.TabIndex = 39
        Me.btnInput5.Text = "5"
        Me.btnInput5.UseVisualStyleBackColor = True
        '
        'btnInput6
        '
        Me.btnInput6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput6.Location = New System.Drawing.Point(243, 189)
        Me.btnInput6.Name = "btnInput6"
        Me.btnInput6.Size = New System.Drawing.Size(61, 46)
        Me.btnInput6.TabIndex = 38
        Me.btnInput6.Text = "6"
        Me.btnInput6.UseVisualStyleBackColor = True
        '
        'btnSquare
        '
        Me.btnSquare.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSquare.Location = New System.Drawing.Point(400, 189)
        Me.btnSquare.Name = "btnSquare"
        Me.btnSquare.Size = New System.Drawing.Size(61, 46)
        Me.btnSquare.TabIndex = 37
        Me.btnSquare.Text = "Square"
        Me.btnSquare.UseVisualStyleBackColor = True
        '
        'btnInput7
        '
        Me.btnInput7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput7.Location = New System.Drawing.Point(88, 137)
        Me.btnInput7.Name = "btnInput7"
        Me.btnInput7.Size = New System.Drawing.Size(61, 46)
        Me.btnInput7.TabIndex = 36
        Me.btnInput7.Text = "7"
        Me.btnInput7.UseVisualStyleBackColor = True
        '
        'btnInput8
        '
        Me.btnInput8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput8.Location = New System.Drawing.Point(164, 137)
        Me.btnInput8.Name = "btnInput8"
        Me.btnInput8.Size = New System.Drawing.Size(61, 46)
        Me.btnInput8.TabIndex = 35
        Me.btnInput8.Text = "8"
        Me.btnInput8.UseVisualStyleBackColor = True
        '
        'btnInput9
        '
        Me.btnInput9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput9.ForeColor = System.Drawing.Color.Black
        Me.btnInput9.Location = New System.Drawing.Point(243, 137)
        Me.btnInput9.Name = "btnInput9"
        Me.btnInput9.Size = New System.Drawing.Size(61, 46)
        Me.btnInput9.TabIndex = 34
        Me.btnInput9.Text = "9"
        Me.btnInput9.UseVisualStyleBackColor = True
        '
        'btnSQRT
        '
        Me.btnSQRT.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSQRT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSQRT.Location = New System.Drawing.Point(400, 137)
        Me.btnSQRT.Name = "btnSQRT"
        Me.btnSQRT.Size = New System.Drawing.Size(61, 46)
        Me.btnSQRT.TabIndex = 33
        Me.btnSQRT.Text = "SQRT"
        Me.btnSQRT.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.AllowDrop = True
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.Red
        Me.btnClear.Location = New System.Drawing.Point(322, 80)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(139, 41)
        Me.btnClear.TabIndex = 32
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'txtDisplay
        '
        Me.txtDisplay.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDisplay.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplay.Location = New System.Drawing.Point(12, 35)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.Size = New System.Drawing.Size(449, 30)
        Me.txtDisplay.TabIndex = 31
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 366)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnSubtract)
        Me.Controls.Add(Me.btnMultiply)
        Me.Controls.Add(Me.btnDivide)
        Me.Controls.Add(Me.btnAbsolute)
        Me.Controls.Add(Me.btnCOS)
        Me.Controls.Add(Me.btnSIN)
        Me.Controls.Add(Me.btnTAN)
        Me.Controls.Add(Me.btnInput0)
        Me.Controls.Add(Me.btnPosNeg)
        Me.Controls.Add(Me.btnDecimal)
        Me.Controls.Add(Me.btnEqual)
        Me.Controls.Add(Me.btnInput1)
        Me.Controls.Add(Me.btnInput2)
        Me.Controls.Add(Me.btnInput3)
        Me.Controls.Add(Me.btnInput4)
        Me.Controls.Add(Me.btnInput5)
        Me.Controls.Add(Me.btnInput6)
        Me.Controls.Add(Me.btnSquare)
        Me.Controls.Add(Me.btnInput7)
        Me.Controls.Add(Me.btnInput8)
        Me.Controls.Add(Me.btnInput9)
        Me.Controls.Add(Me.btnSQRT)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtDisplay)
        Me.Name = "Form1"
        Me.Text = "QuaroRex"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSubtract As System.Windows.Forms.Button
    Friend WithEvents btnMultiply As System.Windows.Forms.Button
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btnAbsolute As System.Windows.Forms.Button
    Friend WithEvents btnCOS As System.Windows.Forms.Button
    Friend WithEvents btnSIN As System.Windows.Forms.Button
    Friend WithEvents btnTAN As System.Windows.Forms.Button
    Friend WithEvents btnInput0 As System.Windows.Forms.Button
    Friend WithEvents btnPosNeg As System.Windows.Forms.Button
    Friend WithEvents btnDecimal As System.Windows.Forms.Button
    Friend WithEvents btnEqual As System.Windows.Forms.Button
    Friend WithEvents btnInput1 As System.Windows.Forms.Button
    Friend WithEvents btnInput2 As System.Windows.Forms.Button
    Friend WithEvents btnInput3 As System.Windows.Forms.Button
    Friend WithEvents btnInput4 As System.Windows.Forms.Button
    Friend WithEvents btnInput5 As System.Windows.Forms.Button
    Friend WithEvents btnInput6 As System.Windows.Forms.Button
    Friend WithEvents btnSquare As System.Windows.Forms.Button
    Friend WithEvents btnInput7 As System.Windows.Forms.Button
    Friend WithEvents btnInput8 As System.Windows.Forms.Button
    Friend WithEvents btnInput9 As System.Windows.Forms.Button
    Friend WithEvents btnSQRT As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox

End Class
