Public Partial Class MainForm
	Public Sub New()
		'
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		'
		Me.InitializeComponent()
	End Sub
	
	Sub BtnUmfangBerechnenClick(sender As Object, e As EventArgs)
		Dim r As Double
		Dim u As Double
		
		If Not IsNumeric(txtReifenDurchmesser.Text) Then
			MsgBox("Bitte für den Reifendurchmesser eine Zahl eingeben.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If
		r = txtReifenDurchmesser.Text

		u = Math.PI * r
		txtReifenUmfangErgebnis.Text = FormatNumber(u, 2, , , True)
		txtReifenumfang.Text = FormatNumber(u, 2, , , True)
		txtRitzel.Focus()
	End Sub
	Sub BtnCloseClick(sender As Object, e As EventArgs)
		Me.Close()
	End Sub
	Sub BtnNeueRechnungClick(sender As Object, e As EventArgs)
		'Alle Felder leeren
		txtReifenumfang.Text = ""
		txtReifenUmfangErgebnis.Text = ""
		txtReifenDurchmesser.Text = ""
		txtRitzel.Text = ""
		txtZahnrad.Text = ""
		txtUebersetzung.Text = ""
		txtUebersetzungErgebnis.Text = ""
		txtWegErgebnis.Text = ""
		'Fokus auf den ersten Wert setzen
		txtReifenDurchmesser.Focus()
	End Sub
	Sub BtnUebersetzungBerechnenClick(sender As Object, e As EventArgs)
		Dim i, y As Double 

		If Not IsNumeric(txtRitzel.Text) OrElse Not IsNumeric(txtZahnrad.Text) Then
			MsgBox("Bitte für Motorritzel und Achszahnrad Zahlen eingeben.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If
		i = txtRitzel.Text
		y = txtZahnrad.Text 

		' The ratio is axle teeth over pinion teeth, e.g. 27 / 9 = 3.00; a zero pinion gives
		' Infinity, not an error.
		y = y / i
		txtUebersetzungErgebnis.Text = FormatNumber(y, 2, , , True)
		txtUebersetzung.Text = FormatNumber(y, 2, , , True)
		btnWegBerechnen.Focus()
	End Sub
	Sub BtnWegBerechnenClick(sender As Object, e As EventArgs)
		Dim u, y As Double 
		Dim w As Double 

		' Reads the editable fields of its own group, which the other two jobs fill.
		If Not IsNumeric(txtUebersetzung.Text) OrElse Not IsNumeric(txtReifenumfang.Text) Then
			MsgBox("Bitte für Reifenumfang und Übersetzung Zahlen eingeben.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If
		y = txtUebersetzung.Text
		u = txtReifenumfang.Text

		' Travel per motor revolution: 81.68 mm circumference divided by ratio 3.00 gives 27.23
		' mm.
		w = u / y
		txtWegErgebnis.Text = FormatNumber(w, 2, , , True)
		btnNeueRechnung.Focus()
	End Sub
End Class
