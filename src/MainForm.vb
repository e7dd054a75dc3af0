' Chains three calculations: tire circumference from diameter, gear ratio from the teeth of two
' gears, and a distance equal to circumference divided by ratio. Each of the first two writes its
' result into both a display box and an editable box, and the distance step reads only the
' editable boxes, so the user may type those values instead of calculating them. Focus moves on to
' the next step's input.
Public Partial Class MainForm
	Public Sub New()
		'
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		'
		Me.InitializeComponent()
	End Sub
	
	Sub BtnUmfangBerechnenClick(sender As Object, e As EventArgs)
		Dim durchmesser As Double
		Dim umfang As Double
		
		If Not IsNumeric(txtReifenDurchmesser.Text) Then
			MsgBox("Bitte für den Reifendurchmesser eine Zahl eingeben.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If
		' IsNumeric has already accepted the text, so the implicit conversion to Double succeeds.
		durchmesser = txtReifenDurchmesser.Text

		umfang = Math.PI * durchmesser
		' The last argument groups digits; a diameter of 60 gives 188.50.
		txtReifenUmfangErgebnis.Text = FormatNumber(umfang, 2, , , True)
		txtReifenumfang.Text = FormatNumber(umfang, 2, , , True)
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
		Dim ritzel, zahnrad, uebersetzung As Double

		If Not IsNumeric(txtRitzel.Text) OrElse Not IsNumeric(txtZahnrad.Text) Then
			MsgBox("Bitte für Motorritzel und Achszahnrad Zahlen eingeben.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If
		ritzel = txtRitzel.Text
		zahnrad = txtZahnrad.Text

		' A 10-tooth pinion and a 40-tooth gear give 4.00.
		uebersetzung = zahnrad / ritzel
		txtUebersetzungErgebnis.Text = FormatNumber(uebersetzung, 2, , , True)
		txtUebersetzung.Text = FormatNumber(uebersetzung, 2, , , True)
		btnWegBerechnen.Focus()
	End Sub
	Sub BtnWegBerechnenClick(sender As Object, e As EventArgs)
		Dim umfang, uebersetzung As Double
		Dim weg As Double

		' Reads the editable fields of its own group, which the other two jobs fill.
		If Not IsNumeric(txtUebersetzung.Text) OrElse Not IsNumeric(txtReifenumfang.Text) Then
			MsgBox("Bitte für Reifenumfang und Übersetzung Zahlen eingeben.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If
		uebersetzung = txtUebersetzung.Text
		umfang = txtReifenumfang.Text

		' A circumference of 188.50 and a ratio of 2.50 give 75.40.
		weg = umfang / uebersetzung
		txtWegErgebnis.Text = FormatNumber(weg, 2, , , True)
		btnNeueRechnung.Focus()
	End Sub
End Class
