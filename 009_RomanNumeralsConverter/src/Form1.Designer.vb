<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents optRomanToDecimal As System.Windows.Forms.RadioButton
	Public WithEvents optDecimalToRoman As System.Windows.Forms.RadioButton
	Public WithEvents cmdConvert As System.Windows.Forms.Button
	Public WithEvents txtInput As System.Windows.Forms.TextBox
	Public WithEvents lblOutput As System.Windows.Forms.Label
	Public WithEvents lblOutputDesc As System.Windows.Forms.Label
	Public WithEvents lblPrompt As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.optRomanToDecimal = New System.Windows.Forms.RadioButton
		Me.optDecimalToRoman = New System.Windows.Forms.RadioButton
		Me.cmdConvert = New System.Windows.Forms.Button
		Me.txtInput = New System.Windows.Forms.TextBox
		Me.lblOutput = New System.Windows.Forms.Label
		Me.lblOutputDesc = New System.Windows.Forms.Label
		Me.lblPrompt = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(optRomanToDecimal)
		Me.Frame1.Controls.Add(optDecimalToRoman)
		Me.Frame1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(94, 139)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(416, 46)
		Me.Frame1.TabIndex = 9
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Select Conversion Type"
		Me.optRomanToDecimal.BackColor = System.Drawing.SystemColors.Control
		Me.optRomanToDecimal.Cursor = System.Windows.Forms.Cursors.Default
		Me.optRomanToDecimal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optRomanToDecimal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRomanToDecimal.Location = New System.Drawing.Point(23, 20)
		Me.optRomanToDecimal.Name = "optRomanToDecimal"
		Me.optRomanToDecimal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRomanToDecimal.Size = New System.Drawing.Size(179, 19)
		Me.optRomanToDecimal.TabIndex = 2
		Me.optRomanToDecimal.TabStop = True
		Me.optRomanToDecimal.Text = "Roman Numerals to Number"
		Me.optRomanToDecimal.UseVisualStyleBackColor = False
		Me.optDecimalToRoman.BackColor = System.Drawing.SystemColors.Control
		Me.optDecimalToRoman.Checked = True
		Me.optDecimalToRoman.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDecimalToRoman.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optDecimalToRoman.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDecimalToRoman.Location = New System.Drawing.Point(225, 20)
		Me.optDecimalToRoman.Name = "optDecimalToRoman"
		Me.optDecimalToRoman.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDecimalToRoman.Size = New System.Drawing.Size(179, 19)
		Me.optDecimalToRoman.TabIndex = 1
		Me.optDecimalToRoman.TabStop = True
		Me.optDecimalToRoman.Text = "Number to Roman Numerals"
		Me.optDecimalToRoman.UseVisualStyleBackColor = False
		Me.cmdConvert.BackColor = System.Drawing.Color.Transparent
		Me.cmdConvert.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdConvert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdConvert.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdConvert.Location = New System.Drawing.Point(8, 214)
		Me.cmdConvert.Name = "cmdConvert"
		Me.cmdConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdConvert.Size = New System.Drawing.Size(579, 30)
		Me.cmdConvert.TabIndex = 14
		Me.cmdConvert.Text = "Con&vert"
		Me.cmdConvert.UseVisualStyleBackColor = False
		Me.txtInput.AcceptsReturn = True
		Me.txtInput.BackColor = System.Drawing.SystemColors.Window
		Me.txtInput.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtInput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtInput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtInput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInput.Location = New System.Drawing.Point(11, 33)
		Me.txtInput.MaxLength = 4
		Me.txtInput.Name = "txtInput"
		Me.txtInput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtInput.Size = New System.Drawing.Size(576, 22)
		Me.txtInput.TabIndex = 11
		Me.lblOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOutput.Location = New System.Drawing.Point(12, 100)
		Me.lblOutput.Name = "lblOutput"
		Me.lblOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOutput.Size = New System.Drawing.Size(575, 23)
		Me.lblOutput.TabIndex = 13
		Me.lblOutputDesc.BackColor = System.Drawing.Color.Transparent
		Me.lblOutputDesc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOutputDesc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOutputDesc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOutputDesc.Location = New System.Drawing.Point(12, 81)
		Me.lblOutputDesc.Name = "lblOutputDesc"
		Me.lblOutputDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOutputDesc.Size = New System.Drawing.Size(575, 19)
		Me.lblOutputDesc.TabIndex = 12
		Me.lblOutputDesc.Text = "Roman Numeral Equivalent:"
		Me.lblOutputDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblPrompt.BackColor = System.Drawing.Color.Transparent
		Me.lblPrompt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPrompt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPrompt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPrompt.Location = New System.Drawing.Point(8, 14)
		Me.lblPrompt.Name = "lblPrompt"
		Me.lblPrompt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPrompt.Size = New System.Drawing.Size(579, 16)
		Me.lblPrompt.TabIndex = 10
		Me.lblPrompt.Text = "Enter a number between 1 and 3999:"
		Me.lblPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(599, 264)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(cmdConvert)
		Me.Controls.Add(txtInput)
		Me.Controls.Add(lblOutput)
		Me.Controls.Add(lblOutputDesc)
		Me.Controls.Add(lblPrompt)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "frmRoman2"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Roman Numerals Converter"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
