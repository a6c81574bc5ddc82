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
        Me.lblInputOne = New System.Windows.Forms.Label()
        Me.lblInputTwo = New System.Windows.Forms.Label()
        Me.txtInputOne = New System.Windows.Forms.TextBox()
        Me.txtInputTwo = New System.Windows.Forms.TextBox()
        Me.grpButtons = New System.Windows.Forms.GroupBox()
        Me.radDivide = New System.Windows.Forms.RadioButton()
        Me.radMultiply = New System.Windows.Forms.RadioButton()
        Me.radMinus = New System.Windows.Forms.RadioButton()
        Me.radPlus = New System.Windows.Forms.RadioButton()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.grpButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInputOne
        '
        Me.lblInputOne.AutoSize = True
        Me.lblInputOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInputOne.Location = New System.Drawing.Point(33, 41)
        Me.lblInputOne.Name = "lblInputOne"
        Me.lblInputOne.Size = New System.Drawing.Size(217, 20)
        Me.lblInputOne.TabIndex = 0
        Me.lblInputOne.Text = "Please enter the first number:"
        '
        'lblInputTwo
        '
        Me.lblInputTwo.AutoSize = True
        Me.lblInputTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputTwo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInputTwo.Location = New System.Drawing.Point(36, 69)
        Me.lblInputTwo.Name = "lblInputTwo"
        Me.lblInputTwo.Size = New System.Drawing.Size(243, 20)
        Me.lblInputTwo.TabIndex = 1
        Me.lblInputTwo.Text = "Please enter the second number:"
        '
        'txtInputOne
        '
        Me.txtInputOne.Location = New System.Drawing.Point(294, 41)
        Me.txtInputOne.Name = "txtInputOne"
        Me.txtInputOne.Size = New System.Drawing.Size(100, 20)
        Me.txtInputOne.TabIndex = 2
        '
        'txtInputTwo
        '
        Me.txtInputTwo.Location = New System.Drawing.Point(294, 71)
        Me.txtInputTwo.Name = "txtInputTwo"
        Me.txtInputTwo.Size = New System.Drawing.Size(100, 20)
        Me.txtInputTwo.TabIndex = 3
        '
        'grpButtons
        '
        Me.grpButtons.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grpButtons.Controls.Add(Me.radDivide)
        Me.grpButtons.Controls.Add(Me.radMultiply)
        Me.grpButtons.Controls.Add(Me.radMinus)
        Me.grpButtons.Controls.Add(Me.radPlus)
        Me.grpButtons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpButtons.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpButtons.Location = New System.Drawing.Point(39, 111)
        Me.grpButtons.Name = "grpButtons"
        Me.grpButtons.Size = New System.Drawing.Size(255, 155)
        Me.grpButtons.TabIndex = 4
        Me.grpButtons.TabStop = False
        Me.grpButtons.Text = "Select an operation:"
        '
        'radDivide
        '
        Me.radDivide.AutoSize = True
        Me.radDivide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radDivide.Location = New System.Drawing.Point(7, 110)
        Me.radDivide.Name = "radDivide"
        Me.radDivide.Size = New System.Drawing.Size(32, 24)
        Me.radDivide.TabIndex = 3
        Me.radDivide.TabStop = True
        Me.radDivide.Text = "/"
        Me.radDivide.UseVisualStyleBackColor = True
        '
        'radMultiply
        '
        Me.radMultiply.AutoSize = True
        Me.radMultiply.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMultiply.Location = New System.Drawing.Point(7, 80)
        Me.radMultiply.Name = "radMultiply"
        Me.radMultiply.Size = New System.Drawing.Size(36, 28)
        Me.radMultiply.TabIndex = 2
        Me.radMultiply.TabStop = True
        Me.radMultiply.Text = "*"
        Me.radMultiply.UseVisualStyleBackColor = True
        '
        'radMinus
        '
        Me.radMinus.AutoSize = True
        Me.radMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMinus.Location = New System.Drawing.Point(7, 50)
        Me.radMinus.Name = "radMinus"
        Me.radMinus.Size = New System.Drawing.Size(38, 29)
        Me.radMinus.TabIndex = 1
        Me.radMinus.TabStop = True
        Me.radMinus.Text = "-"
        Me.radMinus.UseVisualStyleBackColor = True
        '
        'radPlus
        '
        Me.radPlus.AutoSize = True
        Me.radPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radPlus.Location = New System.Drawing.Point(7, 20)
        Me.radPlus.Name = "radPlus"
        Me.radPlus.Size = New System.Drawing.Size(40, 28)
        Me.radPlus.TabIndex = 0
        Me.radPlus.TabStop = True
        Me.radPlus.Text = "+"
        Me.radPlus.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(190, 324)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 5
        Me.btnCalculate.Text = "Submit"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblResult.Location = New System.Drawing.Point(40, 294)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(98, 20)
        Me.lblResult.TabIndex = 6
        Me.lblResult.Text = "The result is:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 382)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.grpButtons)
        Me.Controls.Add(Me.txtInputTwo)
        Me.Controls.Add(Me.txtInputOne)
        Me.Controls.Add(Me.lblInputTwo)
        Me.Controls.Add(Me.lblInputOne)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.grpButtons.ResumeLayout(False)
        Me.grpButtons.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInputOne As System.Windows.Forms.Label
    Friend WithEvents lblInputTwo As System.Windows.Forms.Label
    Friend WithEvents txtInputOne As System.Windows.Forms.TextBox
    Friend WithEvents txtInputTwo As System.Windows.Forms.TextBox
    Friend WithEvents grpButtons As System.Windows.Forms.GroupBox
    Friend WithEvents radDivide As System.Windows.Forms.RadioButton
    Friend WithEvents radMultiply As System.Windows.Forms.RadioButton
    Friend WithEvents radMinus As System.Windows.Forms.RadioButton
    Friend WithEvents radPlus As System.Windows.Forms.RadioButton
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblResult As System.Windows.Forms.Label

End Class
