Namespace ASCII
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmASCII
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmASCII))
        Me.btnMin = New System.Windows.Forms.Button()
        Me.btnX = New System.Windows.Forms.Button()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBinary = New System.Windows.Forms.TextBox()
        Me.txtChar = New System.Windows.Forms.TextBox()
        Me.txtDec = New System.Windows.Forms.TextBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.lblChar = New System.Windows.Forms.Label()
        Me.lblDecimal = New System.Windows.Forms.Label()
        Me.lblHex = New System.Windows.Forms.Label()
        Me.txtHex = New System.Windows.Forms.TextBox()
        Me.lblAlphaBet = New System.Windows.Forms.Label()
        Me.txtDigit = New System.Windows.Forms.TextBox()
        Me.lblHeading = New System.Windows.Forms.Label()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMin
        '
        Me.btnMin.BackColor = System.Drawing.Color.Transparent
        Me.btnMin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMin.ForeColor = System.Drawing.Color.Red
        Me.btnMin.Location = New System.Drawing.Point(182, 14)
        Me.btnMin.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(20, 21)
        Me.btnMin.TabIndex = 210
        Me.btnMin.Text = "--"
        Me.btnMin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMin.UseVisualStyleBackColor = False
        '
        'btnX
        '
        Me.btnX.ForeColor = System.Drawing.Color.Red
        Me.btnX.Location = New System.Drawing.Point(208, 14)
        Me.btnX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(20, 21)
        Me.btnX.TabIndex = 209
        Me.btnX.Text = "X"
        Me.btnX.UseVisualStyleBackColor = True
        '
        'picLogo
        '
        Me.picLogo.Image = Global.My.Resources.Resources.lordatiaLogo
        Me.picLogo.Location = New System.Drawing.Point(11, 12)
        Me.picLogo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(25, 25)
        Me.picLogo.TabIndex = 208
        Me.picLogo.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(94, 215)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 200
        Me.Label1.Text = "Binary"
        '
        'txtBinary
        '
        Me.txtBinary.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBinary.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBinary.Location = New System.Drawing.Point(72, 234)
        Me.txtBinary.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtBinary.Name = "txtBinary"
        Me.txtBinary.Size = New System.Drawing.Size(93, 29)
        Me.txtBinary.TabIndex = 199
        Me.txtBinary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChar
        '
        Me.txtChar.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChar.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChar.Location = New System.Drawing.Point(141, 183)
        Me.txtChar.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtChar.Name = "txtChar"
        Me.txtChar.Size = New System.Drawing.Size(45, 29)
        Me.txtChar.TabIndex = 203
        Me.txtChar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDec
        '
        Me.txtDec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDec.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec.Location = New System.Drawing.Point(96, 183)
        Me.txtDec.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtDec.Name = "txtDec"
        Me.txtDec.Size = New System.Drawing.Size(45, 29)
        Me.txtDec.TabIndex = 202
        Me.txtDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(131, 278)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 34)
        Me.btnExit.TabIndex = 197
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnEnter
        '
        Me.btnEnter.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnEnter.Location = New System.Drawing.Point(26, 278)
        Me.btnEnter.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(80, 34)
        Me.btnEnter.TabIndex = 196
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'lblChar
        '
        Me.lblChar.AutoSize = True
        Me.lblChar.Location = New System.Drawing.Point(147, 165)
        Me.lblChar.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblChar.Name = "lblChar"
        Me.lblChar.Size = New System.Drawing.Size(38, 16)
        Me.lblChar.TabIndex = 204
        Me.lblChar.Text = "Char"
        '
        'lblDecimal
        '
        Me.lblDecimal.AutoSize = True
        Me.lblDecimal.Location = New System.Drawing.Point(93, 165)
        Me.lblDecimal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDecimal.Name = "lblDecimal"
        Me.lblDecimal.Size = New System.Drawing.Size(60, 16)
        Me.lblDecimal.TabIndex = 205
        Me.lblDecimal.Text = "Decimal"
        '
        'lblHex
        '
        Me.lblHex.AutoSize = True
        Me.lblHex.Location = New System.Drawing.Point(59, 165)
        Me.lblHex.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblHex.Name = "lblHex"
        Me.lblHex.Size = New System.Drawing.Size(33, 16)
        Me.lblHex.TabIndex = 206
        Me.lblHex.Text = "Hex"
        '
        'txtHex
        '
        Me.txtHex.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHex.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHex.Location = New System.Drawing.Point(51, 183)
        Me.txtHex.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtHex.Name = "txtHex"
        Me.txtHex.Size = New System.Drawing.Size(45, 29)
        Me.txtHex.TabIndex = 201
        Me.txtHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAlphaBet
        '
        Me.lblAlphaBet.AutoSize = True
        Me.lblAlphaBet.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlphaBet.Location = New System.Drawing.Point(22, 51)
        Me.lblAlphaBet.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAlphaBet.Name = "lblAlphaBet"
        Me.lblAlphaBet.Size = New System.Drawing.Size(193, 76)
        Me.lblAlphaBet.TabIndex = 207
        Me.lblAlphaBet.Text = "Input Character, Integer or," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "x and then the Hex Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(no Decimal number > 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and no Hex number > xFF)"
        Me.lblAlphaBet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDigit
        '
        Me.txtDigit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDigit.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDigit.HideSelection = False
        Me.txtDigit.Location = New System.Drawing.Point(98, 134)
        Me.txtDigit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtDigit.Name = "txtDigit"
        Me.txtDigit.Size = New System.Drawing.Size(40, 25)
        Me.txtDigit.TabIndex = 195
        Me.txtDigit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.ForeColor = System.Drawing.Color.Red
        Me.lblHeading.Location = New System.Drawing.Point(36, 17)
        Me.lblHeading.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(109, 16)
        Me.lblHeading.TabIndex = 198
        Me.lblHeading.Text = "ASCII Converter"
        '
        'frmASCII
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(237, 338)
        Me.Controls.Add(Me.btnMin)
        Me.Controls.Add(Me.btnX)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBinary)
        Me.Controls.Add(Me.txtChar)
        Me.Controls.Add(Me.txtDec)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.lblChar)
        Me.Controls.Add(Me.lblDecimal)
        Me.Controls.Add(Me.lblHex)
        Me.Controls.Add(Me.txtHex)
        Me.Controls.Add(Me.lblAlphaBet)
        Me.Controls.Add(Me.txtDigit)
        Me.Controls.Add(Me.lblHeading)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmASCII"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASCII Converter"
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMin As System.Windows.Forms.Button
    Friend WithEvents btnX As System.Windows.Forms.Button
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBinary As System.Windows.Forms.TextBox
    Friend WithEvents txtChar As System.Windows.Forms.TextBox
    Friend WithEvents txtDec As System.Windows.Forms.TextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents lblChar As System.Windows.Forms.Label
    Friend WithEvents lblDecimal As System.Windows.Forms.Label
    Friend WithEvents lblHex As System.Windows.Forms.Label
    Friend WithEvents txtHex As System.Windows.Forms.TextBox
    Friend WithEvents lblAlphaBet As System.Windows.Forms.Label
    Friend WithEvents txtDigit As System.Windows.Forms.TextBox
    Friend WithEvents lblHeading As System.Windows.Forms.Label

End Class
End Namespace
