<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClassSelection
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSecurityPlus = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNetworkPlus = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAplus = New System.Windows.Forms.CheckBox()
        Me.CheckBoxws = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVB = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonSpring = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFall = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonTTU = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMWF = New System.Windows.Forms.RadioButton()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.LblClassMessage = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxSecurityPlus)
        Me.GroupBox1.Controls.Add(Me.CheckBoxNetworkPlus)
        Me.GroupBox1.Controls.Add(Me.CheckBoxAplus)
        Me.GroupBox1.Controls.Add(Me.CheckBoxws)
        Me.GroupBox1.Controls.Add(Me.CheckBoxVB)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(42, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 201)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select your Class"
        '
        'CheckBoxSecurityPlus
        '
        Me.CheckBoxSecurityPlus.AutoSize = True
        Me.CheckBoxSecurityPlus.Location = New System.Drawing.Point(0, 154)
        Me.CheckBoxSecurityPlus.Name = "CheckBoxSecurityPlus"
        Me.CheckBoxSecurityPlus.Size = New System.Drawing.Size(94, 24)
        Me.CheckBoxSecurityPlus.TabIndex = 4
        Me.CheckBoxSecurityPlus.Text = "Security+"
        Me.CheckBoxSecurityPlus.UseVisualStyleBackColor = True
        '
        'CheckBoxNetworkPlus
        '
        Me.CheckBoxNetworkPlus.AutoSize = True
        Me.CheckBoxNetworkPlus.Location = New System.Drawing.Point(0, 124)
        Me.CheckBoxNetworkPlus.Name = "CheckBoxNetworkPlus"
        Me.CheckBoxNetworkPlus.Size = New System.Drawing.Size(116, 24)
        Me.CheckBoxNetworkPlus.TabIndex = 3
        Me.CheckBoxNetworkPlus.Text = "Networking+"
        Me.CheckBoxNetworkPlus.UseVisualStyleBackColor = True
        '
        'CheckBoxAplus
        '
        Me.CheckBoxAplus.AutoSize = True
        Me.CheckBoxAplus.Location = New System.Drawing.Point(0, 94)
        Me.CheckBoxAplus.Name = "CheckBoxAplus"
        Me.CheckBoxAplus.Size = New System.Drawing.Size(220, 24)
        Me.CheckBoxAplus.TabIndex = 2
        Me.CheckBoxAplus.Text = "A+ Hardware and Software"
        Me.CheckBoxAplus.UseVisualStyleBackColor = True
        '
        'CheckBoxws
        '
        Me.CheckBoxws.AutoSize = True
        Me.CheckBoxws.Location = New System.Drawing.Point(0, 64)
        Me.CheckBoxws.Name = "CheckBoxws"
        Me.CheckBoxws.Size = New System.Drawing.Size(182, 24)
        Me.CheckBoxws.TabIndex = 1
        Me.CheckBoxws.Text = "Windows Server 2012"
        Me.CheckBoxws.UseVisualStyleBackColor = True
        '
        'CheckBoxVB
        '
        Me.CheckBoxVB.AutoSize = True
        Me.CheckBoxVB.Location = New System.Drawing.Point(0, 34)
        Me.CheckBoxVB.Name = "CheckBoxVB"
        Me.CheckBoxVB.Size = New System.Drawing.Size(114, 24)
        Me.CheckBoxVB.TabIndex = 0
        Me.CheckBoxVB.Text = "Visual Basic"
        Me.CheckBoxVB.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonSpring)
        Me.GroupBox2.Controls.Add(Me.RadioButtonFall)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(379, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(275, 93)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Semester"
        '
        'RadioButtonSpring
        '
        Me.RadioButtonSpring.AutoSize = True
        Me.RadioButtonSpring.Location = New System.Drawing.Point(6, 60)
        Me.RadioButtonSpring.Name = "RadioButtonSpring"
        Me.RadioButtonSpring.Size = New System.Drawing.Size(146, 24)
        Me.RadioButtonSpring.TabIndex = 1
        Me.RadioButtonSpring.TabStop = True
        Me.RadioButtonSpring.Text = "Spring Semester"
        Me.RadioButtonSpring.UseVisualStyleBackColor = True
        '
        'RadioButtonFall
        '
        Me.RadioButtonFall.AutoSize = True
        Me.RadioButtonFall.Location = New System.Drawing.Point(6, 32)
        Me.RadioButtonFall.Name = "RadioButtonFall"
        Me.RadioButtonFall.Size = New System.Drawing.Size(125, 24)
        Me.RadioButtonFall.TabIndex = 0
        Me.RadioButtonFall.TabStop = True
        Me.RadioButtonFall.Text = "Fall Semester"
        Me.RadioButtonFall.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonTTU)
        Me.GroupBox3.Controls.Add(Me.RadioButtonMWF)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(379, 182)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(275, 93)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select Days"
        '
        'RadioButtonTTU
        '
        Me.RadioButtonTTU.AutoSize = True
        Me.RadioButtonTTU.Location = New System.Drawing.Point(3, 46)
        Me.RadioButtonTTU.Name = "RadioButtonTTU"
        Me.RadioButtonTTU.Size = New System.Drawing.Size(158, 24)
        Me.RadioButtonTTU.TabIndex = 1
        Me.RadioButtonTTU.TabStop = True
        Me.RadioButtonTTU.Text = "Tues / Thurs  Days"
        Me.RadioButtonTTU.UseVisualStyleBackColor = True
        '
        'RadioButtonMWF
        '
        Me.RadioButtonMWF.AutoSize = True
        Me.RadioButtonMWF.Location = New System.Drawing.Point(3, 22)
        Me.RadioButtonMWF.Name = "RadioButtonMWF"
        Me.RadioButtonMWF.Size = New System.Drawing.Size(177, 24)
        Me.RadioButtonMWF.TabIndex = 0
        Me.RadioButtonMWF.TabStop = True
        Me.RadioButtonMWF.Text = "Mon / Wed / Fri  Days"
        Me.RadioButtonMWF.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(110, 329)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(116, 29)
        Me.btnSelect.TabIndex = 3
        Me.btnSelect.Text = "Class Selection"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(110, 387)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(116, 29)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear Selection"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(108, 441)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(116, 29)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblMessage
        '
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(319, 428)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(331, 71)
        Me.lblMessage.TabIndex = 6
        '
        'LblClassMessage
        '
        Me.LblClassMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblClassMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClassMessage.Location = New System.Drawing.Point(319, 319)
        Me.LblClassMessage.Name = "LblClassMessage"
        Me.LblClassMessage.Size = New System.Drawing.Size(331, 71)
        Me.LblClassMessage.TabIndex = 7
        '
        'frmClassSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 562)
        Me.Controls.Add(Me.LblClassMessage)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmClassSelection"
        Me.Text = "Class Selection"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSecurityPlus As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNetworkPlus As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAplus As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxws As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonSpring As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFall As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonTTU As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMWF As System.Windows.Forms.RadioButton
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents LblClassMessage As System.Windows.Forms.Label

End Class
