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
        Me.lblInputOne = New System.Windows.Forms.Label
        Me.lblInputTwo = New System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label
        Me.txtInputOne = New System.Windows.Forms.TextBox
        Me.txtInputTwo = New System.Windows.Forms.TextBox
        Me.cmbOperation = New System.Windows.Forms.ComboBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.lblOperation = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblInputOne
        '
        Me.lblInputOne.AutoSize = True
        Me.lblInputOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInputOne.Location = New System.Drawing.Point(30, 45)
        Me.lblInputOne.Name = "lblInputOne"
        Me.lblInputOne.Size = New System.Drawing.Size(217, 20)
        Me.lblInputOne.TabIndex = 0
        Me.lblInputOne.Text = "Please enter the first number:"
        '
        'lblInputTwo
        '
        Me.lblInputTwo.AutoSize = True
        Me.lblInputTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputTwo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInputTwo.Location = New System.Drawing.Point(32, 89)
        Me.lblInputTwo.Name = "lblInputTwo"
        Me.lblInputTwo.Size = New System.Drawing.Size(243, 20)
        Me.lblInputTwo.TabIndex = 1
        Me.lblInputTwo.Text = "Please enter the second number:"
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblResult.Location = New System.Drawing.Point(33, 180)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(102, 20)
        Me.lblResult.TabIndex = 2
        Me.lblResult.Text = "The result is: "
        '
        'txtInputOne
        '
        Me.txtInputOne.Location = New System.Drawing.Point(310, 45)
        Me.txtInputOne.Name = "txtInputOne"
        Me.txtInputOne.Size = New System.Drawing.Size(100, 20)
        Me.txtInputOne.TabIndex = 3
        '
        'txtInputTwo
        '
        Me.txtInputTwo.Location = New System.Drawing.Point(310, 89)
        Me.txtInputTwo.Name = "txtInputTwo"
        Me.txtInputTwo.Size = New System.Drawing.Size(100, 20)
        Me.txtInputTwo.TabIndex = 4
        '
        'cmbOperation
        '
        Me.cmbOperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOperation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbOperation.FormattingEnabled = True
        Me.cmbOperation.Items.AddRange(New Object() {"+", "-", "*", "/"})
        Me.cmbOperation.Location = New System.Drawing.Point(310, 132)
        Me.cmbOperation.Name = "cmbOperation"
        Me.cmbOperation.Size = New System.Drawing.Size(121, 28)
        Me.cmbOperation.TabIndex = 5
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(206, 237)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(85, 34)
        Me.btnCalculate.TabIndex = 6
        Me.btnCalculate.Text = "Submit"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'lblOperation
        '
        Me.lblOperation.AutoSize = True
        Me.lblOperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOperation.Location = New System.Drawing.Point(33, 140)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(200, 20)
        Me.lblOperation.TabIndex = 7
        Me.lblOperation.Text = "Please select an operation:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 397)
        Me.Controls.Add(Me.lblOperation)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.cmbOperation)
        Me.Controls.Add(Me.txtInputTwo)
        Me.Controls.Add(Me.txtInputOne)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.lblInputTwo)
        Me.Controls.Add(Me.lblInputOne)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInputOne As System.Windows.Forms.Label
    Friend WithEvents lblInputTwo As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents txtInputOne As System.Windows.Forms.TextBox
    Friend WithEvents txtInputTwo As System.Windows.Forms.TextBox
    Friend WithEvents cmbOperation As System.Windows.Forms.ComboBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblOperation As System.Windows.Forms.Label

End Class
