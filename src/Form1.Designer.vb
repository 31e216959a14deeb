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
        Me.oneButton = New System.Windows.Forms.Button()
        Me.twoButton = New System.Windows.Forms.Button()
        Me.threeButton = New System.Windows.Forms.Button()
        Me.fourButton = New System.Windows.Forms.Button()
        Me.fiveButton = New System.Windows.Forms.Button()
        Me.sixButton = New System.Windows.Forms.Button()
        Me.sevenButton = New System.Windows.Forms.Button()
        Me.eightButton = New System.Windows.Forms.Button()
        Me.nineButton = New System.Windows.Forms.Button()
        Me.zeroButton = New System.Windows.Forms.Button()
        Me.decimalButton = New System.Windows.Forms.Button()
        Me.negativeButton = New System.Windows.Forms.Button()
        Me.inputTextBox = New System.Windows.Forms.TextBox()
        Me.addButton = New System.Windows.Forms.Button()
        Me.subtractButton = New System.Windows.Forms.Button()
        Me.multiplyButton = New System.Windows.Forms.Button()
        Me.divideButton = New System.Windows.Forms.Button()
        Me.calculateButton = New System.Windows.Forms.Button()
        Me.sinButton = New System.Windows.Forms.Button()
        Me.cosinButton = New System.Windows.Forms.Button()
        Me.tanButton = New System.Windows.Forms.Button()
        Me.sqrtButton = New System.Windows.Forms.Button()
        Me.piButton = New System.Windows.Forms.Button()
        Me.squaredButton = New System.Windows.Forms.Button()
        Me.Title = New System.Windows.Forms.Label()
        Me.clearButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mplusButton = New System.Windows.Forms.Button()
        Me.mRButton = New System.Windows.Forms.Button()
        Me.mCButton = New System.Windows.Forms.Button()
        Me.percentButton = New System.Windows.Forms.Button()
        Me.cubedButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'oneButton
        '
        Me.oneButton.Location = New System.Drawing.Point(47, 79)
        Me.oneButton.Name = "oneButton"
        Me.oneButton.Size = New System.Drawing.Size(24, 25)
        Me.oneButton.TabIndex = 0
        Me.oneButton.Text = "1"
        Me.oneButton.UseVisualStyleBackColor = True
        '
        'twoButton
        '
        Me.twoButton.Location = New System.Drawing.Point(93, 79)
        Me.twoButton.Name = "twoButton"
        Me.twoButton.Size = New System.Drawing.Size(24, 25)
        Me.twoButton.TabIndex = 1
        Me.twoButton.Text = "2"
        Me.twoButton.UseVisualStyleBackColor = True
        '
        'threeButton
        '
        Me.threeButton.Location = New System.Drawing.Point(138, 79)
        Me.threeButton.Name = "threeButton"
        Me.threeButton.Size = New System.Drawing.Size(24, 25)
        Me.threeButton.TabIndex = 2
        Me.threeButton.Text = "3"
        Me.threeButton.UseVisualStyleBackColor = True
        '
        'fourButton
        '
        Me.fourButton.Location = New System.Drawing.Point(47, 123)
        Me.fourButton.Name = "fourButton"
        Me.fourButton.Size = New System.Drawing.Size(24, 25)
        Me.fourButton.TabIndex = 3
        Me.fourButton.Text = "4"
        Me.fourButton.UseVisualStyleBackColor = True
        '
        'fiveButton
        '
        Me.fiveButton.Location = New System.Drawing.Point(93, 123)
        Me.fiveButton.Name = "fiveButton"
        Me.fiveButton.Size = New System.Drawing.Size(24, 25)
        Me.fiveButton.TabIndex = 4
        Me.fiveButton.Text = "5"
        Me.fiveButton.UseVisualStyleBackColor = True
        '
        'sixButton
        '
        Me.sixButton.Location = New System.Drawing.Point(138, 123)
        Me.sixButton.Name = "sixButton"
        Me.sixButton.Size = New System.Drawing.Size(24, 25)
        Me.sixButton.TabIndex = 5
        Me.sixButton.Text = "6"
        Me.sixButton.UseVisualStyleBackColor = True
        '
        'sevenButton
        '
        Me.sevenButton.Location = New System.Drawing.Point(47, 169)
        Me.sevenButton.Name = "sevenButton"
        Me.sevenButton.Size = New System.Drawing.Size(24, 25)
        Me.sevenButton.TabIndex = 6
        Me.sevenButton.Text = "7"
        Me.sevenButton.UseVisualStyleBackColor = True
        '
        'eightButton
        '
        Me.eightButton.Location = New System.Drawing.Point(93, 169)
        Me.eightButton.Name = "eightButton"
        Me.eightButton.Size = New System.Drawing.Size(24, 25)
        Me.eightButton.TabIndex = 7
        Me.eightButton.Text = "8"
        Me.eightButton.UseVisualStyleBackColor = True
        '
        'nineButton
        '
        Me.nineButton.Location = New System.Drawing.Point(138, 169)
        Me.nineButton.Name = "nineButton"
        Me.nineButton.Size = New System.Drawing.Size(24, 25)
        Me.nineButton.TabIndex = 8
        Me.nineButton.Text = "9"
        Me.nineButton.UseVisualStyleBackColor = True
        '
        'zeroButton
        '
        Me.zeroButton.Location = New System.Drawing.Point(47, 212)
        Me.zeroButton.Name = "zeroButton"
        Me.zeroButton.Size = New System.Drawing.Size(24, 25)
        Me.zeroButton.TabIndex = 9
        Me.zeroButton.Text = "0"
        Me.zeroButton.UseVisualStyleBackColor = True
        '
        'decimalButton
        '
        Me.decimalButton.Location = New System.Drawing.Point(93, 212)
        Me.decimalButton.Name = "decimalButton"
        Me.decimalButton.Size = New System.Drawing.Size(24, 25)
        Me.decimalButton.TabIndex = 10
        Me.decimalButton.Text = "."
        Me.decimalButton.UseVisualStyleBackColor = True
        '
        'negativeButton
        '
        Me.negativeButton.Location = New System.Drawing.Point(138, 212)
        Me.negativeButton.Name = "negativeButton"
        Me.negativeButton.Size = New System.Drawing.Size(24, 25)
        Me.negativeButton.TabIndex = 11
        Me.negativeButton.Text = "-"
        Me.negativeButton.UseVisualStyleBackColor = True
        '
        'inputTextBox
        '
        Me.inputTextBox.Location = New System.Drawing.Point(47, 43)
        Me.inputTextBox.Name = "inputTextBox"
        Me.inputTextBox.Size = New System.Drawing.Size(115, 20)
        Me.inputTextBox.TabIndex = 12
        '
        'addButton
        '
        Me.addButton.Location = New System.Drawing.Point(202, 79)
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(24, 25)
        Me.addButton.TabIndex = 13
        Me.addButton.Text = "+"
        Me.addButton.UseVisualStyleBackColor = True
        '
        'subtractButton
        '
        Me.subtractButton.Location = New System.Drawing.Point(202, 123)
        Me.subtractButton.Name = "subtractButton"
        Me.subtractButton.Size = New System.Drawing.Size(24, 25)
        Me.subtractButton.TabIndex = 14
        Me.subtractButton.Text = "-"
        Me.subtractButton.UseVisualStyleBackColor = True
        '
        'multiplyButton
        '
        Me.multiplyButton.Location = New System.Drawing.Point(202, 169)
        Me.multiplyButton.Name = "multiplyButton"
        Me.multiplyButton.Size = New System.Drawing.Size(24, 25)
        Me.multiplyButton.TabIndex = 15
        Me.multiplyButton.Text = "*"
        Me.multiplyButton.UseVisualStyleBackColor = True
        '
        'divideButton
        '
        Me.divideButton.Location = New System.Drawing.Point(202, 212)
        Me.divideButton.Name = "divideButton"
        Me.divideButton.Size = New System.Drawing.Size(24, 25)
        Me.divideButton.TabIndex = 16
        Me.divideButton.Text = "/"
        Me.divideButton.UseVisualStyleBackColor = True
        '
        'calculateButton
        '
        Me.calculateButton.Location = New System.Drawing.Point(47, 243)
        Me.calculateButton.Name = "calculateButton"
        Me.calculateButton.Size = New System.Drawing.Size(115, 23)
        Me.calculateButton.TabIndex = 17
        Me.calculateButton.Text = "="
        Me.calculateButton.UseVisualStyleBackColor = True
        '
        'sinButton
        '
        Me.sinButton.Location = New System.Drawing.Point(303, 80)
        Me.sinButton.Name = "sinButton"
        Me.sinButton.Size = New System.Drawing.Size(47, 24)
        Me.sinButton.TabIndex = 18
        Me.sinButton.Text = "sin"
        Me.sinButton.UseVisualStyleBackColor = True
        '
        'cosinButton
        '
        Me.cosinButton.Location = New System.Drawing.Point(303, 124)
        Me.cosinButton.Name = "cosinButton"
        Me.cosinButton.Size = New System.Drawing.Size(47, 24)
        Me.cosinButton.TabIndex = 19
        Me.cosinButton.Text = "cosin"
        Me.cosinButton.UseVisualStyleBackColor = True
        '
        'tanButton
        '
        Me.tanButton.Location = New System.Drawing.Point(303, 169)
        Me.tanButton.Name = "tanButton"
        Me.tanButton.Size = New System.Drawing.Size(47, 24)
        Me.tanButton.TabIndex = 20
        Me.tanButton.Text = "tan"
        Me.tanButton.UseVisualStyleBackColor = True
        '
        'sqrtButton
        '
        Me.sqrtButton.Location = New System.Drawing.Point(303, 212)
        Me.sqrtButton.Name = "sqrtButton"
        Me.sqrtButton.Size = New System.Drawing.Size(47, 24)
        Me.sqrtButton.TabIndex = 21
        Me.sqrtButton.Text = "sqrt"
        Me.sqrtButton.UseVisualStyleBackColor = True
        '
        'piButton
        '
        Me.piButton.Location = New System.Drawing.Point(246, 80)
        Me.piButton.Name = "piButton"
        Me.piButton.Size = New System.Drawing.Size(38, 24)
        Me.piButton.TabIndex = 22
        Me.piButton.Text = "pi"
        Me.piButton.UseVisualStyleBackColor = True
        '
        'squaredButton
        '
        Me.squaredButton.Location = New System.Drawing.Point(246, 213)
        Me.squaredButton.Name = "squaredButton"
        Me.squaredButton.Size = New System.Drawing.Size(38, 24)
        Me.squaredButton.TabIndex = 25
        Me.squaredButton.Text = "^2"
        Me.squaredButton.UseVisualStyleBackColor = True
        '
        'Title
        '
        Me.Title.AutoSize = True
        Me.Title.Font = New System.Drawing.Font("MS PGothic", 27.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.Location = New System.Drawing.Point(186, 9)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(177, 37)
        Me.Title.TabIndex = 26
        Me.Title.Text = "Calculator"
        '
        'clearButton
        '
        Me.clearButton.Location = New System.Drawing.Point(47, 14)
        Me.clearButton.Name = "clearButton"
        Me.clearButton.Size = New System.Drawing.Size(115, 23)
        Me.clearButton.TabIndex = 27
        Me.clearButton.Text = "Clear"
        Me.clearButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label1.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(607, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 18)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(585, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 18)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Upside Down Text"
        '
        'mplusButton
        '
        Me.mplusButton.Location = New System.Drawing.Point(218, 242)
        Me.mplusButton.Name = "mplusButton"
        Me.mplusButton.Size = New System.Drawing.Size(31, 24)
        Me.mplusButton.TabIndex = 30
        Me.mplusButton.Text = "M+"
        Me.mplusButton.UseVisualStyleBackColor = True
        '
        'mRButton
        '
        Me.mRButton.Location = New System.Drawing.Point(255, 242)
        Me.mRButton.Name = "mRButton"
        Me.mRButton.Size = New System.Drawing.Size(32, 24)
        Me.mRButton.TabIndex = 31
        Me.mRButton.Text = "MR"
        Me.mRButton.UseVisualStyleBackColor = True
        '
        'mCButton
        '
        Me.mCButton.Location = New System.Drawing.Point(293, 242)
        Me.mCButton.Name = "mCButton"
        Me.mCButton.Size = New System.Drawing.Size(32, 24)
        Me.mCButton.TabIndex = 32
        Me.mCButton.Text = "MC"
        Me.mCButton.UseVisualStyleBackColor = True
        '
        'percentButton
        '
        Me.percentButton.Location = New System.Drawing.Point(246, 123)
        Me.percentButton.Name = "percentButton"
        Me.percentButton.Size = New System.Drawing.Size(38, 24)
        Me.percentButton.TabIndex = 33
        Me.percentButton.Text = "%"
        Me.percentButton.UseVisualStyleBackColor = True
        '
        'cubedButton
        '
        Me.cubedButton.Location = New System.Drawing.Point(246, 170)
        Me.cubedButton.Name = "cubedButton"
        Me.cubedButton.Size = New System.Drawing.Size(38, 24)
        Me.cubedButton.TabIndex = 34
        Me.cubedButton.Text = "^3"
        Me.cubedButton.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 270)
        Me.Controls.Add(Me.cubedButton)
        Me.Controls.Add(Me.percentButton)
        Me.Controls.Add(Me.mCButton)
        Me.Controls.Add(Me.mRButton)
        Me.Controls.Add(Me.mplusButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.clearButton)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.squaredButton)
        Me.Controls.Add(Me.piButton)
        Me.Controls.Add(Me.sqrtButton)
        Me.Controls.Add(Me.tanButton)
        Me.Controls.Add(Me.cosinButton)
        Me.Controls.Add(Me.sinButton)
        Me.Controls.Add(Me.calculateButton)
        Me.Controls.Add(Me.divideButton)
        Me.Controls.Add(Me.multiplyButton)
        Me.Controls.Add(Me.subtractButton)
        Me.Controls.Add(Me.addButton)
        Me.Controls.Add(Me.inputTextBox)
        Me.Controls.Add(Me.negativeButton)
        Me.Controls.Add(Me.decimalButton)
        Me.Controls.Add(Me.zeroButton)
        Me.Controls.Add(Me.nineButton)
        Me.Controls.Add(Me.eightButton)
        Me.Controls.Add(Me.sevenButton)
        Me.Controls.Add(Me.sixButton)
        Me.Controls.Add(Me.fiveButton)
        Me.Controls.Add(Me.fourButton)
        Me.Controls.Add(Me.threeButton)
        Me.Controls.Add(Me.twoButton)
        Me.Controls.Add(Me.oneButton)
        Me.Name = "Form1"
        Me.Text = "Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents oneButton As Button
    Friend WithEvents twoButton As Button
    Friend WithEvents threeButton As Button
    Friend WithEvents fourButton As Button
    Friend WithEvents fiveButton As Button
    Friend WithEvents sixButton As Button
    Friend WithEvents sevenButton As Button
    Friend WithEvents eightButton As Button
    Friend WithEvents nineButton As Button
    Friend WithEvents zeroButton As Button
    Friend WithEvents decimalButton As Button
    Friend WithEvents negativeButton As Button
    Friend WithEvents inputTextBox As TextBox
    Friend WithEvents addButton As Button
    Friend WithEvents subtractButton As Button
    Friend WithEvents multiplyButton As Button
    Friend WithEvents divideButton As Button
    Friend WithEvents calculateButton As Button
    Friend WithEvents sinButton As Button
    Friend WithEvents cosinButton As Button
    Friend WithEvents tanButton As Button
    Friend WithEvents sqrtButton As Button
    Friend WithEvents piButton As Button
    Friend WithEvents squaredButton As Button
    Friend WithEvents Title As Label
    Friend WithEvents clearButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents mplusButton As Button
    Friend WithEvents mRButton As Button
    Friend WithEvents mCButton As Button
    Friend WithEvents percentButton As Button
    Friend WithEvents cubedButton As Button
End Class
