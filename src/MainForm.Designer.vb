Partial Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If components IsNot Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	''' <summary>
	''' This method is required for Windows Forms designer support.
	''' Do not change the method contents inside the source code editor. The Forms designer might
	''' not be able to load this method if it was changed manually.
	''' </summary>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
		Me.lblCost = New System.Windows.Forms.Label
		Me.txtCost = New System.Windows.Forms.TextBox
		Me.lblPercent = New System.Windows.Forms.Label
		Me.txtPercent = New System.Windows.Forms.TextBox
		Me.btnCalculate = New System.Windows.Forms.Button
		Me.btnAbout = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'lblCost
		'
		Me.lblCost.AutoSize = True
		Me.lblCost.Location = New System.Drawing.Point(38, 41)
		Me.lblCost.Name = "lblCost"
		Me.lblCost.Size = New System.Drawing.Size(31, 13)
		Me.lblCost.TabIndex = 0
		Me.lblCost.Text = "Cost:"
		'
		'txtCost
		'
		Me.txtCost.Location = New System.Drawing.Point(87, 38)
		Me.txtCost.Name = "txtCost"
		Me.txtCost.Size = New System.Drawing.Size(254, 20)
		Me.txtCost.TabIndex = 1
		'
		'lblPercent
		'
		Me.lblPercent.AutoSize = True
		Me.lblPercent.Location = New System.Drawing.Point(38, 77)
		Me.lblPercent.Name = "lblPercent"
		Me.lblPercent.Size = New System.Drawing.Size(39, 13)
		Me.lblPercent.TabIndex = 2
		Me.lblPercent.Text = "Tax %:"
		'
		'txtPercent
		'
		Me.txtPercent.Location = New System.Drawing.Point(87, 77)
		Me.txtPercent.Name = "txtPercent"
		Me.txtPercent.Size = New System.Drawing.Size(254, 20)
		Me.txtPercent.TabIndex = 3
		'
		'btnCalculate
		'
		Me.btnCalculate.Location = New System.Drawing.Point(283, 171)
		Me.btnCalculate.Name = "btnCalculate"
		Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
		Me.btnCalculate.TabIndex = 4
		Me.btnCalculate.Text = "Calculate"
		Me.btnCalculate.UseVisualStyleBackColor = True
		AddHandler Me.btnCalculate.Click, AddressOf Me.BtnCalculateClick
		'
		'btnAbout
		'
		Me.btnAbout.Location = New System.Drawing.Point(186, 171)
		Me.btnAbout.Name = "btnAbout"
		Me.btnAbout.Size = New System.Drawing.Size(75, 23)
		Me.btnAbout.TabIndex = 5
		Me.btnAbout.Text = "About"
		Me.btnAbout.UseVisualStyleBackColor = True
		AddHandler btnAbout.Click, AddressOf Me.BtnAboutClick
		'
		'MainForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(402, 219)
		Me.Controls.Add(Me.btnAbout)
		Me.Controls.Add(Me.btnCalculate)
		Me.Controls.Add(Me.txtPercent)
		Me.Controls.Add(Me.lblPercent)
		Me.Controls.Add(Me.txtCost)
		Me.Controls.Add(Me.lblCost)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "MainForm"
		Me.Text = "TaxMagic"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Private btnAbout As System.Windows.Forms.Button
	Private txtPercent As System.Windows.Forms.TextBox
	Private lblPercent As System.Windows.Forms.Label
	Private txtCost As System.Windows.Forms.TextBox
	Private lblCost As System.Windows.Forms.Label
	Private btnCalculate As System.Windows.Forms.Button

End Class
