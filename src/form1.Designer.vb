<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblClassAnswer = New System.Windows.Forms.Label
        Me.txtSecond = New System.Windows.Forms.TextBox
        Me.txtFirst = New System.Windows.Forms.TextBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnSubtract = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblFunctionAnswer = New System.Windows.Forms.Label
        Me.txtFourth = New System.Windows.Forms.TextBox
        Me.txtThird = New System.Windows.Forms.TextBox
        Me.btnClearF = New System.Windows.Forms.Button
        Me.btnSubtractF = New System.Windows.Forms.Button
        Me.btnAddF = New System.Windows.Forms.Button
        Me.btnEnd = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblClassAnswer)
        Me.GroupBox1.Controls.Add(Me.txtSecond)
        Me.GroupBox1.Controls.Add(Me.txtFirst)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.btnSubtract)
        Me.GroupBox1.Controls.Add(Me.btnAdd)
        Me.GroupBox1.Location = New System.Drawing.Point(277, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 134)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Using a Class Object"
        '
        'lblClassAnswer
        '
        Me.lblClassAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClassAnswer.Location = New System.Drawing.Point(7, 81)
        Me.lblClassAnswer.Name = "lblClassAnswer"
        Me.lblClassAnswer.Size = New System.Drawing.Size(100, 23)
        Me.lblClassAnswer.TabIndex = 5
        Me.lblClassAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(7, 54)
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(100, 20)
        Me.txtSecond.TabIndex = 1
        Me.txtSecond.Text = "txtSecond"
        Me.txtSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(7, 25)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(100, 20)
        Me.txtFirst.TabIndex = 0
        Me.txtFirst.Text = "txtFirst"
        Me.txtFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(119, 83)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnSubtract
        '
        Me.btnSubtract.Location = New System.Drawing.Point(119, 54)
        Me.btnSubtract.Name = "btnSubtract"
        Me.btnSubtract.Size = New System.Drawing.Size(75, 23)
        Me.btnSubtract.TabIndex = 3
        Me.btnSubtract.Text = "Subtract"
        Me.btnSubtract.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(119, 25)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblFunctionAnswer)
        Me.GroupBox2.Controls.Add(Me.txtFourth)
        Me.GroupBox2.Controls.Add(Me.txtThird)
        Me.GroupBox2.Controls.Add(Me.btnClearF)
        Me.GroupBox2.Controls.Add(Me.btnSubtractF)
        Me.GroupBox2.Controls.Add(Me.btnAddF)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 134)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Using Functions"
        '
        'lblFunctionAnswer
        '
        Me.lblFunctionAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFunctionAnswer.Location = New System.Drawing.Point(7, 83)
        Me.lblFunctionAnswer.Name = "lblFunctionAnswer"
        Me.lblFunctionAnswer.Size = New System.Drawing.Size(100, 23)
        Me.lblFunctionAnswer.TabIndex = 11
        Me.lblFunctionAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFourth
        '
        Me.txtFourth.Location = New System.Drawing.Point(7, 56)
        Me.txtFourth.Name = "txtFourth"
        Me.txtFourth.Size = New System.Drawing.Size(100, 20)
        Me.txtFourth.TabIndex = 2
        Me.txtFourth.Text = "txtFourth"
        Me.txtFourth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtThird
        '
        Me.txtThird.Location = New System.Drawing.Point(7, 27)
        Me.txtThird.Name = "txtThird"
        Me.txtThird.Size = New System.Drawing.Size(100, 20)
        Me.txtThird.TabIndex = 1
        Me.txtThird.Text = "txtThird"
        Me.txtThird.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnClearF
        '
        Me.btnClearF.Location = New System.Drawing.Point(119, 85)
        Me.btnClearF.Name = "btnClearF"
        Me.btnClearF.Size = New System.Drawing.Size(75, 23)
        Me.btnClearF.TabIndex = 5
        Me.btnClearF.Text = "Clear"
        Me.btnClearF.UseVisualStyleBackColor = True
        '
        'btnSubtractF
        '
        Me.btnSubtractF.Location = New System.Drawing.Point(119, 56)
        Me.btnSubtractF.Name = "btnSubtractF"
        Me.btnSubtractF.Size = New System.Drawing.Size(75, 23)
        Me.btnSubtractF.TabIndex = 4
        Me.btnSubtractF.Text = "Subtract"
        Me.btnSubtractF.UseVisualStyleBackColor = True
        '
        'btnAddF
        '
        Me.btnAddF.Location = New System.Drawing.Point(119, 27)
        Me.btnAddF.Name = "btnAddF"
        Me.btnAddF.Size = New System.Drawing.Size(75, 23)
        Me.btnAddF.TabIndex = 3
        Me.btnAddF.Text = "Add"
        Me.btnAddF.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Location = New System.Drawing.Point(204, 171)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(75, 23)
        Me.btnEnd.TabIndex = 2
        Me.btnEnd.Text = "End"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 215)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Learning to Work With Classes"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClassAnswer As System.Windows.Forms.Label
    Friend WithEvents txtSecond As System.Windows.Forms.TextBox
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnSubtract As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents lblFunctionAnswer As System.Windows.Forms.Label
    Friend WithEvents txtFourth As System.Windows.Forms.TextBox
    Friend WithEvents txtThird As System.Windows.Forms.TextBox
    Friend WithEvents btnClearF As System.Windows.Forms.Button
    Friend WithEvents btnSubtractF As System.Windows.Forms.Button
    Friend WithEvents btnAddF As System.Windows.Forms.Button

End Class
