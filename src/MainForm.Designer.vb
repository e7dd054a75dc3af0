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
	Protected Overrides Sub Dispose(disposing As Boolean)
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
		Me.txtReifenDurchmesser = New System.Windows.Forms.TextBox
		Me.btnUmfangBerechnen = New System.Windows.Forms.Button
		Me.groupBox1 = New System.Windows.Forms.GroupBox
		Me.lblReifendurchmesser = New System.Windows.Forms.Label
		Me.groupBox3 = New System.Windows.Forms.GroupBox
		Me.txtZahnrad = New System.Windows.Forms.TextBox
		Me.txtRitzel = New System.Windows.Forms.TextBox
		Me.btnUebersetzungBerechnen = New System.Windows.Forms.Button
		Me.lblAchszahnrad = New System.Windows.Forms.Label
		Me.lblMotorritzel = New System.Windows.Forms.Label
		Me.groupBox5 = New System.Windows.Forms.GroupBox
		Me.txtUebersetzung = New System.Windows.Forms.TextBox
		Me.txtReifenumfang = New System.Windows.Forms.TextBox
		Me.btnWegBerechnen = New System.Windows.Forms.Button
		Me.lblUebersetzung = New System.Windows.Forms.Label
		Me.lblReifenumfang = New System.Windows.Forms.Label
		Me.groupBox2 = New System.Windows.Forms.GroupBox
		Me.label2 = New System.Windows.Forms.Label
		Me.txtReifenUmfangErgebnis = New System.Windows.Forms.TextBox
		Me.groupBox4 = New System.Windows.Forms.GroupBox
		Me.txtUebersetzungErgebnis = New System.Windows.Forms.TextBox
		Me.groupBox6 = New System.Windows.Forms.GroupBox
		Me.label1 = New System.Windows.Forms.Label
		Me.txtWegErgebnis = New System.Windows.Forms.TextBox
		Me.pictureBox1 = New System.Windows.Forms.PictureBox
		Me.btnNeueRechnung = New System.Windows.Forms.Button
		Me.btnClose = New System.Windows.Forms.Button
		Me.groupBox1.SuspendLayout
		Me.groupBox3.SuspendLayout
		Me.groupBox5.SuspendLayout
		Me.groupBox2.SuspendLayout
		Me.groupBox4.SuspendLayout
		Me.groupBox6.SuspendLayout
		CType(Me.pictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'txtReifenDurchmesser
		'
		Me.txtReifenDurchmesser.AccessibleDescription = "Geben Sie hier den Reifendurchmesser in mm ein."
		Me.txtReifenDurchmesser.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolTip
		Me.txtReifenDurchmesser.Location = New System.Drawing.Point(120, 25)
		Me.txtReifenDurchmesser.Name = "txtReifenDurchmesser"
		Me.txtReifenDurchmesser.Size = New System.Drawing.Size(68, 20)
		Me.txtReifenDurchmesser.TabIndex = 0
		'
		'btnUmfangBerechnen
		'
		Me.btnUmfangBerechnen.Location = New System.Drawing.Point(6, 52)
		Me.btnUmfangBerechnen.Name = "btnUmfangBerechnen"
		Me.btnUmfangBerechnen.Size = New System.Drawing.Size(181, 23)
		Me.btnUmfangBerechnen.TabIndex = 1
		Me.btnUmfangBerechnen.Text = "&Umfang berechnen"
		Me.btnUmfangBerechnen.UseVisualStyleBackColor = true
		AddHandler Me.btnUmfangBerechnen.Click, AddressOf Me.BtnUmfangBerechnenClick
		'
		'groupBox1
		'
		Me.groupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.groupBox1.Controls.Add(Me.lblReifendurchmesser)
		Me.groupBox1.Controls.Add(Me.btnUmfangBerechnen)
		Me.groupBox1.Controls.Add(Me.txtReifenDurchmesser)
		Me.groupBox1.Location = New System.Drawing.Point(12, 93)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(196, 83)
		Me.groupBox1.TabIndex = 3
		Me.groupBox1.TabStop = false
		Me.groupBox1.Text = "Reifenumfang berechnen"
		'
		'lblReifendurchmesser
		'
		Me.lblReifendurchmesser.BackColor = System.Drawing.Color.Black
		Me.lblReifendurchmesser.ForeColor = System.Drawing.Color.Yellow
		Me.lblReifendurchmesser.Location = New System.Drawing.Point(7, 25)
		Me.lblReifendurchmesser.Name = "lblReifendurchmesser"
		Me.lblReifendurchmesser.Size = New System.Drawing.Size(106, 20)
		Me.lblReifendurchmesser.TabIndex = 3
		Me.lblReifendurchmesser.Text = "Reifendurchmesser"
		Me.lblReifendurchmesser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'groupBox3
		'
		Me.groupBox3.Controls.Add(Me.txtZahnrad)
		Me.groupBox3.Controls.Add(Me.txtRitzel)
		Me.groupBox3.Controls.Add(Me.btnUebersetzungBerechnen)
		Me.groupBox3.Controls.Add(Me.lblAchszahnrad)
		Me.groupBox3.Controls.Add(Me.lblMotorritzel)
		Me.groupBox3.Location = New System.Drawing.Point(12, 183)
		Me.groupBox3.Name = "groupBox3"
		Me.groupBox3.Size = New System.Drawing.Size(196, 104)
		Me.groupBox3.TabIndex = 4
		Me.groupBox3.TabStop = false
		Me.groupBox3.Text = "Übersetzung berechnen"
		'
		'txtZahnrad
		'
		Me.txtZahnrad.Location = New System.Drawing.Point(120, 47)
		Me.txtZahnrad.Name = "txtZahnrad"
		Me.txtZahnrad.Size = New System.Drawing.Size(68, 20)
		Me.txtZahnrad.TabIndex = 3
		'
		'txtRitzel
		'
		Me.txtRitzel.Location = New System.Drawing.Point(120, 19)
		Me.txtRitzel.Name = "txtRitzel"
		Me.txtRitzel.Size = New System.Drawing.Size(68, 20)
		Me.txtRitzel.TabIndex = 2
		'
		'btnUebersetzungBerechnen
		'
		Me.btnUebersetzungBerechnen.Location = New System.Drawing.Point(7, 73)
		Me.btnUebersetzungBerechnen.Name = "btnUebersetzungBerechnen"
		Me.btnUebersetzungBerechnen.Size = New System.Drawing.Size(181, 23)
		Me.btnUebersetzungBerechnen.TabIndex = 4
		Me.btnUebersetzungBerechnen.Text = "&Übersetzung berechnen"
		Me.btnUebersetzungBerechnen.UseVisualStyleBackColor = true
		AddHandler Me.btnUebersetzungBerechnen.Click, AddressOf Me.BtnUebersetzungBerechnenClick
		'
		'lblAchszahnrad
		'
		Me.lblAchszahnrad.BackColor = System.Drawing.Color.Black
		Me.lblAchszahnrad.ForeColor = System.Drawing.Color.Yellow
		Me.lblAchszahnrad.Location = New System.Drawing.Point(7, 46)
		Me.lblAchszahnrad.Name = "lblAchszahnrad"
		Me.lblAchszahnrad.Size = New System.Drawing.Size(106, 20)
		Me.lblAchszahnrad.TabIndex = 1
		Me.lblAchszahnrad.Text = "Achszahnrad"
		Me.lblAchszahnrad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblMotorritzel
		'
		Me.lblMotorritzel.BackColor = System.Drawing.Color.Black
		Me.lblMotorritzel.ForeColor = System.Drawing.Color.Yellow
		Me.lblMotorritzel.Location = New System.Drawing.Point(7, 20)
		Me.lblMotorritzel.Name = "lblMotorritzel"
		Me.lblMotorritzel.Size = New System.Drawing.Size(106, 19)
		Me.lblMotorritzel.TabIndex = 0
		Me.lblMotorritzel.Text = "Motorritzel"
		Me.lblMotorritzel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'groupBox5
		'
		Me.groupBox5.Controls.Add(Me.txtUebersetzung)
		Me.groupBox5.Controls.Add(Me.txtReifenumfang)
		Me.groupBox5.Controls.Add(Me.btnWegBerechnen)
		Me.groupBox5.Controls.Add(Me.lblUebersetzung)
		Me.groupBox5.Controls.Add(Me.lblReifenumfang)
		Me.groupBox5.Location = New System.Drawing.Point(12, 293)
		Me.groupBox5.Name = "groupBox5"
		Me.groupBox5.Size = New System.Drawing.Size(196, 104)
		Me.groupBox5.TabIndex = 6
		Me.groupBox5.TabStop = false
		Me.groupBox5.Text = "Weg berechnen"
		'
		'txtUebersetzung
		'
		Me.txtUebersetzung.Location = New System.Drawing.Point(120, 47)
		Me.txtUebersetzung.Name = "txtUebersetzung"
		Me.txtUebersetzung.Size = New System.Drawing.Size(68, 20)
		Me.txtUebersetzung.TabIndex = 6
		'
		'txtReifenumfang
		'
		Me.txtReifenumfang.Location = New System.Drawing.Point(120, 19)
		Me.txtReifenumfang.Name = "txtReifenumfang"
		Me.txtReifenumfang.Size = New System.Drawing.Size(68, 20)
		Me.txtReifenumfang.TabIndex = 5
		'
		'btnWegBerechnen
		'
		Me.btnWegBerechnen.Location = New System.Drawing.Point(7, 73)
		Me.btnWegBerechnen.Name = "btnWegBerechnen"
		Me.btnWegBerechnen.Size = New System.Drawing.Size(181, 23)
		Me.btnWegBerechnen.TabIndex = 7
		Me.btnWegBerechnen.Text = "&Wegstrecke berechnen"
		Me.btnWegBerechnen.UseVisualStyleBackColor = true
		AddHandler Me.btnWegBerechnen.Click, AddressOf Me.BtnWegBerechnenClick
		'
		'lblUebersetzung
		'
		Me.lblUebersetzung.BackColor = System.Drawing.Color.Black
		Me.lblUebersetzung.ForeColor = System.Drawing.Color.Yellow
		Me.lblUebersetzung.Location = New System.Drawing.Point(7, 46)
		Me.lblUebersetzung.Name = "lblUebersetzung"
		Me.lblUebersetzung.Size = New System.Drawing.Size(106, 20)
		Me.lblUebersetzung.TabIndex = 1
		Me.lblUebersetzung.Text = "Übersetzung"
		Me.lblUebersetzung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblReifenumfang
		'
		Me.lblReifenumfang.BackColor = System.Drawing.Color.Black
		Me.lblReifenumfang.ForeColor = System.Drawing.Color.Yellow
		Me.lblReifenumfang.Location = New System.Drawing.Point(7, 20)
		Me.lblReifenumfang.Name = "lblReifenumfang"
		Me.lblReifenumfang.Size = New System.Drawing.Size(106, 19)
		Me.lblReifenumfang.TabIndex = 0
		Me.lblReifenumfang.Text = "Reifenumfang"
		Me.lblReifenumfang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'groupBox2
		'
		Me.groupBox2.Controls.Add(Me.label2)
		Me.groupBox2.Controls.Add(Me.txtReifenUmfangErgebnis)
		Me.groupBox2.Location = New System.Drawing.Point(215, 93)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(160, 83)
		Me.groupBox2.TabIndex = 7
		Me.groupBox2.TabStop = false
		Me.groupBox2.Text = "Reifenumfang"
		'
		'label2
		'
		Me.label2.BackColor = System.Drawing.Color.Black
		Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label2.ForeColor = System.Drawing.Color.Yellow
		Me.label2.Location = New System.Drawing.Point(104, 28)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(49, 38)
		Me.label2.TabIndex = 10
		Me.label2.Text = "mm"
		Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtReifenUmfangErgebnis
		'
		Me.txtReifenUmfangErgebnis.BackColor = System.Drawing.SystemColors.Window
		Me.txtReifenUmfangErgebnis.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.txtReifenUmfangErgebnis.ForeColor = System.Drawing.Color.Red
		Me.txtReifenUmfangErgebnis.Location = New System.Drawing.Point(6, 28)
		Me.txtReifenUmfangErgebnis.Name = "txtReifenUmfangErgebnis"
		Me.txtReifenUmfangErgebnis.ReadOnly = true
		Me.txtReifenUmfangErgebnis.Size = New System.Drawing.Size(93, 38)
		Me.txtReifenUmfangErgebnis.TabIndex = 0
		Me.txtReifenUmfangErgebnis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'groupBox4
		'
		Me.groupBox4.Controls.Add(Me.txtUebersetzungErgebnis)
		Me.groupBox4.Location = New System.Drawing.Point(215, 183)
		Me.groupBox4.Name = "groupBox4"
		Me.groupBox4.Size = New System.Drawing.Size(160, 104)
		Me.groupBox4.TabIndex = 8
		Me.groupBox4.TabStop = false
		Me.groupBox4.Text = "Übersetzung"
		'
		'txtUebersetzungErgebnis
		'
		Me.txtUebersetzungErgebnis.BackColor = System.Drawing.SystemColors.Window
		Me.txtUebersetzungErgebnis.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.txtUebersetzungErgebnis.ForeColor = System.Drawing.Color.Red
		Me.txtUebersetzungErgebnis.Location = New System.Drawing.Point(6, 37)
		Me.txtUebersetzungErgebnis.Name = "txtUebersetzungErgebnis"
		Me.txtUebersetzungErgebnis.ReadOnly = true
		Me.txtUebersetzungErgebnis.Size = New System.Drawing.Size(93, 38)
		Me.txtUebersetzungErgebnis.TabIndex = 0
		Me.txtUebersetzungErgebnis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'groupBox6
		'
		Me.groupBox6.Controls.Add(Me.label1)
		Me.groupBox6.Controls.Add(Me.txtWegErgebnis)
		Me.groupBox6.Location = New System.Drawing.Point(215, 293)
		Me.groupBox6.Name = "groupBox6"
		Me.groupBox6.Size = New System.Drawing.Size(160, 104)
		Me.groupBox6.TabIndex = 9
		Me.groupBox6.TabStop = false
		Me.groupBox6.Text = "Wegstrecke"
		'
		'label1
		'
		Me.label1.BackColor = System.Drawing.Color.Black
		Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label1.ForeColor = System.Drawing.Color.Yellow
		Me.label1.Location = New System.Drawing.Point(104, 36)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(49, 38)
		Me.label1.TabIndex = 1
		Me.label1.Text = "mm"
		Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtWegErgebnis
		'
		Me.txtWegErgebnis.BackColor = System.Drawing.SystemColors.Window
		Me.txtWegErgebnis.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.txtWegErgebnis.ForeColor = System.Drawing.Color.Red
		Me.txtWegErgebnis.Location = New System.Drawing.Point(5, 36)
		Me.txtWegErgebnis.Name = "txtWegErgebnis"
		Me.txtWegErgebnis.ReadOnly = true
		Me.txtWegErgebnis.Size = New System.Drawing.Size(93, 38)
		Me.txtWegErgebnis.TabIndex = 0
		Me.txtWegErgebnis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'pictureBox1
		'
		Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"),System.Drawing.Image)
		Me.pictureBox1.Location = New System.Drawing.Point(0, 10)
		Me.pictureBox1.Name = "pictureBox1"
		Me.pictureBox1.Size = New System.Drawing.Size(387, 64)
		Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pictureBox1.TabIndex = 10
		Me.pictureBox1.TabStop = false
		'
		'btnNeueRechnung
		'
		Me.btnNeueRechnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnNeueRechnung.Location = New System.Drawing.Point(12, 409)
		Me.btnNeueRechnung.Name = "btnNeueRechnung"
		Me.btnNeueRechnung.Size = New System.Drawing.Size(196, 23)
		Me.btnNeueRechnung.TabIndex = 8
		Me.btnNeueRechnung.Text = "&Neue Kombination berechnen"
		Me.btnNeueRechnung.UseVisualStyleBackColor = true
		AddHandler Me.btnNeueRechnung.Click, AddressOf Me.BtnNeueRechnungClick
		'
		'btnClose
		'
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(215, 409)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(160, 23)
		Me.btnClose.TabIndex = 9
		Me.btnClose.Text = "Rechner b&eenden"
		Me.btnClose.UseVisualStyleBackColor = true
		AddHandler Me.btnClose.Click, AddressOf Me.BtnCloseClick
		'
		'MainForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(386, 444)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnNeueRechnung)
		Me.Controls.Add(Me.pictureBox1)
		Me.Controls.Add(Me.groupBox6)
		Me.Controls.Add(Me.groupBox4)
		Me.Controls.Add(Me.groupBox2)
		Me.Controls.Add(Me.groupBox5)
		Me.Controls.Add(Me.groupBox3)
		Me.Controls.Add(Me.groupBox1)
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.Name = "MainForm"
		Me.Text = "Slotcar Übersetzungs Rechner"
		Me.groupBox1.ResumeLayout(false)
		Me.groupBox1.PerformLayout
		Me.groupBox3.ResumeLayout(false)
		Me.groupBox3.PerformLayout
		Me.groupBox5.ResumeLayout(false)
		Me.groupBox5.PerformLayout
		Me.groupBox2.ResumeLayout(false)
		Me.groupBox2.PerformLayout
		Me.groupBox4.ResumeLayout(false)
		Me.groupBox4.PerformLayout
		Me.groupBox6.ResumeLayout(false)
		Me.groupBox6.PerformLayout
		CType(Me.pictureBox1,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
	End Sub
	Private groupBox6 As System.Windows.Forms.GroupBox
	Private label1 As System.Windows.Forms.Label
	Private txtWegErgebnis As System.Windows.Forms.TextBox
	Private pictureBox1 As System.Windows.Forms.PictureBox
	Private btnNeueRechnung As System.Windows.Forms.Button
	Private btnClose As System.Windows.Forms.Button
	Private groupBox2 As System.Windows.Forms.GroupBox
	Private label2 As System.Windows.Forms.Label
	Private txtReifenUmfangErgebnis As System.Windows.Forms.TextBox
	Private groupBox4 As System.Windows.Forms.GroupBox
	Private txtUebersetzungErgebnis As System.Windows.Forms.TextBox
	Private groupBox5 As System.Windows.Forms.GroupBox
	Private txtZahnrad As System.Windows.Forms.TextBox
	Private txtRitzel As System.Windows.Forms.TextBox
	Private groupBox3 As System.Windows.Forms.GroupBox
	Private lblMotorritzel As System.Windows.Forms.Label
	Private lblReifendurchmesser As System.Windows.Forms.Label
	Private btnUmfangBerechnen As System.Windows.Forms.Button
	Private txtReifenDurchmesser As System.Windows.Forms.TextBox
	Private lblReifenumfang As System.Windows.Forms.Label
	Private lblUebersetzung As System.Windows.Forms.Label
	Private btnWegBerechnen As System.Windows.Forms.Button
	Private txtReifenumfang As System.Windows.Forms.TextBox
	Private txtUebersetzung As System.Windows.Forms.TextBox
	Private lblAchszahnrad As System.Windows.Forms.Label
	Private btnUebersetzungBerechnen As System.Windows.Forms.Button
	Private groupBox1 As System.Windows.Forms.GroupBox
End Class
