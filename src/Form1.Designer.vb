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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnCopyComplete = New System.Windows.Forms.Button()
        Me.btnCopyTween = New System.Windows.Forms.Button()
        Me.btnCopyVariables = New System.Windows.Forms.Button()
        Me.btnCopyImports = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCompletefunction = New System.Windows.Forms.TextBox()
        Me.txtTweenCode = New System.Windows.Forms.TextBox()
        Me.txtVariables = New System.Windows.Forms.TextBox()
        Me.txtImport = New System.Windows.Forms.TextBox()
        Me.txtSeconds = New System.Windows.Forms.ComboBox()
        Me.cboFx = New System.Windows.Forms.ComboBox()
        Me.cboAtt = New System.Windows.Forms.ComboBox()
        Me.txtEnd = New System.Windows.Forms.TextBox()
        Me.txtStart = New System.Windows.Forms.TextBox()
        Me.txtObject = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.btnCode = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnCopyComplete
        '
        Me.btnCopyComplete.Location = New System.Drawing.Point(434, 409)
        Me.btnCopyComplete.Name = "btnCopyComplete"
        Me.btnCopyComplete.Size = New System.Drawing.Size(38, 22)
        Me.btnCopyComplete.TabIndex = 45
        Me.btnCopyComplete.Text = "copy"
        Me.btnCopyComplete.UseVisualStyleBackColor = True
        '
        'btnCopyTween
        '
        Me.btnCopyTween.Location = New System.Drawing.Point(434, 332)
        Me.btnCopyTween.Name = "btnCopyTween"
        Me.btnCopyTween.Size = New System.Drawing.Size(38, 22)
        Me.btnCopyTween.TabIndex = 44
        Me.btnCopyTween.Text = "copy"
        Me.btnCopyTween.UseVisualStyleBackColor = True
        '
        'btnCopyVariables
        '
        Me.btnCopyVariables.Location = New System.Drawing.Point(434, 255)
        Me.btnCopyVariables.Name = "btnCopyVariables"
        Me.btnCopyVariables.Size = New System.Drawing.Size(38, 22)
        Me.btnCopyVariables.TabIndex = 43
        Me.btnCopyVariables.Text = "copy"
        Me.btnCopyVariables.UseVisualStyleBackColor = True
        '
        'btnCopyImports
        '
        Me.btnCopyImports.Location = New System.Drawing.Point(434, 178)
        Me.btnCopyImports.Name = "btnCopyImports"
        Me.btnCopyImports.Size = New System.Drawing.Size(38, 22)
        Me.btnCopyImports.TabIndex = 42
        Me.btnCopyImports.Text = "copy"
        Me.btnCopyImports.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(368, 524)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 17)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "©Sample Studio - samplestudio.example"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(292, 79)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Duration:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(186, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Finish:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(80, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Begin:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(348, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Effect:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(221, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Property:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(115, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Object:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Tween Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(9, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Imports:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 262)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Variables:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 338)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Tween Code:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 415)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Complete Function:"
        '
        'txtCompletefunction
        '
        Me.txtCompletefunction.Location = New System.Drawing.Point(12, 431)
        Me.txtCompletefunction.Multiline = True
        Me.txtCompletefunction.Name = "txtCompletefunction"
        Me.txtCompletefunction.Size = New System.Drawing.Size(460, 88)
        Me.txtCompletefunction.TabIndex = 41
        '
        'txtTweenCode
        '
        Me.txtTweenCode.Location = New System.Drawing.Point(12, 354)
        Me.txtTweenCode.Multiline = True
        Me.txtTweenCode.Name = "txtTweenCode"
        Me.txtTweenCode.Size = New System.Drawing.Size(460, 54)
        Me.txtTweenCode.TabIndex = 40
        '
        'txtVariables
        '
        Me.txtVariables.Location = New System.Drawing.Point(12, 277)
        Me.txtVariables.Multiline = True
        Me.txtVariables.Name = "txtVariables"
        Me.txtVariables.Size = New System.Drawing.Size(460, 54)
        Me.txtVariables.TabIndex = 39
        '
        'txtImport
        '
        Me.txtImport.Location = New System.Drawing.Point(12, 200)
        Me.txtImport.Multiline = True
        Me.txtImport.Name = "txtImport"
        Me.txtImport.Size = New System.Drawing.Size(460, 54)
        Me.txtImport.TabIndex = 38
        '
        'txtSeconds
        '
        Me.txtSeconds.FormattingEnabled = True
        Me.txtSeconds.Items.AddRange(New Object() {".50", ".75", "1", "1.25", "1.5", "1.75", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.txtSeconds.Location = New System.Drawing.Point(295, 95)
        Me.txtSeconds.Name = "txtSeconds"
        Me.txtSeconds.Size = New System.Drawing.Size(121, 21)
        Me.txtSeconds.TabIndex = 36
        '
        'cboFx
        '
        Me.cboFx.FormattingEnabled = True
        Me.cboFx.Items.AddRange(New Object() {"Regular.easeIn", "Regular.easeOut", "Regular.easeInOut", "Bounce.easeIn", "Bounce.easeOut", "Bounce.easeInOut", "Back.easeIn", "Back.easeOut", "Back.easeInOut", "Elastic.easeIn", "Elastic.easeOut", "Elastic.easeInOut", "Strong.easeIn", "Strong.easeOut", "Strong.easeInOut", "None.easeIn", "None.easeOut", "None.easeInOut", "None.easeNone"})
        Me.cboFx.Location = New System.Drawing.Point(351, 47)
        Me.cboFx.Name = "cboFx"
        Me.cboFx.Size = New System.Drawing.Size(121, 21)
        Me.cboFx.TabIndex = 33
        '
        'cboAtt
        '
        Me.cboAtt.FormattingEnabled = True
        Me.cboAtt.Items.AddRange(New Object() {"x", "y", "alpha", "rotationY", "rotationX", "scaleX", "scaleY", "height", "width"})
        Me.cboAtt.Location = New System.Drawing.Point(224, 47)
        Me.cboAtt.Name = "cboAtt"
        Me.cboAtt.Size = New System.Drawing.Size(121, 21)
        Me.cboAtt.TabIndex = 32
        '
        'txtEnd
        '
        Me.txtEnd.Location = New System.Drawing.Point(189, 95)
        Me.txtEnd.Name = "txtEnd"
        Me.txtEnd.Size = New System.Drawing.Size(100, 20)
        Me.txtEnd.TabIndex = 35
        '
        'txtStart
        '
        Me.txtStart.Location = New System.Drawing.Point(83, 95)
        Me.txtStart.Name = "txtStart"
        Me.txtStart.Size = New System.Drawing.Size(100, 20)
        Me.txtStart.TabIndex = 34
        '
        'txtObject
        '
        Me.txtObject.Location = New System.Drawing.Point(118, 48)
        Me.txtObject.Name = "txtObject"
        Me.txtObject.Size = New System.Drawing.Size(100, 20)
        Me.txtObject.TabIndex = 31
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(12, 48)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(100, 20)
        Me.txtName.TabIndex = 30
        '
        'btnCode
        '
        Me.btnCode.Location = New System.Drawing.Point(12, 131)
        Me.btnCode.Name = "btnCode"
        Me.btnCode.Size = New System.Drawing.Size(460, 41)
        Me.btnCode.TabIndex = 37
        Me.btnCode.Text = "Get Code"
        Me.btnCode.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 542)
        Me.Controls.Add(Me.btnCopyComplete)
        Me.Controls.Add(Me.btnCopyTween)
        Me.Controls.Add(Me.btnCopyVariables)
        Me.Controls.Add(Me.btnCopyImports)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCompletefunction)
        Me.Controls.Add(Me.txtTweenCode)
        Me.Controls.Add(Me.txtVariables)
        Me.Controls.Add(Me.txtImport)
        Me.Controls.Add(Me.txtSeconds)
        Me.Controls.Add(Me.cboFx)
        Me.Controls.Add(Me.cboAtt)
        Me.Controls.Add(Me.txtEnd)
        Me.Controls.Add(Me.txtStart)
        Me.Controls.Add(Me.txtObject)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.btnCode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Tween Machine  - Sample Studio"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCopyComplete As System.Windows.Forms.Button
    Friend WithEvents btnCopyTween As System.Windows.Forms.Button
    Friend WithEvents btnCopyVariables As System.Windows.Forms.Button
    Friend WithEvents btnCopyImports As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCompletefunction As System.Windows.Forms.TextBox
    Friend WithEvents txtTweenCode As System.Windows.Forms.TextBox
    Friend WithEvents txtVariables As System.Windows.Forms.TextBox
    Friend WithEvents txtImport As System.Windows.Forms.TextBox
    Friend WithEvents txtSeconds As System.Windows.Forms.ComboBox
    Friend WithEvents cboFx As System.Windows.Forms.ComboBox
    Friend WithEvents cboAtt As System.Windows.Forms.ComboBox
    Friend WithEvents txtEnd As System.Windows.Forms.TextBox
    Friend WithEvents txtStart As System.Windows.Forms.TextBox
    Friend WithEvents txtObject As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents btnCode As System.Windows.Forms.Button

End Class
