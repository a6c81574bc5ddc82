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
        Me.nudFirst = New System.Windows.Forms.NumericUpDown
        Me.nudSecond = New System.Windows.Forms.NumericUpDown
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.txtAddResult = New System.Windows.Forms.TextBox
        Me.txtMulResult = New System.Windows.Forms.TextBox
        Me.lblFirst = New System.Windows.Forms.Label
        Me.lblSecond = New System.Windows.Forms.Label
        Me.lblAddResult = New System.Windows.Forms.Label
        Me.lblMulResult = New System.Windows.Forms.Label
        CType(Me.nudFirst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudFirst
        '
        Me.nudFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFirst.Location = New System.Drawing.Point(289, 47)
        Me.nudFirst.Name = "nudFirst"
        Me.nudFirst.Size = New System.Drawing.Size(120, 26)
        Me.nudFirst.TabIndex = 0
        '
        'nudSecond
        '
        Me.nudSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudSecond.Location = New System.Drawing.Point(289, 110)
        Me.nudSecond.Name = "nudSecond"
        Me.nudSecond.Size = New System.Drawing.Size(120, 26)
        Me.nudSecond.TabIndex = 1
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(161, 317)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(112, 41)
        Me.btnCalculate.TabIndex = 2
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtAddResult
        '
        Me.txtAddResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddResult.Location = New System.Drawing.Point(289, 165)
        Me.txtAddResult.Name = "txtAddResult"
        Me.txtAddResult.ReadOnly = True
        Me.txtAddResult.Size = New System.Drawing.Size(100, 26)
        Me.txtAddResult.TabIndex = 3
        '
        'txtMulResult
        '
        Me.txtMulResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMulResult.Location = New System.Drawing.Point(289, 230)
        Me.txtMulResult.Name = "txtMulResult"
        Me.txtMulResult.ReadOnly = True
        Me.txtMulResult.Size = New System.Drawing.Size(100, 26)
        Me.txtMulResult.TabIndex = 4
        '
        'lblFirst
        '
        Me.lblFirst.AutoSize = True
        Me.lblFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirst.Location = New System.Drawing.Point(35, 49)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(222, 20)
        Me.lblFirst.TabIndex = 5
        Me.lblFirst.Text = "Please select the first number:"
        '
        'lblSecond
        '
        Me.lblSecond.AutoSize = True
        Me.lblSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecond.Location = New System.Drawing.Point(38, 110)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.Size = New System.Drawing.Size(248, 20)
        Me.lblSecond.TabIndex = 6
        Me.lblSecond.Text = "Please select the second number:"
        '
        'lblAddResult
        '
        Me.lblAddResult.AutoSize = True
        Me.lblAddResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddResult.Location = New System.Drawing.Point(41, 165)
        Me.lblAddResult.Name = "lblAddResult"
        Me.lblAddResult.Size = New System.Drawing.Size(158, 20)
        Me.lblAddResult.TabIndex = 7
        Me.lblAddResult.Text = "The addition result is:"
        '
        'lblMulResult
        '
        Me.lblMulResult.AutoSize = True
        Me.lblMulResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulResult.Location = New System.Drawing.Point(41, 230)
        Me.lblMulResult.Name = "lblMulResult"
        Me.lblMulResult.Size = New System.Drawing.Size(202, 20)
        Me.lblMulResult.TabIndex = 8
        Me.lblMulResult.Text = "The multiplicationn result is:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 434)
        Me.Controls.Add(Me.lblMulResult)
        Me.Controls.Add(Me.lblAddResult)
        Me.Controls.Add(Me.lblSecond)
        Me.Controls.Add(Me.lblFirst)
        Me.Controls.Add(Me.txtMulResult)
        Me.Controls.Add(Me.txtAddResult)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.nudSecond)
        Me.Controls.Add(Me.nudFirst)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.nudFirst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nudFirst As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSecond As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtAddResult As System.Windows.Forms.TextBox
    Friend WithEvents txtMulResult As System.Windows.Forms.TextBox
    Friend WithEvents lblFirst As System.Windows.Forms.Label
    Friend WithEvents lblSecond As System.Windows.Forms.Label
    Friend WithEvents lblAddResult As System.Windows.Forms.Label
    Friend WithEvents lblMulResult As System.Windows.Forms.Label

End Class
